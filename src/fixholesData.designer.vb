<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class fixholesData
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_conns As System.Data.DataTable
        Dim cols_conns As System.Data.DataColumnCollection
        Dim c0 As System.Data.DataColumn
        Dim c1 As System.Data.DataColumn
        Dim c2 As System.Data.DataColumn
        Dim c3 As System.Data.DataColumn
        Dim c4 As System.Data.DataColumn
        Dim c5 As System.Data.DataColumn
        dt_conns = New System.Data.DataTable("conns")
        cols_conns = dt_conns.Columns
        c0 = cols_conns.Add("ltype", GetType(String))
        c0.AllowDBNull = false
        c0.DefaultValue=""
        c0 = Nothing
        c1 = cols_conns.Add("partangle", GetType(Integer))
        c1.AllowDBNull = false
        c1.DefaultValue=0
        c1 = Nothing
        c2 = cols_conns.Add("fangxiang", GetType(String))
        c2.AllowDBNull = false
        c2.DefaultValue="dankong"
        c2 = Nothing
        c3 = cols_conns.Add("duiqi1", GetType(String))
        c3.AllowDBNull = false
        c3.DefaultValue="0"
        c3 = Nothing
        c4 = cols_conns.Add("duiqi2", GetType(String))
        c4.AllowDBNull = false
        c4.DefaultValue="0"
        c4 = Nothing
        c5 = cols_conns.Add("chongfu", GetType(Integer))
        c5.AllowDBNull = false
        c5.DefaultValue=1
        c5 = Nothing
        c5 = cols_conns.Add("skip", GetType(Integer))
        c5.AllowDBNull = false
        c5.DefaultValue=32
        c5 = Nothing
        cols_conns = Nothing
        With dt_conns
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        
        MyBase.Tables.Add(dt_conns)
        
        dt_conns = New System.Data.DataTable("holes")
        cols_conns = dt_conns.Columns
        c0 = cols_conns.Add("ltype", GetType(String))
        c0.AllowDBNull = false
        c0.DefaultValue=""
        c0 = Nothing
        c1 = cols_conns.Add("min1", GetType(Integer))
        c1.AllowDBNull = false
        c1.DefaultValue=0
        c1 = Nothing
        c2 = cols_conns.Add("max1", GetType(Integer))
        c2.AllowDBNull = false
        c2.DefaultValue=2400
        c2 = Nothing
        c3=cols_conns.Add("h1",GetType(String))
        c3.AllowDBNull=false
        c3.DefaultValue=""
        c3=nothing
        c4=cols_conns.Add("h2",GetType(String))
        c4.AllowDBNull=false
        c4.DefaultValue=""
        c4=nothing
        c5=cols_conns.Add("skip2",GetType(Integer))
        c5.AllowDBNull=false
        c5.DefaultValue=32
        c5=nothing

        dim c6=cols_conns.Add("h3",GetType(String))
        c6.AllowDBNull=false
        c6.DefaultValue=""
        c6=nothing

        dim c7=cols_conns.Add("skip3",GetType(Integer))
        c7.AllowDBNull=false
        c7.DefaultValue=32
        c7=nothing

        dim c8=cols_conns.Add("h4",GetType(String))
        c8.AllowDBNull=false
        c8.DefaultValue=""
        c8=nothing

        dim c9=cols_conns.Add("skip4",GetType(Integer))
        c9.AllowDBNull=false
        c9.DefaultValue=32
        c9=nothing

        cols_conns = Nothing
        With dt_conns
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        
        MyBase.Tables.Add(dt_conns)
        
    End Sub
    
End Class
