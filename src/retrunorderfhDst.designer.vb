<Serializable(),   _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class retrunorderfhDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_retrunorderfh As System.Data.DataTable
        Dim cols_retrunorderfh As System.Data.DataColumnCollection
        Dim c4 As System.Data.DataColumn
        dt_retrunorderfh = New System.Data.DataTable("retrunorderfh")
        cols_retrunorderfh = dt_retrunorderfh.Columns
        cols_retrunorderfh.Add("thid", GetType(String))
        cols_retrunorderfh.Add("zhidanren", GetType(String))
        c4 = cols_retrunorderfh.Add("sdate", GetType(DateTime))
        c4.AllowDBNull = false
        c4.DefaultValue = Now()
        c4 = Nothing
        cols_retrunorderfh.Add("status", GetType(String))
        cols_retrunorderfh.Add("cwshdate", GetType(DateTime))
        cols_retrunorderfh = Nothing
        With dt_retrunorderfh
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        
        MyBase.Tables.Add(dt_retrunorderfh)
        
        dt_retrunorderfh = New System.Data.DataTable("retrunorderpro")
        cols_retrunorderfh = dt_retrunorderfh.Columns
        cols_retrunorderfh.Add("thid", GetType(String))
        cols_retrunorderfh.Add("projectid", GetType(String))
        cols_retrunorderfh.Add("thjine", GetType(Double))
        cols_retrunorderfh.Add("shjine", GetType(Double))
        cols_retrunorderfh.Add("desc1", GetType(String))

        cols_retrunorderfh = Nothing
        With dt_retrunorderfh
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        
        MyBase.Tables.Add(dt_retrunorderfh)


        dt_retrunorderfh = New System.Data.DataTable("retrunordermingxi")
        cols_retrunorderfh = dt_retrunorderfh.Columns
        cols_retrunorderfh.Add("thid", GetType(String))
        cols_retrunorderfh.Add("projectid", GetType(String))
        cols_retrunorderfh.Add("itemid", GetType(String))
        cols_retrunorderfh.Add("pitemid", GetType(Integer))
        cols_retrunorderfh.Add("code", GetType(String))
        cols_retrunorderfh.Add("thct", GetType(Double))
        cols_retrunorderfh.Add("thjine", GetType(Double))
        cols_retrunorderfh.Add("shjine", GetType(Double))
        cols_retrunorderfh.Add("desc1", GetType(String))

        cols_retrunorderfh = Nothing
        With dt_retrunorderfh
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With

        MyBase.Tables.Add(dt_retrunorderfh)

    End Sub
    
End Class
