' Builds an in-memory DataSet with two keyed tables: a header table "askprices" and a detail table
' "askpriceitems", both carrying askid. The parameterless constructor calls BuildDataTables to
' create the schema. The serialization constructor lets the base DataSet restore the tables from
' the stream instead. No DataRelation links the two tables, so matching detail rows to a header is
' up to callers.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class askpricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The base constructor restores the tables from the serialized data, so BuildDataTables is
        ' not called here; adding same-named tables again would throw a DuplicateNameException.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim table询价主表 As Global.System.Data.DataTable
        table询价主表 = New Global.System.Data.DataTable("askprices")
        With table询价主表.Columns
            .Add("askid", GetType(String))
            .Add("pid", GetType(String))
            .Add("status", GetType(String))
            .Add("sdate", GetType(Date))
            .Add("maker", GetType(String))
            .Add("remarks", GetType(String))
        End With
        With table询价主表
            ' Columns(0) is askid; the key is picked by position, so reordering the Add calls
            ' above changes which column is the key.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(table询价主表)
        Dim table询价明细 As Global.System.Data.DataTable
        table询价明细 = New Global.System.Data.DataTable("askpriceitems")
        With table询价明细.Columns
            .Add("askid", GetType(String))
            .Add("materid", GetType(String))
            .Add("purprice", GetType(Decimal))
            .Add("yprice", GetType(Decimal))
            .Add("nprice", GetType(Decimal))
            .Add("nprice1", GetType(Decimal))
            .Add("pricecol", GetType(String))
            .Add("degreen", GetType(Integer))
            .Add("remarks", GetType(String))
            .Add("stype", GetType(Integer))
            .Add("punit", GetType(Integer))
        End With
        With table询价明细
            ' Composite key on askid and materid: ("A1","M1") and ("A1","M2") can coexist, but
            ' adding a second ("A1","M1") throws a ConstraintException.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(table询价明细)
    End Sub
    
End Class
