Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class shdmainDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_shdmain As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_shdmain
        '
        t_shdmain = New Global.System.Data.DataTable("shdmain")
        c = t_shdmain.Columns
        c.Add("shcode", GetType(String))
        c.Add("cbussiness", GetType(String))
        c.Add("btype", GetType(String))
        c.Add("closedate", GetType(Date))
        c.Add("markdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c.Add("status", GetType(String))
        c.Add("supsid", GetType(String))
        c = Nothing
        With t_shdmain
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("shcode")}
        End With
        Me.Tables.Add(t_shdmain)
        '
        't_shditem
        '
        Dim t_shditem As Global.System.Data.DataTable = New Global.System.Data.DataTable("shditems")
        c = t_shditem.Columns
        c.Add("shcode", GetType(String))
        c.Add("itemid", GetType(String))
        c.Add("bhgps", GetType(String))
        c.Add("ct", GetType(String))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(String))
        c.Add("rbjs", GetType(String))
        c.Add("sjs", GetType(String))
        c.Add("supyj", GetType(String))
        c.Add("ths", GetType(String))
        c = Nothing
        With t_shditem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("shcode"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_shditem)
    End Sub

End Class
