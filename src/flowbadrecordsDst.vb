' Defines a DataSet with a single "flowbadrecords" table whose column layout matches
' flowaskprices, with marker following onlymarker. The parameterless constructor builds the
' schema, and the serialization constructor lets the base DataSet rebuild it from the stream.
Option Strict Off
Option Explicit On

'''<summary>
'''各种操作不良的记录，如确认订单不通过
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowbadrecordsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tableflowbadrecords As Global.System.Data.DataTable
        tableflowbadrecords = New Global.System.Data.DataTable("flowbadrecords")
        With tableflowbadrecords.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' itemid counts up from 1 in steps of 1 per table instance, giving each added row a
            ' distinct number without caller input.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementStep = 1
                .AutoIncrementSeed = 1
                .AutoIncrement = true
            End With
            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(Date))
            .Add("onlymarker", GetType(Boolean))
            .Add("marker", GetType(String))
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(Date))
        End With
        With tableflowbadrecords
            ' The key spans bcode, runfrm, oldstatus, bstatus and itemid by index; inserting a
            ' column before them would silently shift the key onto other columns.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tableflowbadrecords)
    End Sub
    
End Class
