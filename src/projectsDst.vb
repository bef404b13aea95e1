' Builds a DataSet of seven tables for a project. projects is keyed by projectid. pitems,
' pitemlines, pparts, pps, ppartspaikong and prtoitems each carry projectid and itemid, and all
' but pitems add one more key column. Four child tables number their rows with a per-table
' auto-increment counter seeded at 1. No DataRelation is created, so the shared projectid and
' itemid values are the only link: nothing checks that a parent exists or cascades a delete.
Option Explicit On
Option Strict On
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class projectsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    ''' <summary>
    ''' Tables come from the serialized data here, so BuildDataTables is not run again.
    ''' </summary>
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("projects")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("agenid", GetType(String))
            .Add("custname", GetType(String))
            .Add("custtel", GetType(String))
            .Add("custaddress", GetType(String))
            .Add("pmanager", GetType(String))
            .Add("tel1", GetType(String))
            .Add("pdesigner", GetType(String))
            .Add("tel2", GetType(String))
            .Add("pyusuan", GetType(String))
            .Add("tel3", GetType(String))
            .Add("cadct", GetType(Integer))
            .Add("remarks", GetType(String))
            .Add("fenjie", GetType(String))
            .Add("shenhe", GetType(String))
            With .Add("sdate", GetType(DateTime))
                .AllowDBNull = False
                ' Now() is captured once at construction, so all projects rows added later default
                ' to that same moment.
                .DefaultValue = Now()
            End With
            .Add("status", GetType(String))
            .Add("btype", GetType(Integer))
            .Add("ppid", GetType(String))
            ' mdate and outdate have no default and allow DBNull, unlike sdate.
            .Add("mdate", GetType(DateTime))
            .Add("outdate", GetType(DateTime))
        End With
        With T
            ' projectid becomes non-null and unique, so adding a second row with the same
            ' projectid throws.
            .PrimaryKey = New DataColumn() {.Columns("projectid")}
        End With
        Tables.Add(T)

        T = New DataTable("pitems")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            .Add("gposition", GetType(String))
            .Add("gname", GetType(String))
            .Add("gtype", GetType(String))
            .Add("gno", GetType(String))
            With .Add("gmaterid", GetType(String))
                ' gmaterid, gmaterid1, mmaterid and mzaoxing refuse DBNull. A row from NewRow
                ' holds "" in each, and assigning DBNull throws.
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("gmaterid1", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("mmaterid", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("mzaoxing", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With

            ' p1 to p8 mix Integer, Decimal and String types. All allow DBNull with no default.
            .Add("p1", GetType(Integer))
            .Add("p2", GetType(Decimal))
            .Add("p3", GetType(Decimal))

            .Add("p4", GetType(Integer))
            .Add("p5", GetType(String))
            .Add("p6", GetType(String))
            .Add("p7", GetType(String))
            .Add("p8", GetType(String))
            .Add("zhushu", GetType(String))
            .Add("remarks", GetType(String))
            ' maxIndex and the four fbid columns below are nullable and start as DBNull.
            .Add("maxIndex", GetType(Integer))
            .Add("cefbid", GetType(String))
            .Add("cengfbid", GetType(String))
            .Add("mianfbid", GetType(String))
            .Add("menfbid", GetType(String))

        End With
        With T
            ' pitems has no generated column, so callers must choose an itemid that is unique
            ' within its projectid.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid")}
        End With
        Tables.Add(T)

        T = New DataTable("pitemlines")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            With .Add("lineid", GetType(Integer))
                ' lineid continues across all items in the table: lines added under two items in
                ' turn get 1, 2, 3.
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' Each start and end cell holds a Double() array object. The table checks neither its
            ' length nor its contents, and length is a separate column, not computed from these
            ' two.
            .Add("start", GetType(Double()))
            .Add("end", GetType(Double()))
            .Add("length", GetType(Double))
            .Add("jiaodu", GetType(Double))
            .Add("group", GetType(String))
            'New add in 23-11-2009
            With .Add("x", GetType(Double))
                ' x, y, x1 and y1 each default to -1 and refuse DBNull. A line added without
                ' coordinates therefore holds -1 in all four, and IsDBNull on them is always
                ' False.
                .DefaultValue = -1
                .AllowDBNull = False
            End With
            With .Add("y", GetType(Double))
                .DefaultValue = -1
                .AllowDBNull = False
            End With
            With .Add("x1", GetType(Double))
                .DefaultValue = -1
                .AllowDBNull = False
            End With
            With .Add("y1", GetType(Double))
                .DefaultValue = -1
                .AllowDBNull = False
            End With
            .Add("colorindex", GetType(String))
            With .Add("jiegoutype", GetType(Integer))
                ' jiegoutype starts at 0 and cannot be DBNull.
                .DefaultValue = 0
                .AllowDBNull = False
            End With
            With .Add("guino", GetType(String))
                .AllowDBNull = False
                ' The Integer 0 is converted to the String column type, giving "0".
                .DefaultValue = 0
            End With
            With .Add("plane", GetType(String))
                .AllowDBNull = False
                ' plane is a String column, so its default is the text "2", not a number.
                .DefaultValue = "2"
            End With
            .Add("descw", GetType(String))
        End With
        With T
            ' The three-part key lets each item hold many lines, each told apart by its generated
            ' lineid.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid"), .Columns("lineid")}
        End With
        Tables.Add(T)

        'PPARTS just some pparts come from pitems!!!
        '该表与订单相关联，该表可以多出现一些零部件，
        'Coming from pitems just have that which the parts has icentity=1
        T = New DataTable("pparts")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))

            With .Add("pitemid", GetType(Integer))
                ' pitemid is numbered across the whole pparts table, not restarted per itemid.
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            'Notice: we should make the ptype could be NULL(As string,empty)
            'Please Remember this:2009-05-11
            'Each pparts belongs to one certain parts(in pitem table)
            With .Add("ptype", GetType(String))
                ' ptype and the other text columns below refuse DBNull and default to "". Readers
                ' can test for an empty string instead of DBNull.
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("pname", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("jicai", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("waishi", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("fengbian", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With

            ' deepth, width and heighth are Decimal here, while cprojectsDst.cpparts uses Integer
            ' for the same names, so copying between them converts types.
            With .Add("deepth", GetType(Decimal))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("width", GetType(Decimal))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("heighth", GetType(Decimal))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("ct", GetType(Integer))
                .AllowDBNull = False
                ' ct defaults to 1, so a new part row counts one piece of size 0 by 0 by 0 until
                ' it is filled in.
                .DefaultValue = 1
            End With

            With .Add("youqi", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("mugong", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("barcode", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("remarks", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            ' x, y and z are Double here but Integer in cprojectsDst.cpparts.
            With .Add("x", GetType(Double))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("y", GetType(Double))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("z", GetType(Double))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("guino", GetType(String))
                .AllowDBNull = False
                ' The Integer 0 becomes the string "0" in this String column.
                .DefaultValue = 0
            End With
            With .Add("yqmj", GetType(Double))
                ' yqmj defaults to 0.0 and cannot be DBNull.
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("gylx", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("orgbarcode", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("wreason", GetType(String))  '外协原因
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("greason", GetType(String))  '柜身修改原因！
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("gyid", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            With .Add("version", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
        End With

        With T
            ' The key includes the generated pitemid, so two identical parts under one item stay
            ' separate rows.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid"), .Columns("pitemid")}
        End With
        Tables.Add(T)

        T = New DataTable("pps")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            ' ppitem has its own counter, starting at 1 for the first pps row in the set.
            With .Add("ppitem", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("materid", GetType(String))
            .Add("matername", GetType(String))
            ' ct is Double here, while pparts.ct is Integer, so fractional quantities fit only in
            ' this table.
            .Add("ct", GetType(Double))
            .Add("barcode", GetType(String))
            .Add("remarks", GetType(String))
        End With
        With T
            ' projectid and itemid repeat across rows; only ppitem makes each row unique.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid"), .Columns("ppitem")}
        End With
        Tables.Add(T)

        T = New DataTable("ppartspaikong")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            'this is to identify which pparts should to be paikong
            'we should filte which pparts should to be paikong firstly
            .Add("pitemid", GetType(Integer))
            'first key: index1!
            With .Add("index1", GetType(Integer))
                ' index1 is generated in this copy of the table. Several rows for one pitemid get
                ' distinct values, such as 1 and 2, without the caller choosing them.
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' Dimensions and the coordinates below default to 0 and refuse DBNull.
            With .Add("deepth", GetType(Decimal))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("width", GetType(Decimal))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("heighth", GetType(Decimal))
                .AllowDBNull = False
                .DefaultValue = 0
            End With

            With .Add("x", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("y", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("z", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            With .Add("barcode", GetType(String))
                .AllowDBNull = False
                .DefaultValue = ""
            End With
            'add the angle style number of the three wei!
            With .Add("anglestyle", GetType(Integer))
                ' anglestyle starts at 0 and cannot be DBNull.
                .AllowDBNull = False
                .DefaultValue = 0
            End With
            'bcadd in 09-11-20
            .Add("bujian_oitemid", GetType(Integer))
            ' bujian_itemid, lo, li, bo, bi, jx, jx1 and dwno have no default and allow DBNull.
            .Add("bujian_itemid", GetType(Integer))

            .Add("lo", GetType(Integer))
            .Add("li", GetType(Integer))
            .Add("bo", GetType(Integer))


            .Add("bi", GetType(Integer))

            .Add("jx", GetType(Decimal))
            .Add("jx1", GetType(Decimal))

            .Add("dwno", GetType(String))
        End With
        With T
            ' The key includes the generated index1, so the same pitemid can appear in many rows.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid"), .Columns("pitemid"), .Columns("index1")}
        End With
        Tables.Add(T)

        '外协维护
        T = New DataTable("prtoitems")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            ' oitemid is not generated, so callers supply a value that is unique per projectid and
            ' itemid.
            .Add("oitemid", GetType(Integer))
            With .Add("gyname", GetType(String))
                .DefaultValue = ""
                .AllowDBNull = False
            End With
            ' parentid defaults to 0, not DBNull, and gyname defaults to "".
            With .Add("parentid", GetType(Integer))
                .DefaultValue = 0
                .AllowDBNull = False
            End With

        End With
        With T
            ' Adding a row that repeats projectid, itemid and oitemid throws a constraint error.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid"), .Columns("oitemid")}
        End With
        Tables.Add(T)


    End Sub

End Class
