' Defines a DataSet with a header table "bgodmains" keyed by editplanid and a line table
' "bgoditems" keyed by editplanid plus an auto-numbered itemid. Both tables are created only by
' the parameterless constructor; the serialization constructor restores them through the base
' DataSet. No DataRelation is declared, so keeping item rows tied to an existing header is left to
' callers.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class bgodmainsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Tables come back from the serialized stream here; calling BuildDataTables as well would
        ' try to add "bgodmains" and "bgoditems" a second time and throw.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablebgodmains As Global.System.Data.DataTable
        tablebgodmains = New Global.System.Data.DataTable("bgodmains")
        With tablebgodmains.Columns
            .Add("editplanid", GetType(String))
            .Add("projectid", GetType(String))
            .Add("bodcode", GetType(String))
            .Add("custid", GetType(String))
            .Add("planid", GetType(String))
            .Add("bsdate", GetType(Date))
            .Add("outdate", GetType(Date))
            .Add("checkdate", GetType(Date))
            .Add("status", GetType(String))
            .Add("edate", GetType(Date))
            .Add("desc2", GetType(Boolean))
            .Add("desc3", GetType(Boolean))
            .Add("desc4", GetType(String))
            .Add("desc5", GetType(Double))
            .Add("quantity", GetType(String))
            .Add("desc6", GetType(Double))
            .Add("desc7", GetType(Double))
            .Add("desc8", GetType(Double))
            .Add("desc9", GetType(Double))
            .Add("btype", GetType(Integer))
            .Add("niname", GetType(String))
            .Add("abbname", GetType(String))
            .Add("address", GetType(String))
            .Add("desc10", GetType(Integer))
            .Add("desc11", GetType(Integer))
            ' desc22 is the only column in this table with a default and a non-null rule: a new
            ' row starts at 0.01, and assigning DBNull to it throws a NoNullAllowedException.
            With .Add("desc22", GetType(Double))
                .DefaultValue = 0.01
                .AllowDBNull = false
            End With
            .Add("remarks", GetType(String))
            .Add("desc1", GetType(String))
        End With
        With tablebgodmains
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablebgodmains)
        Dim tablebgoditems As Global.System.Data.DataTable
        tablebgoditems = New Global.System.Data.DataTable("bgoditems")
        With tablebgoditems.Columns
            .Add("editplanid", GetType(String))
            ' itemid numbers new rows 1, 2, 3 across the whole table rather than per editplanid,
            ' so if a first header takes items 1 to 3, the next header's first item gets 4.
            With .Add("itemid", GetType(Integer))
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
                .AutoIncrement = true
            End With
            .Add("bzhname", GetType(String))
            .Add("bprtstd", GetType(String))
            .Add("bcode", GetType(String))
            .Add("bquantity", GetType(String))
            .Add("bmaterid", GetType(String))
            .Add("azhname", GetType(String))
            .Add("aprtstd", GetType(String))
            .Add("aquantity", GetType(String))
            .Add("acode", GetType(String))
            .Add("amaterid", GetType(String))
            ' btype is a String here but an Integer in bgodmains, so comparing the two needs a
            ' conversion.
            .Add("btype", GetType(String))
            .Add("roomid", GetType(String))
        End With
        With tablebgoditems
            ' The key is editplanid plus itemid by position; since itemid auto-increments, the
            ' pair stays unique unless callers set itemid themselves.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tablebgoditems)
    End Sub
    
End Class
