Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class wwcpansDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_wwcpans As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_wwcpans
        '
        t_wwcpans = New Global.System.Data.DataTable("wwcpans")
        c = t_wwcpans.Columns
        c.Add("panid", GetType(String))
        c.Add("sdate", GetType(Date))
        c.Add("edate", GetType(Date))
        c.Add("ckid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("checkdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcpans
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("panid")}
        End With
        Me.Tables.Add(t_wwcpans)
        '
        't_wwcpanitem
        '
        Dim t_wwcpanitem As Global.System.Data.DataTable = New Global.System.Data.DataTable("wwcpanitem")
        c = t_wwcpanitem.Columns
        c.Add("panid", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("prtcode", GetType(String))
        c.Add("ct", GetType(Single))
        c.Add("uprice", GetType(Double))
        c.Add("ct1", GetType(Single))
        c.Add("uprice1", GetType(Double))
        c.Add("actualstore", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcpanitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("panid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_wwcpanitem)
    End Sub

End Class
