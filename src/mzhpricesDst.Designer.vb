'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class mzhpricesDst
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
        ' mzhprices
        dt = New System.Data.DataTable("mzhprices")
        c = dt.Columns
        c.Add("mtypeid", GetType(System.String))
        c.Add("keyid", GetType(System.String))
        c.Add("yprice", GetType(System.Decimal))
        c.Add("jprice", GetType(System.Decimal))
        c.Add("zprice", GetType(System.Decimal))
        c.Add("sprice", GetType(System.Decimal))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
    End Sub
End Class
