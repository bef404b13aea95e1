Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class ycldtqtoutDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_ycldtqtout As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_ycldtqtout
        '
        t_ycldtqtout = New Global.System.Data.DataTable("ycldtqtout")
        c = t_ycldtqtout.Columns
        c.Add("outid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("outdate", GetType(Date))
        c.Add("reason", GetType(String))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_ycldtqtout
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid")}
        End With
        Me.Tables.Add(t_ycldtqtout)
        '
        't_ycldtqtoutitems
        '
        Dim t_ycldtqtoutitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("ycldtqtoutitems")
        c = t_ycldtqtoutitems.Columns
        c.Add("outid", GetType(String))
        c.Add("itemid", GetType(String))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_ycldtqtoutitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("outid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_ycldtqtoutitems)
    End Sub

End Class
