Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclbfpansDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclbfpans As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_yclbfpans
        '
        t_yclbfpans = New Global.System.Data.DataTable("yclbfpans")
        c = t_yclbfpans.Columns
        c.Add("panid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("sdate", GetType(Date))
        c.Add("edate", GetType(Date))
        c.Add("checkdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c.Add("maker", GetType(String))
        c.Add("makerdate", GetType(Date))
        c = Nothing
        With t_yclbfpans
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("panid")}
        End With
        Me.Tables.Add(t_yclbfpans)
        '
        't_yclbfpanitems
        '
        Dim t_yclbfpanitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("yclbfpanitems")
        c = t_yclbfpanitems.Columns
        c.Add("panid", GetType(String))
        Dim tmpCol As Global.System.Data.DataColumn
        tmpCol = c.Add("itemid", GetType(Integer))
        tmpCol.AutoIncrement = True
        tmpCol.AutoIncrementSeed = 1
        tmpCol.AutoIncrementStep = 1
        tmpCol = Nothing
        c.Add("materid", GetType(String))
        c.Add("bookstore", GetType(Single))
        c.Add("actualstore", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_yclbfpanitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("panid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_yclbfpanitems)
    End Sub

End Class
