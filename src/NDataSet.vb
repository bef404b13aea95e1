' Defines untyped DataSet subclasses. Each one builds a fixed in-memory schema of one or two named
' tables, with typed columns, primary keys and a few column defaults, ready for other code to fill
' and pass around. Every class follows the same pattern. The parameterless constructor calls its
' private BuildDataTables, which adds the columns in order, sets the primary key by column
' position and registers the table. The serialization constructor instead leaves everything to the
' base DataSet. No class declares a DataRelation, so tables in one DataSet are linked only by
' matching column values. Several classes repeat the same table layout under different names.
Imports System.Runtime.Serialization
''' <summary>
''' Serializable, together with the serialization constructor, lets instances pass through .NET
''' serialization. DesignerCategory("Code") makes Visual Studio open the class in code view rather
''' than in the component designer.
''' </summary>
<System.Serializable(), _
       System.ComponentModel.DesignerCategory("Code")> _
Public Class wkidsDst
	Inherits DataSet

	''' <summary>
	''' Builds the schema at construction, so a new instance already holds its empty tables and rows
	''' can be added or filled right away.
	''' </summary>
	Public Sub New()
		BuildDataTables()
	End Sub

	''' <summary>
	''' On deserialization the base DataSet restores tables and rows from info, so BuildDataTables
	''' is not called here. Adding the same tables again would clash with the restored table names.
	''' </summary>
	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds two tables. wkids holds one row per wkid with its attributes. wkidsorts pairs a wkid
	''' with a preid.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("wkids")
		With dt.Columns
			' Column order matters because the primary key below picks columns by position.
			' Inserting a column ahead of wkid would quietly change which column is the key.
			.Add("wkid", GetType(System.String))
			.Add("wkname", GetType(System.String))
			.Add("description", GetType(System.String))
			.Add("precentofall", GetType(System.Double))
			' tcdelay is non-nullable with default 0, so a row added without a value gets 0
			' instead of failing the null check. Explicitly assigning DBNull still raises an
			' error.
			dc = .Add("tcdelay", GetType(System.Int32))
			dc.AllowDBNull = False
            dc.DefaultValue = 0
            dc = .Add("unitpower", GetType(System.Double))
            ' isall is also non-nullable with a default, so new rows never hold DBNull here unless
            ' a caller assigns it and gets an error.
            dc = .Add("isall", GetType(System.Boolean))
            dc.AllowDBNull = False
            dc.DefaultValue = 0
        End With
        With dt
            ' Setting PrimaryKey adds a unique constraint and forbids null in wkid. A second row
            ' with the same wkid throws a ConstraintException, and rows can be looked up with
            ' Rows.Find(wkid).
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

        dt = New DataTable("wkidsorts")
        With dt.Columns
            .Add("wkid", GetType(System.String))
            .Add("preid", GetType(System.String))
        End With
        With dt
            ' Composite key: a wkid may repeat as long as its preid differs. For example, (A,B)
            ' and (A,C) can coexist, but a second (A,B) is rejected. Rows.Find needs both values,
            ' in key order.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

''' <summary>
''' DesignTimeVisible(False) also keeps this class out of the toolbox and component tray at design
''' time.
''' </summary>
<System.Serializable(), _
       System.ComponentModel.DesignerCategory("Code"), _
       System.ComponentModel.DesignTimeVisible(False)> _
Public Class prtclassDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' One table of classes: id, name, description, an isend flag, grade and parentid. parentid is
	''' a plain string column, and nothing in this DataSet checks that it names an existing
	''' pclassid.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("prtclass")
		With dt.Columns
			.Add("pclassid", GetType(System.String))
			.Add("classname", GetType(System.String))
			.Add("description", GetType(System.String))
			.Add("isend", GetType(System.Boolean))
			.Add("grade", GetType(System.Int32))
			.Add("parentid", GetType(System.String))
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
       System.ComponentModel.DesignerCategory("Code"), _
       System.ComponentModel.DesignTimeVisible(False)> _
