<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowwaixiefhDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_flowwaixiefh As System.Data.DataTable
        Dim cols_flowwaixiefh As System.Data.DataColumnCollection
        Dim c0 As System.Data.DataColumn
        dt_flowwaixiefh = New System.Data.DataTable("flowwaixiefh")
        cols_flowwaixiefh = dt_flowwaixiefh.Columns
        cols_flowwaixiefh.Add("bcode", GetType(String))
        cols_flowwaixiefh.Add("runfrm", GetType(String))
        cols_flowwaixiefh.Add("oldstatus", GetType(String))
        cols_flowwaixiefh.Add("bstatus", GetType(String))
        c0 = cols_flowwaixiefh.Add("itemid", GetType(Integer))
        c0.AutoIncrement = true
        c0.AutoIncrementSeed = 1
        c0.AutoIncrementStep = 1
        c0 = Nothing
        cols_flowwaixiefh.Add("frmtype", GetType(String))
        cols_flowwaixiefh.Add("description", GetType(String))
        cols_flowwaixiefh.Add("readmsg", GetType(String))
        cols_flowwaixiefh.Add("preuser", GetType(String))
        cols_flowwaixiefh.Add("sdate", GetType(DateTime))
        cols_flowwaixiefh.Add("onlymarker", GetType(Boolean))
        cols_flowwaixiefh.Add("readstatus", GetType(Integer))
        cols_flowwaixiefh.Add("reader", GetType(String))
        cols_flowwaixiefh.Add("readdate", GetType(DateTime))
        cols_flowwaixiefh.Add("marker", GetType(String))
        cols_flowwaixiefh = Nothing
        With dt_flowwaixiefh
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        
        MyBase.Tables.Add(dt_flowwaixiefh)
        
    End Sub
    
End Class
