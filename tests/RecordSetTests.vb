Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Tests of the record-set classes: the table keys, auto-numbered and computed columns, lookup by
''' name, binary serialization, a setting-controlled column, the change-index mapping and the
''' cascades between related tables.
''' </summary>
Public Class RecordSetTests

    <Fact>
    Public Sub EveryRecordSetBuildsKeyedTables()
        ' Reflects over the assembly that holds consts and keeps every DataSet-derived type, so
        ' any record set added there is checked here without further registration.
        Dim sets = GetType(consts).Assembly.GetTypes().Where(Function(t) GetType(DataSet).IsAssignableFrom(t)).ToList()
        ' The exact count must be updated whenever a record set is added or removed.
        Assert.Equal(227, sets.Count)
        For Each t In sets
            ' Each type must have a public parameterless constructor that builds its tables.
            Dim ds = CType(Activator.CreateInstance(t), DataSet)
            Assert.NotEmpty(ds.Tables)
            For Each dt As DataTable In ds.Tables
                Assert.True(dt.PrimaryKey.Length > 0, t.Name & "." & dt.TableName & " has no primary key")
            Next
        Next
    End Sub

    <Fact>
    Public Sub KeysCountersAndDefaultsHold()
        Dim odmains As New odmainsDst
        Dim main = odmains.Tables("odmains")
        Dim row = main.NewRow()
        ' A new detached row already carries the column default, so the default is set on the
        ' column itself.
        Assert.Equal(0.01, CDbl(row("desc22")))

        Dim parts As New prtsDst
        Dim rules = parts.Tables("partrules")
        ' The two supplied values fill the leading columns, so partid comes from its counter and
        ' gives 1 then 2 even for identical input.
        Dim first = rules.Rows.Add("P1", 1S)
        Dim second = rules.Rows.Add("P1", 1S)
        Assert.Equal(1, CInt(first("partid")))
        Assert.Equal(2, CInt(second("partid")))

        Dim dinghuodan = New dinghuodanDst().Tables("dinghuodan")
        Dim order = dinghuodan.NewRow()
        order("projectid") = "PJ1"
        order("materid") = "M1"
        dinghuodan.Rows.Add(order)
        ' The key is composite, and Find takes its values in key-column order: projectid, then
        ' materid.
        Assert.Same(order, dinghuodan.Rows.Find(New Object() {"PJ1", "M1"}))
        Dim again = dinghuodan.NewRow()
        again("projectid") = "PJ1"
        again("materid") = "M1"
        ' Repeating the same projectid and materid pair breaks the key and throws
        ' ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() dinghuodan.Rows.Add(again))

        Dim customers = New CustomerDst().Tables("Customer")
        ' Two rows with nothing set are both accepted, so Customer's key must not collide on
        ' default values.
        customers.Rows.Add(customers.NewRow())
        customers.Rows.Add(customers.NewRow())
        Assert.Equal(2, customers.Rows.Count)
    End Sub

    <Fact>
    Public Sub GetClassCreatesARecordSetByName()
        ' GetClass maps a name to a fresh DataSet instance; here the set name and its first table
        ' name differ.
        Dim ds = consts.GetClass("btbps")
        Assert.IsType(Of btbpsDst)(ds)
        Assert.Equal("gyparts", ds.Tables(0).TableName)
        Assert.Equal(GetType(Integer), consts.GetClass("materprices").Tables("materprices").Columns("lotlimit").DataType)
        consts.GetClass("wlghs").Tables("wlghs").Rows.Add("G1")("addrate") = 1.5
        ' An unknown name only has to raise some exception, of any type.
        Assert.ThrowsAny(Of Exception)(Function() consts.GetClass("nosuchset"))
    End Sub

    <Fact>
    Public Sub RecordSetSurvivesBinaryRoundTrip()
        Dim ds As New odmainsDst
        ' The single value fills the first column, odcode, which is the key checked after the
        ' round trip.
        ds.Tables("odmains").Rows.Add("OD1")
        Dim copy = RoundTrip(ds)
        Assert.Equal(ds.Tables.Count, copy.Tables.Count)
        Dim main = copy.Tables("odmains")
        Assert.Equal("odcode", main.PrimaryKey(0).ColumnName)
        Assert.NotNull(main.Rows.Find("OD1"))
        ' Key enforcement must survive deserialization, not just the key's column name.
        Assert.Throws(Of ConstraintException)(Function() main.Rows.Add("OD1"))

        Dim customer = RoundTrip(New CustomerDst).Tables("Customer")
        customer.Rows.Add(customer.NewRow())
        customer.Rows.Add(customer.NewRow())
        Assert.Equal(2, customer.Rows.Count)
    End Sub

    ''' <summary>
    ''' Serialize leaves the stream at its end, so the position is reset to 0 before Deserialize
    ''' reads it back.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As DataSet)(ByVal ds As T) As T
        Dim formatter As New BinaryFormatter
        Using stream As New MemoryStream
            formatter.Serialize(stream, ds)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub GypartsHasWenluOnlyWhenTheSettingIsOn()
        Assert.False(New gyprtsDst().Tables("gyparts").Columns.Contains("wenlu"))
        ' The settings class is found by its full name, and its shared Default property gives the
        ' live instance.
        Dim settingsType = GetType(consts).Assembly.GetType("SCData_designer.My.MySettings")
        Dim settings = CType(settingsType.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        ' The column is decided when the set is built, so a new instance is created after the
        ' change.
        settings("supportWenlu") = True
        Try
            Assert.True(New gyprtsDst().Tables("gyparts").Columns.Contains("wenlu"))
        Finally
            ' Restores the default that the first assertion relied on, so later tests see wenlu
            ' absent.
            settings("supportWenlu") = False
        End Try
    End Sub

    <Fact>
    Public Sub ChangeListIndexesMapToChanges()
        ' Each position matches one entry of ChangeStr; index 4 has no named member, so it is
        ' given as a raw value.
        Dim expected = {changesEnum.None, changesEnum.Deleted, changesEnum.Added, changesEnum.Modified_cailiao,
                        CType(56, changesEnum), changesEnum.Modified_fengbian, changesEnum.Modified_Kongwei,
                        changesEnum.Modified_zaoxing, changesEnum.Modified_gy, changesEnum.Modified_wuliao}
        Assert.Equal(expected.Length, consts.ChangeStr.Length)
        For i = 0 To consts.ChangeStr.Length - 1
            Assert.Equal(expected(i), consts.ArrayIndex2ChangesEnum(i))
        Next
    End Sub

    <Fact>
    Public Sub CuttingPlanComputesAndCascades()
        Dim ds As New kailiaoDst
        ds.Tables("kailiaos").Rows.Add("S1", 1)
        Dim mtl = ds.Tables("klmtls").NewRow()
        mtl("slnname") = "S1"
        mtl("kid") = 1
        mtl("length") = 100
        mtl("width") = 50
        ds.Tables("klmtls").Rows.Add(mtl)
        ' sq is length times width: 100 × 50 = 5000.
        Assert.Equal(5000, CInt(mtl("sq")))
        ' The expected cbv is 5 × 2 × 150 / 5000 = 0.3, where 150 equals length plus width and
        ' 5000 is sq. It is compared to 6 decimal places.
        Assert.Equal(5 * 2 * 150 / 5000.0, CDbl(mtl("cbv")), 6)

        ' itemid is read after Add, and each child links back to the material row through mitemid.
        Dim itemid = mtl("itemid")
        Dim children = {"klparts", "yuliaos", "feis", "daos", "merrs"}
        For Each name In children
            Dim child = ds.Tables(name).NewRow()
            child("slnname") = "S1"
            child("kid") = 1
            child("mitemid") = itemid
            If name = "klparts" Then child("barcode") = "B1"
            ds.Tables(name).Rows.Add(child)
        Next
        ' Renaming the parent's slnname must cascade to klmtls and to every child table.
        ds.Tables("kailiaos").Rows(0)("slnname") = "S2"
        Assert.Equal("S2", mtl("slnname"))
        For Each name In children
            Assert.Equal("S2", ds.Tables(name).Rows(0)("slnname"))
        Next
    End Sub

    <Fact>
    Public Sub ShortcutDefaultsLoadOnce()
        Dim ds As New shortcutsDst
        ds.SetDefaults()
        Dim shortcuts = ds.Tables("ShortCuts")
        Assert.NotEmpty(shortcuts.Rows)
        For Each column As DataColumn In shortcuts.Columns
            Assert.False(shortcuts.Rows(0).IsNull(column))
        Next
        ' A second call adds the same keyed rows again, so it throws instead of loading
        ' duplicates.
        Assert.Throws(Of ConstraintException)(Sub() ds.SetDefaults())
    End Sub
End Class