Public Class prtsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds prts, with one row per prtid and stype, and partrules, which holds numbered rule rows
	''' per prtid and stype. The two tables are linked only by those two column values.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("prts")
		With dt.Columns
			.Add("prtid", GetType(System.String))
			' stype is Int16, so stored values must fit in -32768 to 32767. Lookups by key must
			' pass a value convertible to that type.
			.Add("stype", GetType(System.Int16))
			.Add("prtclass", GetType(System.String))
			.Add("pdeepth", GetType(System.Int32))
			.Add("pwidth", GetType(System.Int32))
			.Add("phight", GetType(System.Int32))
			.Add("pmemo", GetType(System.String))
			.Add("px", GetType(System.String))
			.Add("py", GetType(System.String))
			.Add("pdoor", GetType(System.String))
			.Add("pcb", GetType(System.String))
		End With
		With dt
			' Keyed on (prtid, stype), so the same prtid can appear once for each stype value.
			.PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
		End With
		Me.Tables.Add(dt)

		dt = New DataTable("partrules")
		With dt.Columns
			.Add("prtid", GetType(System.String))
			.Add("stype", GetType(System.Int16))
			' partid numbers every row added to this table instance from 1 in steps of 1, across
			' all prtid and stype values. The first three rules added get 1, 2 and 3 whatever part
			' they belong to.
			dc = .Add("partid", GetType(System.Int32))
            dc.AutoIncrement = True
            dc.AutoIncrementSeed = 1
            dc.AutoIncrementStep = 1
            .Add("partclass", GetType(System.String))
            .Add("pheight", GetType(System.Int32))
            .Add("pwidth", GetType(System.Int32))
            .Add("pdeepth", GetType(System.Int32))
            .Add("pcount", GetType(System.Int32))
            .Add("pmemo", GetType(System.String))
        End With
        With dt
            ' Because partid is unique per added row, rules for one prtid and stype can repeat
            ' every other column and still have distinct keys.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class factorybscDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' One table keyed on wiid, bid and sdate, with a timepans value, an isrest flag and a second
	''' date.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("factorybsc")
		With dt.Columns
			.Add("wiid", GetType(System.String))
			.Add("bid", GetType(System.String))
			' sdate is a DateTime key column, so the time of day counts. Two rows for the same
			' wiid and bid on one day, at different times, are different keys.
			.Add("sdate", GetType(System.DateTime))
			.Add("timepans", GetType(System.Double))
			.Add("isrest", GetType(System.Boolean))
			.Add("sdate1", GetType(System.DateTime))
		End With
		With dt
			' All three key columns become non-nullable, so a row needs wiid, bid and sdate before
			' it can be added.
			.PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class flowplanmainDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
    End Sub

    ''' <summary>
    ''' Builds one flow table of status transitions per bcode, with read tracking columns. Three
    ''' other classes below repeat the same layout under other table names.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim dt As DataTable
        Dim dc As DataColumn
        ' =========== Build your DataTable here ==========
        dt = New DataTable("flowplanmain")
        With dt.Columns
            .Add("bcode", GetType(System.String))
            .Add("runfrm", GetType(System.String))
            .Add("oldstatus", GetType(System.String))
            .Add("bstatus", GetType(System.String))
            ' Here step and seed are set before AutoIncrement is switched on, the reverse of the
            ' other classes. The result is the same: the first added row gets 1, the next 2.
            dc = .Add("itemid", GetType(System.Int32))
            dc.AutoIncrementStep = 1
            dc.AutoIncrementSeed = 1
            dc.AutoIncrement = True
            .Add("frmtype", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("readmsg", GetType(System.String))
            .Add("preuser", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("onlymarker", GetType(System.Boolean))
            .Add("marker", GetType(System.String))
            .Add("readstatus", GetType(System.Int32))
            .Add("reader", GetType(System.String))
            .Add("readdate", GetType(System.DateTime))
        End With
        With dt
            ' Five-column key (bcode, runfrm, oldstatus, bstatus, itemid). Because itemid differs
            ' per row, the first four may repeat. For example, two identical transitions for one
            ' bcode get itemid 1 and 2. All five columns must be non-null.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class planmainDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds planmain, keyed on planid, and planitem, keyed on planid and wkid. No relation ties
	''' them, so removing a planmain row leaves its planitem rows in place.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("planmain")
		With dt.Columns
			.Add("planid", GetType(System.String))
			.Add("odcode", GetType(System.String))
			.Add("inwaredate", GetType(System.DateTime))
			.Add("expinwaredate", GetType(System.DateTime))
			' plantype is Int16, narrower than the Int32 columns elsewhere, so values written here
			' must fit that range.
			.Add("plantype", GetType(System.Int16))
			.Add("bzt", GetType(System.Double))
			.Add("taos", GetType(System.Int32))
			.Add("remarks", GetType(System.String))
			.Add("status", GetType(System.String))
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0)}
		End With
		Me.Tables.Add(dt)

		dt = New DataTable("planitem")
		With dt.Columns
			.Add("planid", GetType(System.String))
			.Add("wkid", GetType(System.String))
			.Add("quantity", GetType(System.Double))
			.Add("wareokdate", GetType(System.DateTime))
			.Add("wareokdate1", GetType(System.DateTime))
			.Add("mcdate", GetType(System.DateTime))
			.Add("begindate", GetType(System.DateTime))
			.Add("lastdate", GetType(System.DateTime))
			.Add("finshdate", GetType(System.DateTime))
			.Add("finshdate1", GetType(System.DateTime))
			.Add("remarks", GetType(System.String))
            ' status here is Int32, while planmain's status is a String, so code comparing the two
            ' must convert one side.
            .Add("status", GetType(System.Int32))
            .Add("canceled", GetType(System.Boolean))
			' Unlike the wkids table, tcdelay here has no default and allows DBNull, so readers
			' must check for null before converting.
			.Add("tcdelay", GetType(System.Int32))
			.Add("wkidsort", GetType(System.Int32))
			.Add("prewkids", GetType(System.String))
            .Add("iswai", GetType(System.Boolean))
            .Add("ques", GetType(System.String))
		End With
		With dt
			' The key allows each wkid once per plan. Adding the same wkid twice to one planid
			' throws a ConstraintException.
			.PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class wkidsortsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds the same wkidsorts table, with the same columns and composite key, as wkidsDst, but
	''' without the wkids table. Rows can be merged between the two DataSets by table name.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("wkidsorts")
		With dt.Columns
			.Add("wkid", GetType(System.String))
			.Add("preid", GetType(System.String))
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
       System.ComponentModel.DesignerCategory("Code"), _
       System.ComponentModel.DesignTimeVisible(False)> _
Public Class suppriceDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' The supprice table here is keyed on materid alone, so it holds one price row per material.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("supprice")
		With dt.Columns
			.Add("materid", GetType(System.String))
			.Add("oriprice", GetType(System.Double))
			.Add("preprice", GetType(System.Double))
			.Add("bgdate", GetType(System.DateTime))
            .Add("bgperson", GetType(System.String))
        End With
        With dt
            ' suprepricesDst also builds a table named supprice, keyed on reid and materid with
            ' different columns. A DataSet.Merge between the two would match them by name despite
            ' the differing schemas.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
    System.ComponentModel.DesignerCategory("Code")> _
Public Class supprtsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' One table of supplier-material terms, keyed on supsid and materid, so each supplier has at
	''' most one row per material.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("supprts")
		With dt.Columns
			.Add("supsid", GetType(System.String))
			.Add("materid", GetType(System.String))
            .Add("currencyid", GetType(System.String))
            ' orignet is Decimal, while origtax is stored as a String, so tax values need parsing
            ' before any arithmetic.
            .Add("orignet", GetType(System.Decimal))
            .Add("origtax", GetType(System.String))
            .Add("iszengzhi", GetType(System.Boolean))
            .Add("istrans", GetType(System.Boolean))
            .Add("cycle", GetType(System.Int32))
            .Add("purunit", GetType(System.String))
            .Add("transunit", GetType(System.Single))
			' minct and mincycle are non-nullable with default 1, so a new row starts with 1 in
			' both unless the caller sets them.
			dc = .Add("minct", GetType(System.Single))
			dc.AllowDBNull = False
			dc.DefaultValue = 1
			dc = .Add("mincycle", GetType(System.Int32))
			dc.AllowDBNull = False
			dc.DefaultValue = 1
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
  System.ComponentModel.DesignerCategory("Code")> _
