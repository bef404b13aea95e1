' Defines a DataSet with a single "floworderprices" table whose columns mirror flowaskprices,
' including marker after onlymarker. The parameterless constructor builds it, and the
' serialization constructor defers restoration to the base DataSet.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class floworderpricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tableflowaskprices As Global.System.Data.DataTable
        ' The local variable name differs from the table name; only the string "floworderprices"
        ' is what callers use to reach the table through Tables.
        tableflowaskprices = New Global.System.Data.DataTable("floworderprices")
        With tableflowaskprices.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' itemid auto-numbers from 1 by 1, giving each new row a distinct value.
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
        With tableflowaskprices
            ' The key is bcode, runfrm, oldstatus, bstatus and itemid by position, and all five
            ' reject DBNull once keyed.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tableflowaskprices)
    End Sub
    
End Class
