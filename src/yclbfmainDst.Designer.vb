Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class yclbfmainDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_yclbfmain As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_yclbfmain
        '
        t_yclbfmain = New Global.System.Data.DataTable("yclbfmain")
        c = t_yclbfmain.Columns
        c.Add("yclbfmainmid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("scropdate", GetType(Date))
        c = Nothing
        With t_yclbfmain
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("yclbfmainmid")}
        End With
        Me.Tables.Add(t_yclbfmain)
        '
        't_yclbfitem
        '
        Dim t_yclbfitem As Global.System.Data.DataTable = New Global.System.Data.DataTable("yclbfitem")
        c = t_yclbfitem.Columns
        c.Add("yclbfmainmid", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("planid", GetType(String))
        c.Add("matetypeid", GetType(String))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_yclbfitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("yclbfmainmid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_yclbfitem)
    End Sub

End Class
