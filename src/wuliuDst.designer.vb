<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class wuliuDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_wuliu As System.Data.DataTable
        Dim cols_wuliu As System.Data.DataColumnCollection
        dt_wuliu = New System.Data.DataTable("wuliu")
        cols_wuliu = dt_wuliu.Columns
        cols_wuliu.Add("projectid", GetType(String))
        cols_wuliu.Add("wuliuno", GetType(String))
        cols_wuliu.Add("wuliucost", GetType(Decimal))
        cols_wuliu.Add("allcost", GetType(Decimal))
        cols_wuliu.Add("daicost", GetType(Decimal))
        cols_wuliu.Add("wuliuname", GetType(String))
        cols_wuliu.Add("fahuodate", GetType(DateTime))
        cols_wuliu.Add("remarks", GetType(String))

        cols_wuliu = Nothing
        dt_wuliu.PrimaryKey = New DataColumn() {dt_wuliu.Columns("projectid"), dt_wuliu.Columns("wuliuno")}
        
        MyBase.Tables.Add(dt_wuliu)
        
    End Sub
    
End Class
