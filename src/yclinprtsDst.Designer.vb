Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclinprtsDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclinprts As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection
        Dim tmpColumn As Global.System.Data.DataColumn

        '
        't_yclinprts
        '
        t_yclinprts = New Global.System.Data.DataTable("yclinprts")
        c = t_yclinprts.Columns
        c.Add("inno", GetType(String))
        c.Add("cbussiness", GetType(String))
        c.Add("status", GetType(String))
        c.Add("planid", GetType(String))
        c.Add("arrvdate", GetType(Date))
        c.Add("purchasetype", GetType(String))
        c.Add("otherfares", GetType(Double))
        c.Add("supsid", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("currencyid", GetType(String))
        c.Add("indate", GetType(Date))
        c.Add("btype", GetType(Integer))
        c.Add("totalsum", GetType(Double))
        c.Add("remarks", GetType(String))
        c.Add("showcols", GetType(Boolean))
        tmpColumn = c.Add("maker", GetType(String))
        tmpColumn = Nothing
        c.Add("closed", GetType(Boolean))
        c.Add("closer", GetType(String))
        c.Add("closedate", GetType(Date))
        tmpColumn = c.Add("makedate", GetType(Date))
        tmpColumn.AllowDBNull = False
        tmpColumn.DefaultValue = Now
        tmpColumn = Nothing
        c = Nothing
        With t_yclinprts
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("inno")}
        End With
        Me.Tables.Add(t_yclinprts)
        '
        't_yclinitems
        '
        Dim t_yclinitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("yclinitems")
        c = t_yclinitems.Columns
        c.Add("inno", GetType(String))
        tmpColumn = c.Add("itemid", GetType(Integer))
        tmpColumn.AutoIncrement = True
        tmpColumn.AutoIncrementSeed = 1
        tmpColumn.AutoIncrementStep = 1
        tmpColumn = Nothing
        c.Add("poitem", GetType(String))
        c.Add("yuct", GetType(Decimal))
        c.Add("ct", GetType(Decimal))
        c.Add("uprice", GetType(Decimal))
        c.Add("tsum", GetType(Decimal))
        c.Add("materid", GetType(String))
        c.Add("plandate", GetType(Date))
        c.Add("remarks", GetType(String))
        c.Add("manurate", GetType(Single))
        c.Add("status", GetType(Integer))
        c.Add("sumsum", GetType(Double))
        c.Add("shouct", GetType(Decimal))
        c.Add("dct", GetType(Decimal))
        c.Add("sumrate", GetType(Single))
        c.Add("ckid", GetType(String))
        c.Add("warelocation", GetType(String))
        c.Add("vno", GetType(String))
        c = Nothing
        With t_yclinitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("inno"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_yclinitems)
    End Sub

End Class
