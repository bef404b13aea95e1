''' <summary>
'''askgysDst
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class askgysDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' Used on deserialization: the tables come back from the stream, so the schema is not rebuilt
    ''' here.
    ''' </summary>
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("askgys")
        With dt.Columns
            .Add(("askid"), GetType(String))
            .Add(("pid"), GetType(String))
            .Add(("status"), GetType(String))
            .Add(("sdate"), GetType(Date))
            .Add(("maker"), GetType(String))
            .Add(("remarks"), GetType(String))
        End With
        With dt
            ' askid alone identifies a header row, so each askid may appear only once.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = New DataTable("askgyitems")
        With dt.Columns
            .Add(("askid"), GetType(String))
            ' No seed is set, so the counter starts at the default 0 and steps by 1: the first
            ' item gets 0 and the second gets 1.
            Dim c1 As DataColumn = .Add(("itemid"), GetType(Integer))
            c1.AutoIncrement = True
            c1.AllowDBNull = False
            c1 = Nothing
            .Add(("typeid"), GetType(String))
            .Add(("tempprice"), GetType(Decimal))
            .Add(("uprice"), GetType(Decimal))
            .Add(("newdesc"), GetType(String))
            .Add(("degreen"), GetType(Integer))
            .Add(("colname"), GetType(String))
            .Add(("notneed"), GetType(Boolean))
            .Add(("pricecol"), GetType(String))
        End With
        With dt
            ' Items are keyed by askid plus itemid, so one askid can carry many items. No relation
            ' to askgys is declared, so an item's askid is never checked against a header.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
