Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class ycldtckDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_ycldtck As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_ycldtck
        '
        t_ycldtck = New Global.System.Data.DataTable("ycldtck")
        c = t_ycldtck.Columns
        c.Add("dtoutno", GetType(String))
        c.Add("status", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("outdate", GetType(Date))
        c.Add("remarks", GetType(String))
        c.Add("cbussiness", GetType(String))
        c = Nothing
        With t_ycldtck
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("dtoutno")}
        End With
        Me.Tables.Add(t_ycldtck)
        '
        't_ycldtckitems
        '
        Dim t_ycldtckitems As Global.System.Data.DataTable = New Global.System.Data.DataTable("ycldtckitems")
        c = t_ycldtckitems.Columns
        c.Add("dtoutno", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("materid", GetType(String))
        c.Add("ct", GetType(Single))
        c = Nothing
        With t_ycldtckitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("dtoutno"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_ycldtckitems)
    End Sub

End Class
