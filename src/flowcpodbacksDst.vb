' Defines a DataSet with a single "flowcpodbacks" table laid out exactly like flowbgodmains, with
' marker as its final column. The parameterless constructor builds the schema, and the
' serialization constructor relies on the base DataSet to restore it.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowcpodbacksDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tableflowcpodbacks As Global.System.Data.DataTable
        tableflowcpodbacks = New Global.System.Data.DataTable("flowcpodbacks")
        With tableflowcpodbacks.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' itemid is filled automatically as 1, 2, 3 for rows added to this table, so callers
            ' need not supply it.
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
            ' marker sits last, after readdate, matching flowbgodmains and flowodmains but not
            ' flowaskprices or flowbadrecords.
            .Add("marker", GetType(String))
        End With
        With tableflowcpodbacks
            ' The five-column key makes uniqueness depend on the whole combination; with itemid
            ' auto-numbered, duplicates arise only if itemid is assigned by hand.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tableflowcpodbacks)
    End Sub
    
End Class