Public Class supsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' One wide supplier table keyed on supsid. desc1 to desc26 mix String and Boolean types, so
	''' check each column's type before assigning.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("sups")
		With dt.Columns
			.Add("supsid", GetType(System.String))
			.Add("supsdname", GetType(System.String))
			.Add("supsname", GetType(System.String))
			.Add("stype", GetType(System.String))
			.Add("csales", GetType(System.String))
			.Add("suptypeid", GetType(System.String))
			.Add("tel", GetType(System.String))
			.Add("fax", GetType(System.String))
			.Add("iperson", GetType(System.String))
			.Add("area", GetType(System.String))
			.Add("address", GetType(System.String))
			.Add("currencyid", GetType(System.String))
			.Add("rid", GetType(System.String))
			.Add("payconst", GetType(System.String))
            .Add("matetypeid", GetType(System.String))
            .Add("remarks", GetType(System.String))
            .Add("desc1", GetType(System.String))
            .Add("desc2", GetType(System.String))
            .Add("desc3", GetType(System.String))
            ' desc4 is Boolean while its neighbours are strings. desc8, desc10 and desc18 to
            ' desc23 are Boolean as well, so values stored there must convert to True or False.
            .Add("desc4", GetType(System.Boolean))
            .Add("desc5", GetType(System.String))
            .Add("desc6", GetType(System.String))
            .Add("desc7", GetType(System.String))
            .Add("desc8", GetType(System.Boolean))
            .Add("desc9", GetType(System.String))
            .Add("desc10", GetType(System.Boolean))
            .Add("desc11", GetType(System.String))
            .Add("desc12", GetType(System.String))
            .Add("desc13", GetType(System.String))
            .Add("desc14", GetType(System.String))
            .Add("desc15", GetType(System.String))
            .Add("desc16", GetType(System.String))
            .Add("desc17", GetType(System.String))
            .Add("desc18", GetType(System.Boolean))
            .Add("desc19", GetType(System.Boolean))
            .Add("desc20", GetType(System.Boolean))
            .Add("desc21", GetType(System.Boolean))
            .Add("desc22", GetType(System.Boolean))
            .Add("desc23", GetType(System.Boolean))
            .Add("desc24", GetType(System.String))
            .Add("desc25", GetType(System.String))
            .Add("desc26", GetType(System.String))
        End With
        With dt
            ' The single-column key means Rows.Find(supsid) returns at most one row. Adding a
            ' second row with the same supsid is rejected.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class suptypeDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds a supplier type table with the same shape as prtclass: id, name, description, isend,
	''' grade and parentid. Here too, parentid is not checked against existing ids.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("suptype")
		With dt.Columns
			.Add("suptypeid", GetType(System.String))
			.Add("suptypename", GetType(System.String))
			.Add("description", GetType(System.String))
			.Add("isend", GetType(System.Boolean))
			.Add("grade", GetType(System.Int32))
			.Add("parentid", GetType(System.String))
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
     System.ComponentModel.DesignerCategory("Code")> _
