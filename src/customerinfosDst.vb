''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class customerinfosDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' Deserialization path: both tables are restored from the stream, so neither is rebuilt here.
    ''' </summary>
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("customerinfos")
        With dt.Columns
            .Add(("custid"), GetType(String))
            .Add(("custcode"), GetType(String))
            .Add(("status"), GetType(String))
            .Add(("custname"), GetType(String))
            .Add(("custtel"), GetType(String))
            .Add(("custtel2"), GetType(String))
            .Add(("custaddress"), GetType(String))
            .Add(("custoccupation"), GetType(String))
            .Add(("custeducation"), GetType(String))
            .Add(("housetype"), GetType(String))
            .Add(("area"), GetType(Decimal))
            .Add(("checkintime"), GetType(Date))
            .Add(("modelhouses"), GetType(String))
            .Add(("custtype"), GetType(String))
            .Add(("informationsources"), GetType(String))
            .Add(("kefuname"), GetType(String))
            .Add(("stylist"), GetType(String))
            .Add(("houseid"), GetType(String))
            .Add(("callbackid"), GetType(String))
            .Add(("btype"), GetType(String))
            .Add(("dianming"), GetType(String))
            .Add(("contractnum"), GetType(String))
            .Add(("contractjine"), GetType(Decimal))
            .Add(("contractqddates"), GetType(Date))
            .Add(("contractstartdates"), GetType(Date))
            .Add(("contractenddates"), GetType(Date))
            .Add(("cwremarks"), GetType(String))
            .Add(("fillname"), GetType(String))
            .Add(("filldates"), GetType(Date))
            .Add(("remarks"), GetType(String))
            .Add(("bbid"), GetType(String))
        End With
        With dt
            ' custid is the customer key. customerinfoitems below repeats custid, but no relation
            ' is declared, so items are never checked against an existing customer.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        ' dt is reused for the second table. The first table already belongs to the set, so
        ' reassigning the variable leaves it in place.
        dt = New DataTable("customerinfoitems")
        With dt.Columns
            .Add(("custid"), GetType(String))
            ' The column is declared as String, but turning on AutoIncrement coerces a non-integer
            ' column to Int32. itemid therefore ends up numeric and counts 1, 2, 3.
            Dim c1 As DataColumn = .Add(("itemid"), GetType(String))
            c1.AutoIncrement = True
            c1.AutoIncrementSeed = 1
            c1.AutoIncrementStep = 1
            c1 = Nothing
            .Add(("btype"), GetType(String))
            .Add(("gposition"), GetType(String))
            .Add(("gmaterid"), GetType(String))
            .Add(("gmaterid1"), GetType(String))
            .Add(("mmaterid"), GetType(String))
            .Add(("jine"), GetType(Decimal))
            .Add(("remarks"), GetType(String))
            ' New items default to a count of 1 when ct is not set, but ct is not marked non-null,
            ' so an explicit DBNull is still accepted.
            .Add(("ct"), GetType(Integer)).DefaultValue = 1
        End With
        With dt
            ' The key is custid plus itemid. Because itemid counts across the whole table, each
            ' new item is unique even across different customers.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
