' Defines a DataSet with a single "flowaskprices" table. Each row holds a bcode, runfrm, oldstatus
' and bstatus, plus text and read-tracking fields. The parameterless constructor builds the
' schema; the serialization constructor leaves restoring it to the base DataSet.
Option Strict Off
Option Explicit On

'''<summary>
'''询价流程
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowaskpricesDst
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
        tableflowaskprices = New Global.System.Data.DataTable("flowaskprices")
        With tableflowaskprices.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' New rows get itemid 1, 2, 3 in insertion order, so the same bcode, runfrm and status
            ' pair can be recorded more than once.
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
            ' The key is the first five columns by position; because itemid is one of them, two
            ' rows that agree on bcode, runfrm, oldstatus and bstatus still differ in key.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tableflowaskprices)
    End Sub
    
End Class
