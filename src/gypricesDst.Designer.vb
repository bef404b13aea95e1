Option Strict Off
Option Explicit On

<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class gypricesDst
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
    DataTable = New DataTable("gyprices")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("gyno", _
    GetType(System.String))
    DataColumnCollection.Add("uprice", _
    GetType(System.Decimal))
    DataColumnCollection.Add("istemp", _
    GetType(System.Boolean))
    DataColumnCollection.Add("sdate", _
    GetType(System.DateTime))
    DataColumnCollection.Add("notneed", _
    GetType(System.Boolean))
    DataColumnCollection.Add("remarks", _
    GetType(System.String))
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
