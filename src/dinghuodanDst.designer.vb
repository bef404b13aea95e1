<Serializable(),   _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class dinghuodanDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_dinghuodan As System.Data.DataTable
        Dim cols_dinghuodan As System.Data.DataColumnCollection
        dt_dinghuodan = New System.Data.DataTable("dinghuodan")
        cols_dinghuodan = dt_dinghuodan.Columns
        cols_dinghuodan.Add("supsname",GetType(String))
        cols_dinghuodan.Add("projectid", GetType(String))
        cols_dinghuodan.Add("materid", GetType(String))
        cols_dinghuodan.Add("slnname", GetType(String))
        cols_dinghuodan.Add("bmcl", GetType(String))
        cols_dinghuodan.Add("ct", GetType(Integer))
        cols_dinghuodan.Add("cprice", GetType(Decimal))
        cols_dinghuodan.Add("yongtu", GetType(String))
        cols_dinghuodan.Add("remarks", GetType(String))
        cols_dinghuodan.Add("dhdate", GetType(DateTime))
        cols_dinghuodan.Add("dinghuodate", GetType(DateTime))

        cols_dinghuodan = Nothing
        dt_dinghuodan.PrimaryKey = New DataColumn() {dt_dinghuodan.Columns("projectid"), dt_dinghuodan.Columns("materid")}

        MyBase.Tables.Add(dt_dinghuodan)

    End Sub

End Class
