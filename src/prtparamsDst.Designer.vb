Option Strict Off
Option Explicit On
<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class prtparamsDst
  Inherits DataSet

  Public Sub New()
    BuildDataTables()
  End Sub

  Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New(info, context)
  End Sub

  Private Sub BuildDataTables()
    Dim DataTable As DataTable
    Dim DataColumnCollection As DataColumnCollection
    Dim DataColumn As DataColumn

    DataTable = New DataTable("prtparams")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))

    DataColumnCollection.Add("version", _
    GetType(System.String))
    DataColumnCollection.Add("pkey", _
    GetType(System.String))
    DataColumnCollection.Add("px", _
    GetType(System.Decimal))
    DataColumnCollection.Add("ptype", _
    GetType(System.Int32))
    DataColumnCollection.Add("des1", _
    GetType(System.String))
    DataColumnCollection.Add("pic", _
    GetType(System.String))
    DataColumn = DataColumnCollection.Add("h1", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("sortid", _
    GetType(System.Int32))
    With DataColumn
      .AutoIncrement = True
      .AutoIncrementSeed = 1
      .AutoIncrementStep = 1
    End With
    DataColumn = Nothing
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
