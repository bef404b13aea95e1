' Defines four DataSet subclasses. Each builds a fixed table schema in code when created through
' its parameterless constructor: column names and types, auto-increment counters, defaults,
' non-null rules and a primary key. The tables start empty, and rows come from elsewhere. Three of
' the classes also keep a serialization constructor that passes the stream to the base DataSet,
' which restores the tables instead of rebuilding them. No relations or foreign keys are declared,
' so columns that share a name across tables are not linked by the set.
Imports System.IO.MemoryStream

''' <summary>
''' Represents a strongly typed in-memory cache of data
''' </summary>
<global.System.Serializable(),  _
 global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class statuschangeDst
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Every normal construction builds the schema, so a new set holds an empty statuschange table.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' On deserialization the base class restores tables from the stream. BuildDataTables is not
    ''' called here, because adding a second table named statuschange to the restored set would
    ''' throw a duplicate-name error.
    ''' </summary>
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("statuschange")
        With dt.Columns
            .Add(("barcode"), GetType(String))
            ' New rows get id 1, 2, 3 and so on from this table's own counter, unless a value is
            ' set explicitly.
            Dim c1 As DataColumn = .Add(("id"), GetType(Integer))
            c1.AutoIncrement = True
            c1.AutoIncrementSeed = 1
            c1.AutoIncrementStep = 1
            c1 = Nothing
            Dim c3 As DataColumn = .Add(("sdate"), GetType(Date))
            c3.AllowDBNull = False
            ' Now is read once, when the schema is built. Every row added later defaults to that
            ' same construction time, not to the time it is inserted.
            c3.DefaultValue = Now
            c3 = Nothing
            .Add(("oldstatus"), GetType(Integer))
            .Add(("newstatus"), GetType(Integer))
            .Add(("niname"), GetType(String))
            .Add(("scantype"), GetType(Integer))
        End With
        With dt
            ' The key columns are chosen by position (barcode, then id), so reordering the Add
            ' calls above changes the key. Setting the key also makes both columns reject nulls,
            ' and each barcode/id pair must be unique.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class vipartsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("viparts")
        With dt.Columns
            .Add(("projectid"), GetType(String))
            .Add(("itemid"), GetType(String))
            ' vitemid counts 1, 2, 3 within this table only. The vitemid column in viitems below
            ' has no counter and must be supplied.
            Dim c2 As DataColumn = .Add(("vitemid"), GetType(Integer))
            c2.AutoIncrement = True
            c2.AutoIncrementSeed = 1
            c2.AutoIncrementStep = 1
            c2 = Nothing
            .Add(("vname"), GetType(String))
        End With
        With dt
            ' With this three-column key, the same projectid and itemid may repeat as long as
            ' vitemid differs.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
        dt = New DataTable("viitems")
        With dt.Columns
            .Add(("projectid"), GetType(String))
            .Add(("itemid"), GetType(String))
            .Add(("vitemid"), GetType(Integer))
            .Add(("barcode"), GetType(String))
        End With
        With dt
            ' All four columns form the key, so a row is rejected only when an identical row
            ' already exists, and none of the four may be null.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class beijiansDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("beijians")
        With dt.Columns
            .Add(("materid"), GetType(String))
            .Add(("length"), GetType(Integer))
            .Add(("width"), GetType(Integer))
            .Add(("ct"), GetType(Integer))
            Dim c4 As DataColumn = .Add(("isfull"), GetType(Boolean))
            c4.AllowDBNull = False
            ' The integer 1 is converted to the Boolean column type, so new rows default to True
            ' and isfull can never be DBNull.
            c4.DefaultValue = 1
            c4 = Nothing
        End With
        With dt
            ' The key is materid, length and width; ct and isfull can change without affecting
            ' uniqueness.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class caizhifengbianDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' This method is Public, but calling it again on the same set tries to add a second
    ''' caizhifengbian table and fails on the duplicate name.
    ''' </summary>
    Public Sub BuildDataTables()
        Dim dt As DataTable = Nothing
        dt = New DataTable("caizhifengbian")
        With dt.Columns
            .Add(("id"), GetType(Integer))
            .Add(("GYtype"), GetType(String))
            .Add(("SeriesConfig"), GetType(String))
            .Add(("Series"), GetType(String))
            .Add(("menban18"), GetType(String))
            .Add(("DoorMaterName"), GetType(String))
            .Add(("DoorGY"), GetType(String))
            .Add(("IsBolimenGY"), GetType(Boolean))
            .Add(("GuiShen16"), GetType(String))
            .Add(("beiban5"), GetType(String))
            .Add(("beiban9"), GetType(String))
            .Add(("beiban12"), GetType(String))
            .Add(("menban20"), GetType(String))
            .Add(("menban22"), GetType(String))
            .Add(("menban25"), GetType(String))
            .Add(("jicai15"), GetType(String))
            .Add(("jicai18"), GetType(String))
            .Add(("jicai36"), GetType(String))
            .Add(("jicai40"), GetType(String))
            .Add(("GuiShenFengBianSN"), GetType(String))
            .Add(("GuiShenFangZhuangTiaoSN"), GetType(String))
            .Add(("DoorFengBianSN"), GetType(String))
            .Add(("BoLiJiaoTiao"), GetType(String))
            .Add(("YinXingLaShou"), GetType(String))
            .Add(("PuTongLaShou"), GetType(String))
            .Add(("GuiTiLaShou"), GetType(String))
            .Add(("MenJiao"), GetType(String))
            .Add(("CengBanTuo"), GetType(String))
            .Add(("KongWeiGai"), GetType(String))
            .Add(("lashouKongWeiGai"), GetType(String))
            .Add(("JiaoXian"), GetType(String))
            .Add(("ChouTi"), GetType(String))
            .Add(("TaiMian"), GetType(String))
            .Add(("diaoma"), GetType(String))
            Dim c1 As DataColumn = .Add(("mbwenlu"), GetType(String))
            c1.AllowDBNull = False
            ' mbwenlu is non-null with a fixed text default, so rows added without a value take
            ' this text instead of DBNull.
            c1.DefaultValue = "横纹"
            c1 = Nothing
        End With
        With dt
            ' The key is looked up by name rather than by position. id has no counter, so callers
            ' must give each row a distinct, non-null id.
            .PrimaryKey = New DataColumn() {.Columns("id")}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
