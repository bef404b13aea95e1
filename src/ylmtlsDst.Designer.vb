'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class ylmtlsDst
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
        Dim dc As System.Data.DataColumn = Nothing
        ' ylmtls
        dt = New System.Data.DataTable("ylmtls")
        c = dt.Columns
        c.Add("barcode", GetType(System.String))
        c.Add("mtlid", GetType(System.String))
        c.Add("mname", GetType(System.String))
        dc = c.Add("length", GetType(System.Int32))
        dc.AllowDBNull = false
        dc.DefaultValue = 2440
        dc = Nothing
        dc = c.Add("width", GetType(System.Int32))
        dc.AllowDBNull = false
        dc.DefaultValue = 1220
        dc = Nothing
        dc = c.Add("sq", GetType(System.Double))
        dc.Expression = "(length*width)/1000/1000"
        dc = Nothing
        c.Add("wenlu", GetType(System.Int16))
        c.Add("slnname", GetType(System.String))
        dc = c.Add("sdate", GetType(System.DateTime))
        dc.AllowDBNull = false
        dc.DefaultValue = Now
        dc = Nothing
        c.Add("locked", GetType(System.Boolean))
        c.Add("lockedsln", GetType(System.String))
        c.Add("heshied", GetType(System.Boolean))
        c.Add("xianshi", GetType(System.Boolean))
        c.Add("losted", GetType(System.Boolean))
        c.Add("outed", GetType(System.Boolean))
        c.Add("outdate", GetType(System.DateTime))
        c.Add("niname", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
    End Sub
End Class
