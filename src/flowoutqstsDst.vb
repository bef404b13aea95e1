'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowoutqstsDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets its table from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization takes the schema, including the auto-increment settings, from the payload.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Builds one table whose rows are told apart by a five-column key.
    ''' </summary>
    Private Sub BuildDataTables()
        'flowoutqsts
        Dim tbl0 As New DataTable("flowoutqsts")
        With tbl0.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' New rows get itemid values 1, 2, 3 and so on, each table keeping its own counter.
            ' Setting step and seed before enabling AutoIncrement gives the same result as the
            ' reverse order.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementStep = 1
                .AutoIncrementSeed = 1
                .AutoIncrement = True
            End With
            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("onlymarker", GetType(Boolean))
            .Add("marker", GetType(String))
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(DateTime))
        End With
        With tbl0
            ' The key takes the first five columns by index, from bcode through itemid. Because
            ' itemid is generated, two new rows with the same four text values still differ, for
            ' example itemid 1 and itemid 2.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tbl0)

        '--------------------------------
    End Sub

End Class
