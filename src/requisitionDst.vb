' Defines a DataSet with a single requisition table keyed by rqid. The default constructor builds
' the table, and the serialization constructor restores it from serialized data instead.
Option Explicit On
Option Strict On
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class requisitionDst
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

        T = New DataTable("requisition")
        With T.Columns
            .Add("rqid", GetType(String))
            ' redate, deliverydate and finshtime have no default and allow DBNull.
            .Add("redate", GetType(DateTime))
            .Add("supsid", GetType(String))
            .Add("materid", GetType(String))
            .Add("deliverydate", GetType(DateTime))
            ' The count and percentage columns below are String, so the table does no numeric
            ' check. Sorting on them is textual: "10" sorts before "9".
            .Add("deliversum", GetType(String))
            .Add("btype", GetType(String))
            .Add("samplecheck", GetType(String))
            .Add("judgesum", GetType(String))
            .Add("badsum", GetType(String))
            .Add("badprecent", GetType(String))
            .Add("frequence", GetType(String))
            .Add("badremark", GetType(String))
            .Add("measure", GetType(String))
            .Add("smeasure", GetType(String))
            .Add("mark", GetType(String))
            .Add("finshtime", GetType(DateTime))
            .Add("ftname", GetType(String))
            .Add("supprtcheck", GetType(String))
        End With
        With T
            ' rqid becomes non-null and unique. Every other column allows DBNull.
            .PrimaryKey = New DataColumn() {.Columns("rqid")}
        End With
        Tables.Add(T)

    End Sub

End Class
