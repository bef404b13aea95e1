<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowissueDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_flowissue As System.Data.DataTable
        Dim cols_flowissue As System.Data.DataColumnCollection
        Dim c0 As System.Data.DataColumn
        dt_flowissue = New System.Data.DataTable("flowissue")
        cols_flowissue = dt_flowissue.Columns
        cols_flowissue.Add("bcode", GetType(String))
        cols_flowissue.Add("runfrm", GetType(String))
        cols_flowissue.Add("oldstatus", GetType(String))
        cols_flowissue.Add("bstatus", GetType(String))
        c0 = cols_flowissue.Add("itemid", GetType(Integer))
        c0.AutoIncrement = true
        c0.AutoIncrementSeed = 1
        c0.AutoIncrementStep = 1
        c0 = Nothing
        cols_flowissue.Add("frmtype", GetType(String))
        cols_flowissue.Add("description", GetType(String))
        cols_flowissue.Add("readmsg", GetType(String))
        cols_flowissue.Add("preuser", GetType(String))
        cols_flowissue.Add("sdate", GetType(DateTime))
        cols_flowissue.Add("onlymarker", GetType(Boolean))
        cols_flowissue.Add("readstatus", GetType(Integer))
        cols_flowissue.Add("reader", GetType(String))
        cols_flowissue.Add("readdate", GetType(DateTime))
        cols_flowissue.Add("marker", GetType(String))
        cols_flowissue = Nothing
        With dt_flowissue
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        
        MyBase.Tables.Add(dt_flowissue)
    End Sub
    
End Class
