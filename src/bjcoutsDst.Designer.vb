'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class bjcoutsDst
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
        ' bjcouts
        dt = New System.Data.DataTable("bjcouts")
        c = dt.Columns
        c.Add("outno", GetType(System.String))
        c.Add("status", GetType(System.String))
        c.Add("outdate", GetType(System.DateTime))
        c.Add("workshop", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' bjcoutitems
        dt = New System.Data.DataTable("bjcoutitems")
        c = dt.Columns
        c.Add("outno", GetType(System.String))
        c.Add("itemid", GetType(System.Int32))
        c.Add("standid", GetType(System.String))
        c.Add("planid", GetType(System.String))
        c.Add("xiancun", GetType(System.Single))
        c.Add("keyong", GetType(System.Single))
        c.Add("ckid", GetType(System.String))
        c.Add("oditem", GetType(System.Int32))
        c.Add("ct", GetType(System.Single))
        c.Add("remarks", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
    End Sub
End Class
