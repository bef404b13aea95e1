<Serializable(),   _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class waixiefhDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_waixiefh As System.Data.DataTable
        Dim cols_waixiefh As System.Data.DataColumnCollection
        Dim c4 As System.Data.DataColumn
        dt_waixiefh = New System.Data.DataTable("waixiefh")
        cols_waixiefh = dt_waixiefh.Columns
        cols_waixiefh.Add("wxid", GetType(String))
        cols_waixiefh.Add("remarks", GetType(String))
        cols_waixiefh.Add("zhidanren", GetType(String))
        cols_waixiefh.Add("jxsid", GetType(String))
        c4 = cols_waixiefh.Add("sdate", GetType(DateTime))
        c4.AllowDBNull = false
        c4.DefaultValue = Now()
        c4 = Nothing
        cols_waixiefh.Add("status", GetType(String))
        cols_waixiefh.Add("mdate", GetType(DateTime))
        cols_waixiefh = Nothing
        With dt_waixiefh
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        
        MyBase.Tables.Add(dt_waixiefh)
        
        dt_waixiefh = New System.Data.DataTable("waixiefhpitems")
        cols_waixiefh = dt_waixiefh.Columns
        cols_waixiefh.Add("wxid", GetType(String))
        cols_waixiefh.Add("projectid", GetType(String))
        cols_waixiefh.Add("itemid", GetType(String))
        cols_waixiefh.Add("pitemid", GetType(Integer))
        cols_waixiefh.Add("materid", GetType(String))
        cols_waixiefh.Add("jxsid", GetType(String))
        cols_waixiefh.Add("zsct", GetType(Double))
        cols_waixiefh.Add("dhct", GetType(Double))
        cols_waixiefh.Add("shct", GetType(Double))
        cols_waixiefh.Add("thct", GetType(Double))
        cols_waixiefh.Add("rkct", GetType(Double))
        cols_waixiefh.Add("warelocaid", GetType(String))
        cols_waixiefh.Add("ckid", GetType(String))
        cols_waixiefh.Add("remarks", GetType(String))
        cols_waixiefh = Nothing
        With dt_waixiefh
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        
        MyBase.Tables.Add(dt_waixiefh)
        
        dt_waixiefh = New System.Data.DataTable("waixiefhpparts")
        cols_waixiefh = dt_waixiefh.Columns
        cols_waixiefh.Add("wxid", GetType(String))
        cols_waixiefh.Add("projectid", GetType(String))
        cols_waixiefh.Add("itemid", GetType(String))
        cols_waixiefh.Add("pitemid", GetType(Integer))
        cols_waixiefh.Add("materid", GetType(String))
        cols_waixiefh.Add("jxsid", GetType(String))
        cols_waixiefh.Add("ct", GetType(Double))
        cols_waixiefh.Add("remarks", GetType(String))
        cols_waixiefh = Nothing
        With dt_waixiefh
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        
        MyBase.Tables.Add(dt_waixiefh)
        
    End Sub
    
End Class
