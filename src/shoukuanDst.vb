' Defines a DataSet with a shoukuan header table keyed by shoufeiid, and a shoukuanitems table
' keyed by shoufeiid plus an auto-numbered itemid. Both tables carry shoufeiid and planid, but no
' relation joins them. Items are neither checked against a header nor removed with it.
Option Explicit On
Option Strict On
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class shoukuanDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    'http://msdn.microsoft.com/zh-cn/library/ye74w2ah%28v=VS.90%29.aspx
    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("shoukuan")
        With T.Columns
            .Add("shoufeiid", GetType(String))
            .Add("status", GetType(String))
            .Add("planid", GetType(String))
            .Add("btype", GetType(Integer))
            ' Now is read once when the tables are built. AllowDBNull stays True, so an explicit
            ' DBNull is still accepted.
            .Add("sdate", GetType(DateTime)).DefaultValue = Now
            .Add("skdate", GetType(DateTime))
            .Add("marker", GetType(String))
            .Add("remarks", GetType(String))
            .Add("desc1", GetType(String))
            .Add("desc2", GetType(String))
            .Add("desc3", GetType(String))
            .Add("desc4", GetType(String))

        End With
        With T
            .PrimaryKey = New DataColumn() {.Columns("shoufeiid")}
        End With
        Tables.Add(T)

        T = New DataTable("shoukuanitems")
        With T.Columns
            .Add("shoufeiid", GetType(String))
            ' No seed is set, so numbering starts at the default seed of 0: the first item gets 0
            ' and the second 1, unlike the tables seeded at 1.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementStep = 1
                .AutoIncrement = True
            End With

            .Add("planid", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("kuanxiang", GetType(String))
            ' jine is Decimal, the only numeric amount column in either table.
            .Add("jine", GetType(Decimal))
            .Add("remarks", GetType(String))
            .Add("desc1", GetType(String))
            .Add("desc2", GetType(String))
            .Add("desc3", GetType(String))
        End With
        With T
            ' Each header can own many items, told apart only by itemid.
            .PrimaryKey = New DataColumn() {.Columns("shoufeiid"), .Columns("itemid")}
        End With
        Tables.Add(T)

    End Sub

End Class
