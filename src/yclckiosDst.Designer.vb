Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclckiosDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclckios As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_yclckios
        '
        t_yclckios = New Global.System.Data.DataTable("yclckios")
        c = t_yclckios.Columns
        c.Add("outid", GetType(String))
        c.Add("frmtype", GetType(Integer))
        c.Add("status", GetType(String))
        c.Add("outdate", GetType(Date))
        c.Add("departmentid", GetType(String))
        c.Add("reason", GetType(String))
        c.Add("auditdate", GetType(Date))
        c.Add("panid", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("custid", GetType(String))
        c.Add("lreason", GetType(String))
        c.Add("prtto", GetType(String))
        c.Add("isshenhe", GetType(Boolean))
        c.Add("btype", GetType(Integer))
        c.Add("cbussiness", GetType(String))
        c.Add("sdate", GetType(Date))
        c.Add("bookdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c.Add("maker", GetType(String))
        c.Add("rreason", GetType(String))
        c = Nothing
        With t_yclckios
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid")}
        End With
        Me.Tables.Add(t_yclckios)
        '
        't_yclioitems
        '
        Dim t_yclioitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("yclioitems")
        c = t_yclioitems.Columns
        c.Add("outid", GetType(String))
        Dim tmpCol As Global.System.Data.DataColumn
        tmpCol = c.Add("itemid", GetType(Integer))
        tmpCol.AutoIncrement = True
        tmpCol.AutoIncrementSeed = 1
        tmpCol.AutoIncrementStep = 1
        tmpCol = Nothing
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Decimal))
        c.Add("prtcode", GetType(String))
        c.Add("ct", GetType(Decimal))
        c.Add("tsum", GetType(Decimal))
        c.Add("bookstore", GetType(Decimal))
        c.Add("bookprice", GetType(Double))
        c.Add("bookamount", GetType(Double))
        c.Add("actualstore", GetType(Decimal))
        c.Add("actualamount", GetType(Double))
        c.Add("profitloss", GetType(Decimal))
        c.Add("profitamount", GetType(Double))
        c.Add("remarks", GetType(String))
        c.Add("price", GetType(Decimal))
        c = Nothing
        With t_yclioitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_yclioitems)
    End Sub

End Class
