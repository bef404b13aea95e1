''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowcustomerinfosDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization path: the stream supplies flowcustomerinfos, so the schema is not built
        ' a second time.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("flowcustomerinfos")
        With dt.Columns
            .Add(("bcode"), GetType(String))
            .Add(("runfrm"), GetType(String))
            .Add(("oldstatus"), GetType(String))
            .Add(("bstatus"), GetType(String))
            Dim c1 As DataColumn = .Add(("itemid"), GetType(Integer))
            ' Step and seed are set before AutoIncrement is switched on. On a fresh column the
            ' order does not matter, and the counter starts at 1, whereas flowaskgys starts at 0.
            c1.AutoIncrementStep = 1
            c1.AutoIncrementSeed = 1
            c1.AutoIncrement = True
            c1 = Nothing
            .Add(("frmtype"), GetType(String))
            .Add(("description"), GetType(String))
            .Add(("readmsg"), GetType(String))
            .Add(("preuser"), GetType(String))
            .Add(("sdate"), GetType(Date))
            .Add(("onlymarker"), GetType(Boolean))
            .Add(("marker"), GetType(String))
            .Add(("readstatus"), GetType(Integer))
            .Add(("reader"), GetType(String))
            .Add(("readdate"), GetType(Date))
        End With
        With dt
            ' The key covers the first five columns by position, bcode through itemid. Because
            ' itemid alone already differs per row, any two counter-generated rows are distinct.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
