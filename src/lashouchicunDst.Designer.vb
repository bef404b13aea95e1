'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class lashouchicunDst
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
        ' lashouchicun
        dt = New System.Data.DataTable("lashouchicun")
        c = dt.Columns
        c.Add("lsid", GetType(System.Int32))
        c.Add("lsname", GetType(System.String))
        c.Add("width", GetType(System.Double))
        c.Add("heighth", GetType(System.Double))
        c.Add("istrue", GetType(System.Boolean))
        c.Add("remarks", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
    End Sub
End Class
