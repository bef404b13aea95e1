'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class kailiaoDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As System.Data.DataTable = Nothing
        Dim c As System.Data.DataColumnCollection = Nothing
        Dim dc As System.Data.DataColumn = Nothing
        ' klslns
        dt = New System.Data.DataTable("klslns")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("marker", GetType(System.String))
        dc = c.Add("sdate", GetType(System.DateTime))
        dc.AllowDBNull = false
        dc.DefaultValue = Now
        dc = Nothing
        dc = c.Add("status", GetType(System.Int32))
        dc.AllowDBNull = false
        dc.DefaultValue = 0
        dc = Nothing
        c.Add("shebei", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' kailiaos
        dt = New System.Data.DataTable("kailiaos")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        dc = c.Add("kid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("isyuliao", GetType(System.Int32))
        c.Add("klstyle", GetType(System.Int32))
        c.Add("wlstyle", GetType(Integer))
        c.Add("cutstyle", GetType(Integer))
        c.Add("bborder", GetType(System.Int32))
        c.Add("dleft", GetType(System.Single))
        c.Add("dleft1", GetType(Single))
        c.Add("pallowerror", GetType(System.Int32))
        c.Add("minyl", GetType(System.Int32))
        c.Add("minyl1", GetType(Integer))
        c.Add("minpart", GetType(System.Int32))
        c.Add("minpart1", GetType(Integer))
        c.Add("mindz", GetType(System.Int32))
        c.Add("mindz1", GetType(Integer))
        dc = c.Add("lyv", GetType(System.Double))
        dc = Nothing
        c.Add("ylv", GetType(System.Double))
        c.Add("tlyv", GetType(Double))
        dc = c.Add("flv", GetType(System.Double))
        dc.DefaultValue = 0
        dc.AllowDBNull = false
        dc = Nothing
        dc = c.Add("isok", GetType(System.Boolean))
        dc.AllowDBNull = false
        dc.DefaultValue = 0
        dc = Nothing
        dc = c.Add("savedyl", GetType(System.Boolean))
        dc.AllowDBNull = false
        dc.DefaultValue = 0
        dc = Nothing
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' klmtls
        dt = New System.Data.DataTable("klmtls")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("kid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("mtlid", GetType(System.String))
        c.Add("mname", GetType(System.String))
        c.Add("wenlu", GetType(System.Boolean))
        c.Add("length", GetType(System.Int32))
        c.Add("width", GetType(System.Int32))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length*width"
        dc = Nothing
        c.Add("isyuliao", GetType(System.Boolean))
        c.Add("lyv", GetType(System.Double))
        c.Add("ylv", GetType(System.Double))
        c.Add("tlyv", GetType(System.Double))
        c.Add("flv", GetType(System.Double))
        c.Add("jzv", GetType(System.Double))
        dc = c.Add("caibian", GetType(Integer))
        dc.AllowDBNull = False
        dc.DefaultValue = 5
        dc = Nothing
        dc = c.Add("cbv", GetType(System.Double))
        dc.Expression = "(caibian*2*(length+width))/(length*width)"
        dc = Nothing
        c.Add("sdate", GetType(System.DateTime))
        c.Add("ylid", GetType(String))
        c.Add("hasnx", GetType(System.Boolean))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(2) {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
        Dim r1 As System.Data.DataRelation = Nothing
        r1 = Me.Relations.Add("pc1", New System.Data.DataColumn() {Me.Tables(1).Columns(0), Me.Tables(1).Columns(1)}, New System.Data.DataColumn() {Me.Tables(2).Columns(0), Me.Tables(2).Columns(1)})
        r1.Nested = true
        r1.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r1 = Nothing
        dt = Nothing
        ' klparts
        dt = New System.Data.DataTable("klparts")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("kid", GetType(System.Int32))
        dc = c.Add("mitemid", GetType(System.Int32))
        dc.DefaultValue = -1
        dc.AllowDBNull = false
        dc = Nothing
        c.Add("barcode", GetType(System.String))
        c.Add("mpsno", GetType(System.String))
        c.Add("mtlid", GetType(System.String))
        c.Add("mtlname", GetType(System.String))
        c.Add("ctno", GetType(System.String))
        c.Add("partname", GetType(System.String))
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length * width"
        dc = Nothing
        dc = c.Add("lied", GetType(Boolean))
        dc.AllowDBNull = False
        dc.DefaultValue = 0
        dc = Nothing
        dc = c.Add("fixed", GetType(Boolean))
        dc.AllowDBNull = False
        dc.DefaultValue = 0
        dc = Nothing
        c.Add("dwno", GetType(Integer))
        c.Add("wl", GetType(Boolean))
        c.Add("dao", GetType(Integer))

        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(3) {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(dt)
        Dim r2 As System.Data.DataRelation = Nothing
        r2 = Me.Relations.Add("pc2", New System.Data.DataColumn() {Me.Tables(2).Columns(0), Me.Tables(2).Columns(1), Me.Tables(2).Columns(2)}, New System.Data.DataColumn() {Me.Tables("klparts").Columns(0), Me.Tables("klparts").Columns(1), Me.Tables("klparts").Columns(2)})
        r2.Nested = true
        r2.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r2 = Nothing
        dt = Nothing
        ' 原件信息
        dt = New System.Data.DataTable("orgparts")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("mpsno", GetType(System.String))
        dc = c.Add("barcode", GetType(System.String))
        dc = Nothing
        c.Add("mtlid", GetType(System.String))
        dc = c.Add("ct", GetType(System.Int32))
        dc.AllowDBNull = false
        dc.DefaultValue = 1
        dc = Nothing
        c.Add("gposition", GetType(System.String))
        c.Add("mname", GetType(System.String))
        c.Add("mtlname", GetType(System.String))
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("nameno", GetType(System.String))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length * width"
        c.Add("dwno", GetType(Integer))
        c.Add("isked", GetType(Boolean))

        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(2) {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' yuliaos
        dt = New System.Data.DataTable("yuliaos")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("kid", GetType(System.Int32))
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("mtlid", GetType(System.String))
        c.Add("mtlname", GetType(System.String))
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("length1", GetType(System.Decimal))
        c.Add("width1", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length * width"
        dc = Nothing
        dc = c.Add("fixed", GetType(Boolean))
        dc.AllowDBNull = False
        dc.DefaultValue = 0
        dc = Nothing
        c.Add("barcode", GetType(String))
        c.Add("ckok", GetType(Boolean))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(3) {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(dt)
        Dim r3 As System.Data.DataRelation = Nothing
        r3 = Me.Relations.Add("pc3", New System.Data.DataColumn() {Me.Tables(2).Columns(0), Me.Tables(2).Columns(1), Me.Tables(2).Columns(2)}, New System.Data.DataColumn() {Me.Tables("yuliaos").Columns(0), Me.Tables("yuliaos").Columns(1), Me.Tables("yuliaos").Columns(2)})
        r3.Nested = true
        r3.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r3 = Nothing
        dt = Nothing
        ' feis
        dt = New System.Data.DataTable("feis")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("kid", GetType(System.Int32))
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("mtlid", GetType(System.String))
        c.Add("mtlname", GetType(System.String))
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("length1", GetType(System.Decimal))
        c.Add("width1", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length * width"
        dc = Nothing
        dc = c.Add("fixed", GetType(Boolean))
        dc.AllowDBNull = False
        dc.DefaultValue = 0
        dc = Nothing
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(3) {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(dt)
        Dim r4 As System.Data.DataRelation = Nothing
        r4 = Me.Relations.Add("pc4", New System.Data.DataColumn() {Me.Tables(2).Columns(0), Me.Tables(2).Columns(1), Me.Tables(2).Columns(2)}, New System.Data.DataColumn() {Me.Tables("feis").Columns(0), Me.Tables("feis").Columns(1), Me.Tables("feis").Columns(2)})
        r4.Nested = true
        r4.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r4 = Nothing
        dt = Nothing
        ' daos
        dt = New System.Data.DataTable("daos")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("kid", GetType(System.Int32))
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        c.Add("stype", GetType(System.Int32))
        c.Add("parentid", GetType(System.Int32))
        c.Add("dz", GetType(System.Boolean))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(3) {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(dt)
        Dim r5 As System.Data.DataRelation = Nothing
        r5 = Me.Relations.Add("pc5", New System.Data.DataColumn() {Me.Tables(2).Columns(0), Me.Tables(2).Columns(1), Me.Tables(2).Columns(2)}, New System.Data.DataColumn() {Me.Tables("daos").Columns(0), Me.Tables("daos").Columns(1), Me.Tables("daos").Columns(2)})
        r5.Nested = true
        r5.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r5 = Nothing
        dt = Nothing
        ' merrs
        dt = New System.Data.DataTable("merrs")
        c = dt.Columns
        c.Add("slnname", GetType(System.String))
        c.Add("kid", GetType(System.Int32))
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(3) {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(dt)
        Dim r6 As System.Data.DataRelation = Nothing
        r6 = Me.Relations.Add("pc6", New System.Data.DataColumn() {Me.Tables(2).Columns(0), Me.Tables(2).Columns(1), Me.Tables(2).Columns(2)}, New System.Data.DataColumn() {Me.Tables("merrs").Columns(0), Me.Tables("merrs").Columns(1), Me.Tables("merrs").Columns(2)})
        r6.Nested = true
        r6.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r6 = Nothing
        dt = Nothing
        BulidTmps()
    End Sub
    
    '生成临时表
    Private Sub BulidTmps()
        Dim dt As System.Data.DataTable = Nothing
        Dim c As System.Data.DataColumnCollection = Nothing
        Dim dc As System.Data.DataColumn = Nothing
        ' klmtls1
        dt = New System.Data.DataTable("klmtls1")
        c = dt.Columns
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("mtl", GetType(System.String))
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("wenlu", GetType(Boolean))
        c.Add("isyuliao", GetType(Boolean))
        c.Add("ylid", GetType(String))
        dc = c.Add("parentid", GetType(Integer))
        dc.AllowDBNull = False
        dc.DefaultValue = 0
        dc = Nothing
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' daos1
        dt = New System.Data.DataTable("daos1")
        c = dt.Columns
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        c.Add("stype", GetType(System.Int32))
        c.Add("parentid", GetType(System.Int32))
        c.Add("dz", GetType(System.Boolean))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        Dim r5 As System.Data.DataRelation = Nothing
        r5 = Me.Relations.Add("pc_tmp1", New System.Data.DataColumn() {Me.Tables("klmtls1").Columns(0)}, New System.Data.DataColumn() {Me.Tables("daos1").Columns(0)})
        r5.Nested = true
        r5.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r5.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade
        r5 = Nothing
        dt = Nothing
        ' klparts1
        dt = New System.Data.DataTable("klparts1")
        c = dt.Columns
        dc = c.Add("mitemid", GetType(System.Int32))
        dc.DefaultValue = -1
        dc.AllowDBNull = false
        dc = Nothing
        c.Add("barcode", GetType(System.String))
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length*width"
        c.Add("location", GetType(System.String))
        dc = c.Add("fixed", GetType(Boolean))
        dc.DefaultValue = False
        dc.AllowDBNull = False
        dc = Nothing
        c.Add("wl", GetType(Boolean))
        c.Add("dao", GetType(Integer))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        Dim r4 As System.Data.DataRelation = Nothing
        r4 = Me.Relations.Add("pc_tmp2", New System.Data.DataColumn() {Me.Tables("klmtls1").Columns(0)}, New System.Data.DataColumn() {Me.Tables("klparts1").Columns(0)})
        r4.Nested = true
        r4.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r4.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade
        r4 = Nothing
        dt = Nothing
        ' yuliaos1
        dt = New System.Data.DataTable("yuliaos1")
        c = dt.Columns
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        dc = c.Add("sq", GetType(System.Int32))
        dc.Expression = "length * width"
        dc = Nothing
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        Dim r3 As System.Data.DataRelation = Nothing
        r3 = Me.Relations.Add("pc_tmp3", New System.Data.DataColumn() {Me.Tables("klmtls1").Columns(0)}, New System.Data.DataColumn() {Me.Tables("yuliaos1").Columns(0)})
        r3.Nested = true
        r3.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r3.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade
        r3 = Nothing
        dt = Nothing
        ' feis1
        dt = New System.Data.DataTable("feis1")
        c = dt.Columns
        c.Add("mitemid", GetType(System.Int32))
        dc = c.Add("itemid", GetType(System.Int32))
        dc.AutoIncrement = true
        dc.AutoIncrementSeed = 1
        dc.AutoIncrementStep = 1
        dc = Nothing
        c.Add("length", GetType(System.Decimal))
        c.Add("width", GetType(System.Decimal))
        c.Add("location", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        Dim r7 As System.Data.DataRelation = Nothing
        r7 = Me.Relations.Add("pc_tmp4", New System.Data.DataColumn() {Me.Tables("klmtls1").Columns(0)}, New System.Data.DataColumn() {Me.Tables("feis1").Columns(0)})
        r7.Nested = true
        r7.ChildKeyConstraint.UpdateRule = System.Data.Rule.Cascade
        r7.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade
        r7 = Nothing
        dt = Nothing
    End Sub
    
End Class
