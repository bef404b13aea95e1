Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclbfoutDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclbfout As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_yclbfout
        '
        t_yclbfout = New Global.System.Data.DataTable("yclbfout")
        c = t_yclbfout.Columns
        c.Add("outid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("outdate", GetType(Date))
        c.Add("departmentid", GetType(String))
        c.Add("reason", GetType(String))
        c.Add("cbussiness", GetType(String))
        c.Add("maker", GetType(String))
        c.Add("makerdate", GetType(Date))
        c = Nothing
        With t_yclbfout
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid")}
        End With
        Me.Tables.Add(t_yclbfout)
        '
        't_yclbfoutitem
        '
        Dim t_yclbfoutitem As Global.System.Data.DataTable = New Global.System.Data.DataTable("yclbfoutitems")
        c = t_yclbfoutitem.Columns
        c.Add("outid", GetType(String))
        Dim tmpCol As Global.System.Data.DataColumn
        tmpCol = c.Add("itemid", GetType(Integer))
        tmpCol.AutoIncrement = True
        tmpCol.AutoIncrementSeed = 1
        tmpCol.AutoIncrementStep = 1
        tmpCol = Nothing
        c.Add("ckid", GetType(String))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_yclbfoutitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_yclbfoutitem)
    End Sub

End Class
