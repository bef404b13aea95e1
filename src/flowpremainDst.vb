'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowpremainDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets its table from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores the schema from the payload without rebuilding it.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Has the same columns as flowoutqsts, but marker is added last here, so code that reads
    ''' columns by position gets different fields in the two tables.
    ''' </summary>
    Private Sub BuildDataTables()
        'flowpremain
        Dim tbl0 As New DataTable("flowpremain")
        With tbl0.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' New rows get itemid values 1, 2, 3 and so on, and each table instance counts on its
            ' own.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True  'enabled auto increment
                .AutoIncrementSeed = 1  'starts at 1
                .AutoIncrementStep = 1  'increments by 1
            End With
            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("onlymarker", GetType(Boolean))
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(DateTime))
            .Add("marker", GetType(String))
        End With
        With tbl0
            ' Columns(0) to Columns(4) are bcode, runfrm, oldstatus, bstatus and itemid. If a
            ' column is inserted before itemid, the key changes without any warning.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tbl0)

        '--------------------------------
    End Sub
End Class
