<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class scbutttableDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_scbutttable As System.Data.DataTable
        Dim cols_scbutttable As System.Data.DataColumnCollection
        dt_scbutttable = New System.Data.DataTable("scbutttable")
        cols_scbutttable = dt_scbutttable.Columns
        cols_scbutttable.Add("jkid", GetType(String))
        cols_scbutttable.Add("projectid", GetType(String))
        cols_scbutttable.Add("itemid", GetType(String))
        cols_scbutttable.Add("err", GetType(String))
        cols_scbutttable.Add("sdate", GetType(DateTime))
        cols_scbutttable = Nothing
        dt_scbutttable.PrimaryKey = New DataColumn() {dt_scbutttable.Columns("jkid"), dt_scbutttable.Columns("projectid"), dt_scbutttable.Columns("itemid")}
        
        MyBase.Tables.Add(dt_scbutttable)
        
    End Sub
    
End Class