Public Class flowfreightsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds flowfreights with the same columns, auto-numbered itemid and five-column key as the
	''' flowplanmain table. A change to one layout is not carried over to the others.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("flowfreights")
		With dt.Columns
			.Add("bcode", GetType(System.String))
			.Add("runfrm", GetType(System.String))
			.Add("oldstatus", GetType(System.String))
			.Add("bstatus", GetType(System.String))
			dc = .Add("itemid", GetType(System.Int32))
            dc.AutoIncrement = True
            dc.AutoIncrementSeed = 1
            dc.AutoIncrementStep = 1
            .Add("frmtype", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("readmsg", GetType(System.String))
            .Add("preuser", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("onlymarker", GetType(System.Boolean))
            .Add("marker", GetType(System.String))
            .Add("readstatus", GetType(System.Int32))
            .Add("reader", GetType(System.String))
            .Add("readdate", GetType(System.DateTime))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
    System.ComponentModel.DesignerCategory("Code")> _
Public Class flowposDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds flowpos with the same flow layout and five-column key. Here itemid also starts at 1
	''' and rises by 1 per row added.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("flowpos")
		With dt.Columns
			.Add("bcode", GetType(System.String))
			.Add("runfrm", GetType(System.String))
			.Add("oldstatus", GetType(System.String))
			.Add("bstatus", GetType(System.String))
			dc = .Add("itemid", GetType(System.Int32))
			dc.AutoIncrement = True
			dc.AutoIncrementSeed = 1
			dc.AutoIncrementStep = 1
			.Add("frmtype", GetType(System.String))
			.Add("description", GetType(System.String))
			.Add("readmsg", GetType(System.String))
			.Add("preuser", GetType(System.String))
			.Add("sdate", GetType(System.DateTime))
            .Add("onlymarker", GetType(System.Boolean))
            .Add("marker", GetType(System.String))
            .Add("readstatus", GetType(System.Int32))
            .Add("reader", GetType(System.String))
            .Add("readdate", GetType(System.DateTime))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
   System.ComponentModel.DesignerCategory("Code")> _
