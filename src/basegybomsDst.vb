''' <summary>
'''basegybomsDst
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class basegybomsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("basegyboms")
        With dt.Columns
            .Add(("gyid"), GetType(String))
            .Add(("version"), GetType(String))
            ' The counter is seeded at 1, so within one set the first new row gets itemid 1
            ' whatever its gyid and version.
            Dim c1 As DataColumn = .Add(("itemid"), GetType(Integer))
            c1.AutoIncrement = True
            c1.AutoIncrementSeed = 1
            c1.AutoIncrementStep = 1
            c1 = Nothing
            .Add(("materid"), GetType(String))
            .Add(("lrate"), GetType(Decimal))
            .Add(("countstyle"), GetType(String))
            .Add(("remarks"), GetType(String))
            .Add(("byorder"), GetType(Boolean))
            .Add(("allowdel"), GetType(Boolean))
            Dim c3 As DataColumn = .Add(("isinstand"), GetType(Boolean))
            c3.AllowDBNull = False
            ' The integer 1 converts to True for this Boolean column, so isinstand defaults to
            ' True and cannot be null.
            c3.DefaultValue = 1
            c3 = Nothing
        End With
        With dt
            ' The key is gyid, version and itemid by position, so the first three Add calls must
            ' stay in this order.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
