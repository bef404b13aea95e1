' Defines a DataSet with a single "flowodmains" table sharing the flowbgodmains layout: bcode,
' runfrm, status pair, auto-numbered itemid, then text and read-tracking fields. The parameterless
' constructor creates it; the serialization constructor lets the base DataSet rebuild it.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowodmainsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tableflowodmains As Global.System.Data.DataTable
        tableflowodmains = New Global.System.Data.DataTable("flowodmains")
        With tableflowodmains.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' New rows take itemid 1, 2, 3 in order of addition within this table instance.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = true
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("frmtype", GetType(String))
            .Add("description", GetType(String))
            .Add("readmsg", GetType(String))
            .Add("preuser", GetType(String))
            .Add("sdate", GetType(Date))
            .Add("onlymarker", GetType(Boolean))
            .Add("readstatus", GetType(Integer))
            .Add("reader", GetType(String))
            .Add("readdate", GetType(Date))
            ' marker is appended after readdate here, so its index is 14, not 11 as in
            ' flowaskprices.
            .Add("marker", GetType(String))
        End With
        With tableflowodmains
            ' Key columns are taken by index 0 to 4; reordering the Add calls above would change
            ' the key without any error.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tableflowodmains)
    End Sub
    
End Class