Public Class flowsuprepricesDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds flowsupreprices, one more copy of the shared flow layout. Rows can repeat bcode and
	''' statuses because itemid keeps them apart.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("flowsupreprices")
        With dt.Columns
            .Add("bcode", GetType(System.String))
            .Add("runfrm", GetType(System.String))
            .Add("oldstatus", GetType(System.String))
            .Add("bstatus", GetType(System.String))
            dc = .Add("itemid", GetType(System.Int32))
            dc.AutoIncrement = True
            dc.AutoIncrementSeed = 1
            dc.AutoIncrementStep = 1
            .Add("frmtype", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("readmsg", GetType(System.String))
            .Add("preuser", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("onlymarker", GetType(System.Boolean))
            .Add("marker", GetType(System.String))
            .Add("readstatus", GetType(System.Int32))
            .Add("reader", GetType(System.String))
            .Add("readdate", GetType(System.DateTime))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
System.ComponentModel.DesignerCategory("Code"), _
System.ComponentModel.DesignTimeVisible(False)> _
Public Class freightsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds freights, one header row per fid, and fritems, the item rows for those freights,
	''' joined only by fid values.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========
		dt = New DataTable("freights")
		With dt.Columns
			.Add("fid", GetType(System.String))
			.Add("status", GetType(System.String))
			.Add("sdate", GetType(System.DateTime))
			.Add("maker", GetType(System.String))
			.Add("invs", GetType(System.String))
			' tsum is Decimal in both the header and the items, so summing item tsum into the
			' header needs no type conversion.
			.Add("tsum", GetType(System.Decimal))
			.Add("remarks", GetType(System.String))
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0)}
		End With
		Me.Tables.Add(dt)

		dt = New DataTable("fritems")
		With dt.Columns
			.Add("fid", GetType(System.String))
			' itemid numbers items across the whole fritems table, not per fid. If freight A gets
			' items 1 and 2, the first item of freight B gets 3. The pair (fid, itemid) forms the
			' key.
			dc = .Add("itemid", GetType(System.Int32))
			dc.AutoIncrement = True
			dc.AutoIncrementSeed = 1
			dc.AutoIncrementStep = 1
			.Add("pono", GetType(System.String))
			.Add("poitem", GetType(System.Int32))
			.Add("ct", GetType(System.Single))
			.Add("tsum", GetType(System.Decimal))
			.Add("remarks", GetType(System.String))
		End With
		With dt
			.PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
		End With
		Me.Tables.Add(dt)

	End Sub

End Class

<System.Serializable(), _
  System.ComponentModel.DesignerCategory("Code"), _
  System.ComponentModel.DesignTimeVisible(False)> _
