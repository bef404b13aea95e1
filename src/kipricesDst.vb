' Defines a DataSet with one "kiprices" table that holds, for each materid, seven Decimal price
' columns. The parameterless constructor builds it, and the serialization constructor leaves
' restoration to the base DataSet.
Option Strict Off
Option Explicit On

'''<summary>
'''用材钢价单表
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class kipricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablekiprices As Global.System.Data.DataTable
        tablekiprices = New Global.System.Data.DataTable("kiprices")
        With tablekiprices.Columns
            .Add("materid", GetType(String))
            .Add("yprice", GetType(Decimal))
            .Add("yprice1", GetType(Decimal))
            .Add("jprice", GetType(Decimal))
            .Add("jprice1", GetType(Decimal))
            .Add("zprice", GetType(Decimal))
            .Add("zprice1", GetType(Decimal))
            .Add("sprice", GetType(Decimal))
        End With
        With tablekiprices
            ' materid is the only key column, so a material has one row; Rows.Find with a materid
            ' value returns it, and adding a duplicate throws a ConstraintException.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablekiprices)
    End Sub
    
End Class
