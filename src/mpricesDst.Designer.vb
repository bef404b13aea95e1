Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class mpricesDst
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
        tablemprices = New Global.System.Data.DataTable("mprices")
        With tablemprices.Columns
            .Add("materid", GetType(String))
            .Add("purprice", GetType(Decimal))
            .Add("cprice", GetType(Decimal))
            .Add("unit", GetType(Integer))
            .Add("yprice", GetType(Decimal))
            .Add("jprice", GetType(Decimal))
            .Add("jprice1", GetType(Decimal))
            .Add("zprice", GetType(Decimal))
            .Add("zprice1", GetType(Decimal))
            .Add("sprice", GetType(Decimal))
            .Add("remarks", GetType(String))
        End With
        With tablemprices
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablemprices)
    End Sub
    
End Class
