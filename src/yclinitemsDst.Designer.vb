Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclinitemsDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclinitems As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection
        Dim tmpColumn As Global.System.Data.DataColumn

        '
        't_yclinitems
        '
        t_yclinitems = New Global.System.Data.DataTable("yclinitems")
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
        c.Add("uprice", GetType(Double))
        c.Add("tsum", GetType(Double))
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
