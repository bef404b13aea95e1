' Defines a DataSet with a single "flowbgodmains" table of bcode, runfrm, status pair,
' auto-numbered itemid and read-tracking fields. The parameterless constructor builds it, and the
' serialization constructor hands restoration to the base DataSet.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowbgodmainsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tableflowbgodmains As Global.System.Data.DataTable
        tableflowbgodmains = New Global.System.Data.DataTable("flowbgodmains")
        With tableflowbgodmains.Columns
            .Add("bcode", GetType(String))
            .Add("runfrm", GetType(String))
            .Add("oldstatus", GetType(String))
            .Add("bstatus", GetType(String))
            ' AutoIncrement is switched on before the seed and step are set; new rows still
            ' receive 1, 2, 3 in order.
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
            ' marker is the last column here, unlike flowaskprices where it follows onlymarker, so
            ' code reading columns by index must not assume one layout.
            .Add("marker", GetType(String))
        End With
        With tableflowbgodmains
            ' All five key columns become non-nullable once set as the key, so a row missing
            ' bcode, runfrm, oldstatus or bstatus throws on add.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        Me.Tables.Add(tableflowbgodmains)
    End Sub
    
End Class
