Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class orderpricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tableorderprices As Global.System.Data.DataTable
        tableorderprices = New Global.System.Data.DataTable("orderprices")
        With tableorderprices.Columns
            .Add("projectid", GetType(String))
            .Add("status", GetType(String))
            .Add("maker", GetType(String))
            .Add("sdate", GetType(Date))
            .Add("remarks", GetType(String))
            With .Add("dissum", GetType(Decimal))
                .AllowDBNull = false
                .DefaultValue = 0
            End With
        End With
        With tableorderprices
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tableorderprices)
        Dim tableorderpriceitems As Global.System.Data.DataTable
        tableorderpriceitems = New Global.System.Data.DataTable("orderpriceitems")
        With tableorderpriceitems.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            .Add("materid", GetType(String))
            .Add("matername", GetType(String))
            .Add("pstyle", GetType(Integer))
            .Add("punit", GetType(Integer))
            .Add("ct", GetType(Decimal))
            .Add("sumct", GetType(Decimal))
            .Add("istemp", GetType(Boolean))
            .Add("tempsum", GetType(Decimal))
            With .Add("dissum", GetType(Decimal))
                .DefaultValue = 0
                .AllowDBNull = false
            End With
            With .Add("addsum", GetType(Decimal))
                .DefaultValue = 0
                .AllowDBNull = false
            End With
            .Add("disdesc", GetType(String))
            .Add("adddesc", GetType(String))
        End With
        With tableorderpriceitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(tableorderpriceitems)
    End Sub
    
End Class
