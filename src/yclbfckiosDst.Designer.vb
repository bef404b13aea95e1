Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclbfckiosDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclbfckios As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_yclbfckios
        '
        t_yclbfckios = New Global.System.Data.DataTable("yclbfckios")
        c = t_yclbfckios.Columns
        c.Add("outid", GetType(String))
        c.Add("panid", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("sdate", GetType(Date))
        c.Add("bookdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c.Add("maker", GetType(String))
        c.Add("makerdate", GetType(Date))
        c = Nothing
        With t_yclbfckios
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid")}
        End With
        Me.Tables.Add(t_yclbfckios)
        '
        't_yclbfoutitem
        '
        Dim t_yclbfioitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("yclbfioitems")
        c = t_yclbfioitems.Columns
        c.Add("outid", GetType(String))
        Dim tmpCol As Global.System.Data.DataColumn
        tmpCol = c.Add("itemid", GetType(Integer))
        tmpCol.AutoIncrement = True
        tmpCol.AutoIncrementStep = 1
        tmpCol.AutoIncrementSeed = 1
        tmpCol = Nothing
        c.Add("materid", GetType(String))
        c.Add("bookstore", GetType(Single))
        c.Add("actualstore", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_yclbfioitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_yclbfioitems)
    End Sub

End Class
