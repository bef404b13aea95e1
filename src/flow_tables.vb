' Defines three DataSet classes, each with one table: flowshoukuan, flowprojects and flowfeedtest.
' All three tables share the same columns and the same five-column primary key, and only the table
' name differs. Each default constructor builds its table, and each serialization constructor
' leaves the restore to the DataSet base. The layouts are written out three times rather than
' shared, so a column change must be repeated in every class to keep them alike.
Option Explicit On
Option Strict On
'flowshoukuanDst
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class flowshoukuanDst
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    ''' <summary>
    ''' The base constructor rebuilds the table from serialized data, so BuildDataTables is skipped
    ''' here.
    ''' </summary>
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("flowshoukuan")
        With T.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))

            ' itemid is the only generated part of the key. Rows repeating the same bcode, runfrm,
            ' oldstatus and bstatus stay distinct: two such rows get itemid 1 and 2.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementStep = 1
                .AutoIncrementSeed = 1
                .AutoIncrement = True
            End With

            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(DateTime))
            ' onlymarker has no default and allows DBNull, so readers see True, False or DBNull.
            .Add("onlymarker", GetType(Boolean))
            .Add("marker", GetType(String))
            ' readstatus, reader and readdate stay DBNull until set, because none of them has a
            ' default.
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(DateTime))
        End With
        With T
            ' The key forces all five columns non-null. A row missing any of bcode, runfrm,
            ' oldstatus or bstatus is rejected when added, though an empty string is accepted.
            .PrimaryKey = New DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Tables.Add(T)

    End Sub
End Class
'flowprojectsDst
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class flowprojectsDst
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        ''''''''''Projects'''''''''''''''''''''''''''''''
        T = New DataTable("flowprojects")
        ' The columns match flowshoukuan exactly, with the same types and order.
        With T.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))

            ' This counter is separate from the other two classes' counters, so each table numbers
            ' its own rows from 1.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementStep = 1
                .AutoIncrementSeed = 1
                .AutoIncrement = True
            End With

            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("onlymarker", GetType(Boolean))
            .Add("marker", GetType(String))
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(DateTime))
        End With
        With T
            ' The key is the same as in flowshoukuan, so the same five-part uniqueness rule
            ' applies.
            .PrimaryKey = New DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Tables.Add(T)

    End Sub
End Class

<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class flowfeedtestDst
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("flowfeedtest")
        With T.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))

            ' Seed and step are set before AutoIncrement is switched on; the first generated
            ' itemid is 1.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementStep = 1
                .AutoIncrementSeed = 1
                .AutoIncrement = True
            End With

            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("onlymarker", GetType(Boolean))
            .Add("marker", GetType(String))
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(DateTime))
        End With
        With T
            ' The key again uses five columns, with itemid the only one filled in automatically.
            .PrimaryKey = New DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Tables.Add(T)

    End Sub
End Class
