' Defines a DataSet with one "menprices" table keyed by typeid, holding an isjizhun flag and nine
' Decimal price columns. The parameterless constructor builds it; the serialization constructor
' leaves restoration to the base DataSet.
Option Strict Off
Option Explicit On

'''<summary>
'''门价单表
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class menpricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablemenprices As Global.System.Data.DataTable
        tablemenprices = New Global.System.Data.DataTable("menprices")
        With tablemenprices.Columns
            .Add("typeid", GetType(String))
            .Add("isjizhun", GetType(Boolean))
            ' Decimal columns have no default, so an unset price holds DBNull, and converting that
            ' to Decimal throws an InvalidCastException.
            .Add("myprice", GetType(Decimal))
            .Add("smtprice", GetType(Decimal))
            .Add("smtprice1", GetType(Decimal))
            .Add("dmtprice", GetType(Decimal))
            .Add("dmtprice1", GetType(Decimal))
            .Add("tsprices", GetType(Decimal))
            .Add("ctprice", GetType(Decimal))
            .Add("ctprice1", GetType(Decimal))
        End With
        With tablemenprices
            ' typeid alone is the key, allowing one price row per typeid and lookups by
            ' Rows.Find(typeid).
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablemenprices)
    End Sub
    
End Class
