Option Strict Off
Option Explicit On

<Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class gytypesDst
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
    DataTable = New DataTable("gytypes")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))
    DataColumn = DataColumnCollection.Add("version", _
    GetType(System.String))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = Now.ToOADate().ToString
    DataColumn = Nothing
    DataColumnCollection.Add("gyname", _
    GetType(System.String))
    DataColumnCollection.Add("parentid", _
    GetType(System.String))
    DataColumnCollection.Add("grade", _
    GetType(System.Int32))
    DataColumnCollection.Add("keys", _
    GetType(System.String))
    DataColumnCollection.Add("fits", _
    GetType(System.String))
    DataColumnCollection.Add("punit", _
    GetType(System.Int32))
    DataColumnCollection.Add("remarks", _
    GetType(System.String))
    DataColumnCollection.Add("countstyle", _
    GetType(System.String))
    DataColumnCollection.Add("gylx", _
    GetType(System.String))
    DataColumn = DataColumnCollection.Add("heighth", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("width", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("deepth", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumnCollection.Add("maker", _
    GetType(System.String))
    DataColumn = DataColumnCollection.Add("ispublic", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("sdate", _
    GetType(System.DateTime))
    DataColumn.DefaultValue = Now()
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("edate", _
    GetType(System.DateTime))
    DataColumn.DefaultValue = DateTime.Parse("2210-12-31")
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumnCollection.Add("mdate", _
    GetType(System.DateTime))
    DataColumn = DataColumnCollection.Add("isnow", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumnCollection.Add("btype", _
   GetType(System.String))
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
    End With
    Tables.Add(DataTable)
  End Sub

End Class
