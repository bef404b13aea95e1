Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")> _
Public Class flowyclpansDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_flowyclpans As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection
        Dim tmpColumn As Global.System.Data.DataColumn


        '
        't_flowyclpans
        '
        t_flowyclpans = New Global.System.Data.DataTable("flowyclpans")
        c = t_flowyclpans.Columns
        c.Add("bcode", GetType(String))
        c.Add("runfrm", GetType(String))
        c.Add("oldstatus", GetType(String))
        c.Add("bstatus", GetType(String))
        tmpColumn = c.Add("itemid", GetType(Integer))
        tmpColumn.AutoIncrement = True
        tmpColumn.AutoIncrementSeed = 1
        tmpColumn.AutoIncrementStep = 1
        tmpColumn = Nothing
        c.Add("frmtype", GetType(String))
        c.Add("description", GetType(String))
        c.Add("readmsg", GetType(String))
        c.Add("preuser", GetType(String))
        c.Add("sdate", GetType(Date))
        c.Add("onlymarker", GetType(Boolean))
        c.Add("marker", GetType(String))
        c.Add("readstatus", GetType(Integer))
        c.Add("reader", GetType(String))
        c.Add("readdate", GetType(Date))
        c = Nothing
        With t_flowyclpans
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_flowyclpans)
    End Sub

End Class