Public Class materialreturnDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds materialreturn, one header per returnid, and materialreturnitem, its lines keyed on
	''' returnid and itemid.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("materialreturn")
		With dt.Columns
			.Add("returnid", GetType(System.String))
			.Add("status", GetType(System.String))
			.Add("supsid", GetType(System.String))
            .Add("returndate", GetType(System.DateTime))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)


        dt = New DataTable("materialreturnitem")
        With dt.Columns
            .Add("returnid", GetType(System.String))
            ' Unlike the other item tables, itemid here is a plain Int32 with no auto-increment.
            ' Callers must supply a value unique within each returnid, and a missing value fails
            ' because it is a key column.
            .Add("itemid", GetType(System.Int32))
            .Add("materid", GetType(System.String))
            ' quantity is Single here, while poitems stores its counts as Decimal, so moving
            ' values between them needs conversion.
            .Add("quantity", GetType(System.Single))
            .Add("pono", GetType(System.String))
            .Add("remarks", GetType(System.String))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
System.ComponentModel.DesignerCategory("Code"), _
System.ComponentModel.DesignTimeVisible(False)> _
Public Class posDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds pos, one header per pono, and poitems, its lines keyed on pono and an auto-numbered
	''' itemid.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		Dim dc As DataColumn
		' =========== Build your DataTable here ==========

		dt = New DataTable("pos")
		With dt.Columns
			.Add("pono", GetType(System.String))
			.Add("status", GetType(System.String))
			.Add("supsid", GetType(System.String))
			.Add("btype", GetType(System.Int32))
			.Add("purchasetype", GetType(System.String))
			.Add("markdate", GetType(System.DateTime))
			.Add("closedate", GetType(System.DateTime))
			.Add("currencyid", GetType(System.String))
			.Add("payconst", GetType(System.String))
			.Add("rid", GetType(System.String))
			' fromguihua is an Int32 column, while most flags in this table are Boolean, so tests
			' on it compare numbers.
			.Add("fromguihua", GetType(System.Int32))
			.Add("purchasedate", GetType(System.DateTime))
			.Add("remarks", GetType(System.String))
			.Add("supplierview", GetType(System.String))
			.Add("psqno", GetType(System.String))
            .Add("sfycl", GetType(System.Boolean))
            .Add("sfzs", GetType(System.Int32))
            .Add("edate", GetType(System.DateTime))
            .Add("closed", GetType(System.Boolean))
            .Add("delayed", GetType(System.Boolean))
            .Add("marker", GetType(System.String))
            ' shren, shtel, shfax and shaddress are each non-nullable with a fixed string default.
            ' A new pos row holds those defaults until the caller overwrites them.
            dc = .Add("shren", GetType(System.String))
            dc.AllowDBNull = False
            dc.DefaultValue = "王明"
            dc = .Add("shtel", GetType(System.String))
            dc.AllowDBNull = False
            dc.DefaultValue = "0000-00000001/00000002"
            dc = .Add("shfax", GetType(System.String))
            dc.AllowDBNull = False
            dc.DefaultValue = "0000-00000003"
            dc = .Add("shaddress", GetType(System.String))
            dc.AllowDBNull = False
            dc.DefaultValue = "示例省示例市示例路1号"
            .Add("rongyu", GetType(System.Single))
            .Add("fktype", GetType(System.String))
            .Add("isbg", GetType(System.Boolean))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

        dt = New DataTable("poitems")
        With dt.Columns
            .Add("pono", GetType(System.String))
            ' itemid counts across all poitems rows in this instance, starting at 1, so line
            ' numbers are not restarted for each pono.
            dc = .Add("itemid", GetType(System.Int32))
            dc.AutoIncrement = True
            dc.AutoIncrementSeed = 1
            dc.AutoIncrementStep = 1
            .Add("materid", GetType(System.String))
            ' Counts and money columns are Decimal, while ratetax is Double and currencyrate
            ' Single. Arithmetic mixing them needs explicit conversion.
            .Add("ct", GetType(System.Decimal))
            .Add("jiaoct", GetType(System.Decimal))
            .Add("tuict", GetType(System.Decimal))
            .Add("netprice", GetType(System.Decimal))
            .Add("rid", GetType(System.String))
            .Add("ratetax", GetType(System.Double))
            .Add("uprice", GetType(System.Decimal))
            .Add("tsum", GetType(System.Decimal))
            .Add("tsum1", GetType(System.Decimal))
            .Add("delaydays", GetType(System.Int32))
            .Add("shiedate", GetType(System.DateTime))
            .Add("remarks", GetType(System.String))
            .Add("namestr", GetType(System.String))
            .Add("supresponses", GetType(System.String))
            .Add("plandate", GetType(System.DateTime))
            .Add("arrivaldate", GetType(System.DateTime))
            .Add("yongtu", GetType(System.String))
            .Add("planid", GetType(System.String))
            .Add("planitem", GetType(System.Int32))
            .Add("pinpai", GetType(System.String))
            .Add("caizhi", GetType(System.String))
            .Add("odcode", GetType(System.String))
            .Add("transtyle", GetType(System.String))
            .Add("currencyid", GetType(System.String))
            .Add("currencyrate", GetType(System.Single))
            .Add("isflag", GetType(System.Int32))
            ' drate is non-nullable with default 1, so a new item row carries 1 unless the caller
            ' sets another value.
            dc = .Add("drate", GetType(System.Single))
            dc.AllowDBNull = False
            dc.DefaultValue = 1
        End With
        With dt
            ' Keyed on (pono, itemid), so with auto-numbering two lines for the same material on
            ' one order still get distinct keys.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
    System.ComponentModel.DesignerCategory("Code")> _
