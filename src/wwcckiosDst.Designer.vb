Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class wwcckiosDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_wwcckios As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_wwcckios
        '
        t_wwcckios = New Global.System.Data.DataTable("wwcckios")
        c = t_wwcckios.Columns
        c.Add("iono", GetType(String))
        c.Add("panid", GetType(String))
        c.Add("readerdate", GetType(Date))
        c.Add("sdate", GetType(Date))
        c.Add("ckid", GetType(String))
        c.Add("custid", GetType(String))
        c.Add("lreason", GetType(String))
        c.Add("prtto", GetType(String))
        c.Add("isshenhe", GetType(Boolean))
        c.Add("btype", GetType(Integer))
        c.Add("cbussiness", GetType(String))
        c.Add("status", GetType(String))
        c.Add("curdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcckios
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("iono")}
        End With
        Me.Tables.Add(t_wwcckios)
        '
        't_wwcioitem
        '
        Dim t_wwcioitem As Global.System.Data.DataTable = New Global.System.Data.DataTable("wwcioitems")
        c = t_wwcioitem.Columns
        c.Add("iono", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("ct", GetType(Single))
        c.Add("tsum", GetType(Double))
        c.Add("prtcode", GetType(String))
        c.Add("cursumcount", GetType(Single))
        c.Add("actualstore", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcioitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("iono"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_wwcioitem)
    End Sub

End Class
