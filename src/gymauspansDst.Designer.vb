Option Strict Off
Option Explicit On

<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class gymauspansDst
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
    DataTable = New DataTable("gymauspans")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))
    DataColumnCollection.Add("version", _
    GetType(System.String))
    DataColumnCollection.Add("itemid", _
    GetType(System.Int32))
    DataColumnCollection.Add("basegy", _
    GetType(System.String))
    DataColumnCollection.Add("baseversion", _
    GetType(System.String))
    DataColumn = DataColumnCollection.Add("stype", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumnCollection.Add("mauspan", _
    GetType(System.Single))
    DataColumnCollection.Add("basespan", _
    GetType(System.String))
    DataColumnCollection.Add("ctstyle", _
    GetType(System.String))
    DataColumnCollection.Add("maucan", _
    GetType(System.Single))
    DataColumnCollection.Add("remarks", _
    GetType(System.String))
    DataColumnCollection.Add("hstyle", _
    GetType(System.String))
    DataColumnCollection.Add("wstyle", _
    GetType(System.String))
    DataColumnCollection.Add("dstyle", _
    GetType(System.String))
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
