' Defines a DataSet with one "materprices" table holding a uprice and a lotlimit for each materid
' and pricetype pair. The parameterless constructor builds it; the serialization constructor
' restores it through the base class.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class materpricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablemprices As Global.System.Data.DataTable
        tablemprices = New Global.System.Data.DataTable("materprices")
        With tablemprices.Columns
            .Add("materid", GetType(String))
            .Add("pricetype", GetType(String))
            .Add("uprice", GetType(Decimal))
            .Add("lotlimit", GetType(Integer))
        End With
        With tablemprices
            ' One material may carry one row per pricetype, such as ("M1","A") and ("M1","B");
            ' Rows.Find needs both values, given as an Object array in key order.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tablemprices)
    End Sub
    
End Class
