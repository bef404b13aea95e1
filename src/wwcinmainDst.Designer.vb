Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class wwcinmainDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_wwcinmain As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_wwcinmain
        '
        t_wwcinmain = New Global.System.Data.DataTable("wwcinmain")
        c = t_wwcinmain.Columns
        c.Add("inno", GetType(String))
        c.Add("pono", GetType(String))
        c.Add("supsid", GetType(String))
        c.Add("currencyid", GetType(String))
        c.Add("btype", GetType(Integer))
        c.Add("ckid", GetType(String))
        c.Add("indate", GetType(Date))
        c.Add("arrivaldate", GetType(Date))
        c.Add("otherfares", GetType(Double))
        c.Add("totalsum", GetType(Double))
        c.Add("status", GetType(String))
        c.Add("planid", GetType(String))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcinmain
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("inno")}
        End With
        Me.Tables.Add(t_wwcinmain)
        '
        't_wwcinitems
        '
        Dim t_wwcinitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("wwcinitems")
        c = t_wwcinitems.Columns
        c.Add("inno", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("poitem", GetType(String))
        c.Add("yuct", GetType(Single))
        c.Add("ct", GetType(Single))
        c.Add("orgprice", GetType(Double))
        c.Add("localcurtax", GetType(Double))
        c.Add("uprice", GetType(Double))
        c.Add("netsum", GetType(Double))
        c.Add("tsum", GetType(Double))
        c.Add("prtcode", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcinitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("inno"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_wwcinitems)
    End Sub

End Class
