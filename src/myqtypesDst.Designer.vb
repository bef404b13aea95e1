Option Strict Off
Option Explicit On
<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class myqtypesDst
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
    DataTable = New DataTable("myqtypes")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))
    DataColumnCollection.Add("gm", _
    GetType(System.Boolean))
    DataColumnCollection.Add("gt", _
    GetType(System.Boolean))

    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
