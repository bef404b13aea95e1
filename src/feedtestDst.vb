' Defines a DataSet for test records: a feedtest header table keyed by ftid, and a feeditems table
' whose rows carry the same ftid plus an auto-numbered items column. The default constructor
' builds both tables, and the serialization constructor relies on the base class to restore them.
' No relation or foreign-key constraint joins feeditems to feedtest. Item rows are therefore not
' checked against a header, and deleting a header leaves its items in place.
Option Explicit On
Option Strict On
'feedtestDst & feeditemsDst
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class feedtestDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        ''''''''''feedtestDst'''''''''''''''''''''''''''''''
        T = New DataTable("feedtest")
        With T.Columns
            .Add("ftid", GetType(String))
            .Add("cbussiness", GetType(String))
            .Add("initemid", GetType(Integer))
            .Add("testbase", GetType(String))
            .Add("remarks", GetType(String))
            .Add("status", GetType(String))
            ' This okng is an Integer, while feeditems.okng is a Boolean, so moving a value
            ' between the two needs a conversion.
            .Add("okng", GetType(Integer))  'This field shows the test whether is finished or not
            .Add("sdate", GetType(DateTime))
            .Add("maker", GetType(String))
            ' A new header row holds 1 here, never DBNull, until a caller writes a computed rate.
            With .Add("sumrate", GetType(Single)) '总合格率
                .DefaultValue = 1
                .AllowDBNull = False
            End With
            ' abct, rect and dct each start at 0 and refuse DBNull. okct below has neither rule,
            ' so it can be DBNull.
            With .Add("abct", GetType(Single))
                .DefaultValue = 0
                .AllowDBNull = False
            End With
            With .Add("rect", GetType(Single))
                .DefaultValue = 0
                .AllowDBNull = False
            End With
            With .Add("dct", GetType(Single))
                .DefaultValue = 0
                .AllowDBNull = False
            End With
            .Add("okct", GetType(Single))
            .Add("needpu", GetType(Boolean))  '是否需要取货
            .Add("acptstyle", GetType(Boolean))
        End With
        With T
            .PrimaryKey = New DataColumn() {.Columns("ftid")}
        End With
        Tables.Add(T)

        ''''''''''feeditemsDst'''''''''''''''''''''''''''''''
        T = New DataTable("feeditems")
        With T.Columns
            .Add("ftid", GetType(String))
            ' The counter is shared by all ftids in the table: items numbered 1 and 2 under one
            ' ftid continue with 3 under the next.
            With .Add("items", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("ct", GetType(Single))
            .Add("unqualified", GetType(Single)) '合格率
            .Add("checkitem", GetType(String))  '试验项目
            .Add("testresult", GetType(String)) '试验结果
            With .Add("okng", GetType(Boolean))  'test result
                ' The Integer 1 is converted to the Boolean column type, so new item rows default
                ' to True.
                .DefaultValue = 1
                .AllowDBNull = False
            End With
        End With
        With T
            ' The key makes ftid non-null, so every item row must name its header before it is
            ' added.
            .PrimaryKey = New DataColumn() {.Columns("ftid"), .Columns("items")}
        End With
        Tables.Add(T)

    End Sub

End Class
