Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class intekitchenDst
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t_intekitchen As Global.System.Data.DataTable
        Dim c As Global.System.Data.DataColumnCollection

        '
        't_intekitchen
        '
        t_intekitchen = New Global.System.Data.DataTable("intekitchen")
        c = t_intekitchen.Columns
        c.Add("inteid", GetType(String))
        c.Add("pono", GetType(String))
        c.Add("status", GetType(String))
        c.Add("censordate", GetType(Date))
        c = Nothing
        With t_intekitchen
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("inteid")}
        End With
        Me.Tables.Add(t_intekitchen)
        '
        't_intekitchenitem
        '
        Dim t_intekitchenitem As Global.System.Data.DataTable = New Global.System.Data.DataTable("intekitchenitem")
        c = t_intekitchenitem.Columns
        c.Add("inteid", GetType(String))
        c.Add("itemid", GetType(Integer))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("qualified", GetType(Single))
        c.Add("unqualified", GetType(Single))
        c.Add("dealwith", GetType(String))
        c = Nothing
        With t_intekitchenitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("inteid"), .Columns("itemid")}
        End With
        Me.Tables.Add(t_intekitchenitem)
    End Sub

End Class
