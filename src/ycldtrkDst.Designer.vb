Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class ycldtrkDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_ycldtrk As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_ycldtrk
        '
        t_ycldtrk = New Global.System.Data.DataTable("ycldtrk")
        c = t_ycldtrk.Columns
        c.Add("dtinno", GetType(String))
        c.Add("status", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("indate", GetType(Date))
        c.Add("ftid", GetType(String))
        c.Add("remarks", GetType(String))
        c = Nothing
        With t_ycldtrk
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("dtinno")}
        End With
        Me.Tables.Add(t_ycldtrk)
        '
        't_ycldtrkitem
        '
        Dim t_ycldtrkitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("ycldtrkitems")
        c = t_ycldtrkitems.Columns
        c.Add("dtinno", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("materid", GetType(String))
        c.Add("ct", GetType(Single))
        c = Nothing
        With t_ycldtrkitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("dtinno"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_ycldtrkitems)
    End Sub

End Class
