''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowaskgysDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization path: flowaskgys is restored from the stream rather than rebuilt.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("flowaskgys")
        With dt.Columns
            .Add(("bcode"), GetType(String))
            .Add(("runfrm"), GetType(String))
            .Add(("oldstatus"), GetType(String))
            .Add(("bstatus"), GetType(String))
            ' No seed or step is set, so itemid uses the defaults: the first row gets 0, the next
            ' 1.
            Dim c1 As DataColumn = .Add(("itemid"), GetType(Integer))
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
            ' The key has five columns: bcode, runfrm, oldstatus, bstatus and itemid. All five
            ' become non-null, so every row needs an oldstatus as well as a bstatus.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
