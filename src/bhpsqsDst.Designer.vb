'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class bhpsqsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As System.Data.DataTable = Nothing
        Dim c As System.Data.DataColumnCollection = Nothing
        ' bhpsqs
        dt = New System.Data.DataTable("bhpsqs")
        c = dt.Columns
        c.Add("psqno", GetType(System.String))
        c.Add("status", GetType(System.String))
        c.Add("sdate", GetType(System.DateTime))
        c.Add("closedate", GetType(System.DateTime))
        c.Add("btype", GetType(System.Int32))
        c.Add("bdanju", GetType(System.String))
        c.Add("isnotax", GetType(System.Boolean))
        c.Add("isbenbi", GetType(System.Boolean))
        c.Add("remarks", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' bhpsqitems
        dt = New System.Data.DataTable("bhpsqitems")
        c = dt.Columns
        c.Add("psqno", GetType(System.String))
        c.Add("itemid", GetType(System.Int32))
        c.Add("planid", GetType(System.String))
        c.Add("prtcode", GetType(System.String))
        c.Add("ct", GetType(System.Single))
        c.Add("currencyid", GetType(System.String))
        c.Add("orgprice", GetType(System.Double))
        c.Add("netprice", GetType(System.Double))
        c.Add("uprice", GetType(System.Double))
        c.Add("rid", GetType(System.String))
        c.Add("tsum1", GetType(System.Double))
        c.Add("supsid", GetType(System.String))
        c.Add("needdate", GetType(System.DateTime))
        c.Add("advdate", GetType(System.DateTime))
        c.Add("delaydays", GetType(System.Int32))
        c.Add("bdanju", GetType(System.String))
        c.Add("breason", GetType(System.String))
        c.Add("btype", GetType(System.Int32))
        c.Add("namestr", GetType(System.String))
        c.Add("materid", GetType(System.String))
        c.Add("requistdate", GetType(System.DateTime))
        c.Add("remarks", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
    End Sub
End Class
