' Defines a DataSet with two tables: cprojects, keyed by projectid and cid, and cpparts, keyed by
' those two columns plus itemid and pitemid. The parameterless constructor builds both tables. The
' serialization constructor leaves schema and rows to the DataSet base. No DataRelation joins the
' tables, so callers must keep each cpparts row matched to a cprojects row with the same projectid
' and cid.
Option Explicit On
Option Strict On
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class cprojectsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    ''' <summary>
    ''' BuildDataTables is not called here because the base constructor restores the tables from the
    ''' serialized data. Adding them again would fail on the duplicate table names.
    ''' </summary>
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("cprojects")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("cid", GetType(Integer))
            .Add("modifer", GetType(String))
            With .Add("moddate", GetType(DateTime))
                .AllowDBNull = False
                ' Now() is read once, when BuildDataTables runs. Every row added later gets the
                ' DataSet's construction time as its default: a set built at 09:00 stamps a row
                ' added at 11:00 with 09:00.
                .DefaultValue = Now()
            End With
        End With
        With T
            ' Setting PrimaryKey makes projectid and cid non-null and unique as a pair, so adding
            ' a second row with the same pair throws.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("cid")}
        End With
        Tables.Add(T)

        T = New DataTable("cpparts")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("cid", GetType(Integer))
            .Add("itemid", GetType(String))
            With .Add("pitemid", GetType(Integer))
                ' The counter belongs to the table, not to each key. Rows added in turn under two
                ' projects get 1, 2, then 3, without restarting at 1.
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("ptype", GetType(String))
            .Add("pname", GetType(String))
            .Add("jicai", GetType(String))
            .Add("waishi", GetType(String))
            .Add("fengbian", GetType(String))

            .Add("deepth", GetType(Integer))
            .Add("width", GetType(Integer))
            .Add("heighth", GetType(Integer))
            .Add("ct", GetType(Integer))

            .Add("youqi", GetType(String))
            .Add("mugong", GetType(String))
            .Add("barcode", GetType(String))
            .Add("remarks", GetType(String))
            .Add("x", GetType(Integer))
            .Add("y", GetType(Integer))
            .Add("z", GetType(Integer))
            With .Add("guino", GetType(String))
                .AllowDBNull = False
                ' The Integer 0 is converted to the column's String type, so new rows get "0"
                ' rather than DBNull.
                .DefaultValue = 0
            End With
            .Add("yqmj", GetType(Double))
            .Add("gylx", GetType(String))
            .Add("orgbarcode", GetType(String))
            .Add("wreason", GetType(String))
            .Add("greason", GetType(String))
            With .Add("changes", GetType(Integer))
                ' The enum member is stored as its Integer value, and a row cannot hold DBNull
                ' here.
                .DefaultValue = changesEnum.None
                .AllowDBNull = False
            End With
        End With
        With T
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("cid"), .Columns("itemid"), .Columns("pitemid")}
        End With
        Tables.Add(T)

    End Sub

End Class
