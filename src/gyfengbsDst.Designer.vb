Option Strict Off
Option Explicit On

<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class gyfengbsDst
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
    DataTable = New DataTable("gyfengbs")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("fengbid", _
    GetType(System.String))
    DataColumnCollection.Add("fbname", _
    GetType(System.String))
    DataColumnCollection.Add("angle", _
    GetType(System.Int32))
    DataColumn = DataColumnCollection.Add("fbtop", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("fbbottom", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("fbfront", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("fbbehind", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("fbleft", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("fbright", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumnCollection.Add("remarks", _
    GetType(System.String))
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
