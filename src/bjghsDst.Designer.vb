'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class bjghsDst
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
        ' bjghs
        dt = New System.Data.DataTable("bjghs")
        c = dt.Columns
        c.Add("ghno", GetType(System.String))
        c.Add("ghdays", GetType(System.DateTime))
        c.Add("markdate", GetType(System.String))
        c.Add("outdate", GetType(System.DateTime))
        c.Add("status", GetType(System.String))
        c.Add("autoclose", GetType(System.Boolean))
        c.Add("modifier", GetType(System.String))
        c.Add("closedate", GetType(System.DateTime))
        c.Add("minrate", GetType(System.Single))
        c.Add("sdate1", GetType(System.DateTime))
        c.Add("sdate2", GetType(System.DateTime))
        c.Add("sdate3", GetType(System.DateTime))
        c.Add("edate1", GetType(System.DateTime))
        c.Add("edate2", GetType(System.DateTime))
        c.Add("edate3", GetType(System.DateTime))
        c.Add("addrate", GetType(System.Single))
        c.Add("remarks", GetType(System.String))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(0) {.Columns(0)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
        ' bjghsitems
        dt = New System.Data.DataTable("bjghsitems")
        c = dt.Columns
        c.Add("ghno", GetType(System.String))
        c.Add("itemid", GetType(System.Int32))
        c.Add("standid", GetType(System.String))
        c.Add("xiancun", GetType(System.Single))
        c.Add("xianxu", GetType(System.Single))
        c.Add("zaitu", GetType(System.Single))
        c.Add("keyong", GetType(System.Single))
        c.Add("maxstock", GetType(System.Single))
        c.Add("minstock", GetType(System.Single))
        c.Add("safestock", GetType(System.Single))
        c.Add("tipei", GetType(System.Single))
        c.Add("redundancy", GetType(System.Single))
        c.Add("yuce1", GetType(System.Single))
        c.Add("yuce2", GetType(System.Single))
        c.Add("yuce3", GetType(System.Single))
        c.Add("guihua", GetType(System.Single))
        c.Add("delaydays", GetType(System.Int32))
        c.Add("remarks", GetType(System.String))
        c.Add("advice", GetType(System.Single))
        c = Nothing
        With dt
            .PrimaryKey = New Data.DataColumn(1) {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
        dt = Nothing
    End Sub
End Class
