''' <summary>
'''gybomsDst
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class gybomsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization path: gyboms is restored from the stream, so BuildDataTables is not
        ' called.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("gyboms")
        With dt.Columns
            .Add(("typeid"), GetType(String))
            .Add(("version"), GetType(String))
            Dim c1 As DataColumn = .Add(("itemid"), GetType(Integer))
            c1.AllowDBNull = False
            ' No seed is set, so the counter starts at 0: the first new row gets itemid 0, the
            ' next 1. The column is also non-null.
            c1.AutoIncrement = True
            c1 = Nothing
            ' pitemid is a plain Integer. No constraint links it to itemid, so the set never
            ' checks that it points to an existing row.
            .Add(("pitemid"), GetType(Integer))
            .Add(("wkid"), GetType(String))
            .Add(("materid"), GetType(String))
            .Add(("lrate"), GetType(Decimal))
            .Add(("countstyle"), GetType(String))
            .Add(("allowdel"), GetType(Boolean))
            .Add(("remarks"), GetType(String))
            .Add(("byorder"), GetType(Boolean))
            .Add(("dics"), GetType(String))
            .Add(("orggyid"), GetType(String))
            .Add(("orgversion"), GetType(String))
            .Add(("orgitemid"), GetType(Integer))
            ' isinstand has no default here and accepts DBNull.
            .Add(("isinstand"), GetType(Boolean))
            .Add(("basebomid"), GetType(Integer))
        End With
        With dt
            ' The key is typeid, version and itemid by position, so the first three Add calls must
            ' keep their order.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
