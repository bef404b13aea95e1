<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowretrunorderfhDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_flowretrunorderfh As System.Data.DataTable
        Dim cols_flowretrunorderfh As System.Data.DataColumnCollection
        Dim c0 As System.Data.DataColumn
        dt_flowretrunorderfh = New System.Data.DataTable("flowretrunorderfh")
        cols_flowretrunorderfh = dt_flowretrunorderfh.Columns
        cols_flowretrunorderfh.Add("bcode", GetType(String))
        cols_flowretrunorderfh.Add("runfrm", GetType(String))
        cols_flowretrunorderfh.Add("oldstatus", GetType(String))
        cols_flowretrunorderfh.Add("bstatus", GetType(String))
        c0 = cols_flowretrunorderfh.Add("itemid", GetType(Integer))
        c0.AutoIncrement = true
        c0.AutoIncrementSeed = 1
        c0.AutoIncrementStep = 1
        c0 = Nothing
        cols_flowretrunorderfh.Add("frmtype", GetType(String))
        cols_flowretrunorderfh.Add("description", GetType(String))
        cols_flowretrunorderfh.Add("readmsg", GetType(String))
        cols_flowretrunorderfh.Add("preuser", GetType(String))
        cols_flowretrunorderfh.Add("sdate", GetType(DateTime))
        cols_flowretrunorderfh.Add("onlymarker", GetType(Boolean))
        cols_flowretrunorderfh.Add("readstatus", GetType(Integer))
        cols_flowretrunorderfh.Add("reader", GetType(String))
        cols_flowretrunorderfh.Add("readdate", GetType(DateTime))
        cols_flowretrunorderfh.Add("marker", GetType(String))
        cols_flowretrunorderfh = Nothing
        With dt_flowretrunorderfh
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        
        MyBase.Tables.Add(dt_flowretrunorderfh)
        
    End Sub
    
End Class
