'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class bjbfckiosDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets both tables from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' On deserialization the tables and keys come from the payload, so the schema is not rebuilt.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Builds a header table and an item table with no DataRelation between them, so rows are
    ''' linked only by equal iono values and nothing cascades or checks for a parent.
    ''' </summary>
    Private Sub BuildDataTables()
        'bjbfckios
        Dim tbl0 As New DataTable("bjbfckios")
        With tbl0.Columns
            .Add("iono", GetType(String))
            .Add("panid", GetType(String))  '盘库编号
            .Add("ckid", GetType(String))
            .Add("status", GetType(String))  '入库状态
            .Add("lreason", GetType(String))  '理由
            .Add("checkdate", GetType(DateTime))  '盘库开始日期
            .Add("btype", GetType(Int32))
            .Add("zmdate", GetType(DateTime))  '补账操作日期
            .Add("remarks", GetType(String))
        End With
        With tbl0
            ' iono alone keys the header, and a repeated value raises ConstraintException on add.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tbl0)

        '子表Order items
        tbl0 = New DataTable("bjbfioitems")
        ' tbl0 can be reused because the header table is already held by Tables.
        With tbl0.Columns
            .Add("iono", GetType(String))
            .Add("itemid", GetType(Integer))
            .Add("standid", GetType(String))
            .Add("ct", GetType(Single))
            .Add("tsum", GetType(Double))
            .Add("curcun", GetType(Single))
            .Add("actcun", GetType(Single))
            .Add("remarks", GetType(String))
        End With
        With tbl0
            ' The same itemid may appear under different iono values, but each pair must be
            ' unique. itemid is not auto-incremented, so callers set it.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl0)
    End Sub

End Class
