<Serializable(),   _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class issueDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_issue As System.Data.DataTable
        Dim cols_issue As System.Data.DataColumnCollection
        Dim c4 As System.Data.DataColumn
        dt_issue = New System.Data.DataTable("issue")
        cols_issue = dt_issue.Columns
        cols_issue.Add("fhid", GetType(String))
        cols_issue.Add("wlcompany", GetType(String))
        cols_issue.Add("wlno", GetType(String))
        cols_issue.Add("carlb", GetType(String))
        cols_issue.Add("carno", GetType(String))
        cols_issue.Add("driver", GetType(String))
        cols_issue.Add("tel1", GetType(String))
        cols_issue.Add("tel2", GetType(String))
        cols_issue.Add("remarks", GetType(String))
        cols_issue.Add("address", GetType(String))
        cols_issue.Add("zhidanren", GetType(String))
        c4 = cols_issue.Add("sdate", GetType(DateTime))
        c4.AllowDBNull = false
        c4.DefaultValue = Now()
        c4 = Nothing
        cols_issue.Add("status", GetType(String))
        cols_issue.Add("mdate", GetType(DateTime))
        cols_issue = Nothing
        With dt_issue
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        
        MyBase.Tables.Add(dt_issue)
        
        
        '发货单产品
        dt_issue = New System.Data.DataTable("issuepitems")
        cols_issue = dt_issue.Columns
        cols_issue.Add("fhid", GetType(String))
        cols_issue.Add("projectid", GetType(String))
        cols_issue.Add("dsmoney", GetType(Decimal))
        cols_issue = Nothing
        With dt_issue
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        
        MyBase.Tables.Add(dt_issue)
        
        '发货单组件
        
        dt_issue = New System.Data.DataTable("issuepparts")
        cols_issue = dt_issue.Columns
        cols_issue.Add("fhid", GetType(String))
        cols_issue.Add("projectid", GetType(String))
        cols_issue.Add("bzcode", GetType(String))

        cols_issue = Nothing
        
        With dt_issue
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        
        MyBase.Tables.Add(dt_issue)
        
    End Sub
End Class