Public Class suprepricesDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds supreprices, one header per reid, and a supprice table of per-material price changes
	''' keyed on reid and materid.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("supreprices")
        With dt.Columns
            .Add("reid", GetType(System.String))
            .Add("supid", GetType(System.String))
            .Add("status", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("maker", GetType(System.String))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

		' This supprice table lets the same materid appear once per reid. In suppriceDst, a
		' material can have only one row.
		dt = New DataTable("supprice")
        With dt.Columns
            .Add("reid", GetType(System.String))
            .Add("materid", GetType(System.String))
            .Add("oriprice", GetType(System.Double))
            .Add("preprice", GetType(System.Double))
            ' Tax and currency, both old and new, are stored as strings here.
            .Add("orgtax", GetType(System.String))
            .Add("orgcurrency", GetType(System.String))
            .Add("newtax", GetType(System.String))
            .Add("newcurrency", GetType(System.String))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class

<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class badrecordsDst
	Inherits DataSet

	Public Sub New()
		BuildDataTables()
	End Sub

	Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New(info, context)
	End Sub

	''' <summary>
	''' Builds badrecords and qualityabnormal, each keyed on qualityid alone.
	''' </summary>
	Private Sub BuildDataTables()
		Dim dt As DataTable
		' =========== Build your DataTable here ==========
		dt = New DataTable("badrecords")
        With dt.Columns
            .Add("qualityid", GetType(System.String))
            .Add("bdate", GetType(System.DateTime))
            .Add("planid", GetType(System.String))
            .Add("badstation", GetType(System.String))
            .Add("appearance", GetType(System.String))
            .Add("result", GetType(System.String))
            ' quarate is stored as a String, not a number, so code computing with it must parse it
            ' first.
            .Add("quarate", GetType(System.String))
            .Add("own1", GetType(System.String))
            .Add("own2", GetType(System.String))
            .Add("status", GetType(System.String))
            .Add("typestr", GetType(System.String))
            .Add("man1", GetType(System.String))
            .Add("man2", GetType(System.String))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

        ' Because both tables are keyed on qualityid alone, each holds at most one row per
        ' qualityid. The two match one to one by that value, with no relation enforcing it.
        dt = New DataTable("qualityabnormal")
        With dt.Columns
            .Add("qualityid", GetType(System.String))
            .Add("receiverunit", GetType(System.String))
            .Add("sendunit", GetType(System.String))
            .Add("issuedate", GetType(System.DateTime))
            .Add("reasons", GetType(System.String))
            .Add("cb2", GetType(System.String))
            .Add("cb3", GetType(System.String))
            .Add("desc1", GetType(System.String))
            .Add("desc2", GetType(System.String))
            .Add("desc3", GetType(System.String))
            .Add("desc4", GetType(System.String))
            .Add("desc5", GetType(System.String))
            .Add("desc6", GetType(System.String))
            .Add("desc7", GetType(System.String))
            .Add("desc8", GetType(System.String))
            .Add("desc9", GetType(System.String))
        End With
        With dt
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)

    End Sub

End Class
