''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class custreceivablesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' Deserialization path: the stream supplies both tables, so BuildDataTables is skipped.
    ''' </summary>
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("custreceivables")
        With dt.Columns
            .Add(("receivablesid"), GetType(String))
            .Add(("custid"), GetType(String))
            .Add(("status"), GetType(String))
            .Add(("bankid"), GetType(String))
            .Add(("typeid"), GetType(String))
            .Add(("payee"), GetType(String))
            .Add(("entryman"), GetType(String))
            .Add(("remarks"), GetType(String))
        End With
        With dt
            ' receivablesid alone keys the header table, so each receipt appears once.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = New DataTable("custreceivableitems")
        With dt.Columns
            .Add(("receivablesid"), GetType(String))
            ' The counter is seeded at 1, so the first item added in a new set gets itemid 1, the
            ' next 2.
            Dim c1 As DataColumn = .Add(("itemid"), GetType(Integer))
            c1.AutoIncrement = True
            c1.AutoIncrementSeed = 1
            c1.AutoIncrementStep = 1
            c1 = Nothing
            ' money is a Double, so amounts are stored as binary floating point rather than as
            ' Decimal.
            .Add(("money"), GetType(Double))
            .Add(("categoryid"), GetType(String))
            .Add(("remarks"), GetType(String))
        End With
        With dt
            ' Items are keyed by receivablesid plus itemid. No relation ties them to
            ' custreceivables, so an item's receivablesid is never checked against a header row.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
