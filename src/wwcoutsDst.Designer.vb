Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class wwcoutsDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_wwcouts As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_wwcouts
        '
        t_wwcouts = New Global.System.Data.DataTable("wwcouts")
        c = t_wwcouts.Columns
        c.Add("getid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("makeshop", GetType(String))
        c.Add("getdate", GetType(Date))
        c = Nothing
        With t_wwcouts
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("getid")}
        End With
        Me.Tables.Add(t_wwcouts)
        '
        't_wwcoutitem
        '
        Dim t_wwcoutitem As Global.System.Data.DataTable = New Global.System.Data.DataTable("wwcoutitems")
        c = t_wwcoutitem.Columns
        c.Add("getid", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("planid", GetType(String))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("actualnum", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_wwcoutitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("getid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_wwcoutitem)
    End Sub

End Class
