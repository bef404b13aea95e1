Option Strict Off
Option Explicit On
<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class PrtbtsDst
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
    DataTable = New DataTable("gyparts")
    DataColumnCollection = DataTable.Columns
    'itemid use oitem id
    DataColumnCollection.Add("oitemid", _
     GetType(System.Int32))
    'gyitem id
    DataColumnCollection.Add("partitemid", _
    GetType(System.Int32))

    DataColumn = DataColumnCollection.Add("itemid", _
    GetType(System.Int32))
    DataColumn = Nothing

    DataColumnCollection.Add("gytypeid", _
    GetType(System.String))
    DataColumnCollection.Add("matertypename", _
   GetType(System.String))
    DataColumnCollection.Add("gyname", _
    GetType(System.String))
    DataColumnCollection.Add("parentid", _
    GetType(System.String))
    DataColumnCollection.Add("remarks", _
    GetType(System.String))
    DataColumnCollection.Add("materid", _
    GetType(System.String))
    DataColumnCollection.Add("oldname", _
    GetType(System.String))
    DataColumnCollection.Add("oldguige", _
     GetType(System.String))

    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
