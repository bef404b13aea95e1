'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class pmausDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets its table from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores the schema from the payload.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' sq is Decimal, which avoids binary rounding of fractional amounts. state and status are
    ''' Integers and may be left DBNull.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("pmaus")
        With tbl.Columns
            .Add("projectid", GetType(String))  '大单编码
            .Add("itemid", GetType(String))  '订单内容ID
            .Add("gx", GetType(Integer))  '自动工序
            .Add("marker", GetType(String))  '操作员
            .Add("sdate", GetType(DateTime))  '时间
            .Add("sq", GetType(Decimal))  '耗时
            .Add("edate", GetType(DateTime))  '操作选择时间
            .Add("mausort", GetType(Integer))  '操作类型
            .Add("status", GetType(Integer))  '工序状态
            .Add("state", GetType(Integer))  '自动加工单0未生成1已生成'2已完成'3已领取'4已领取完
        End With
        With tbl
            ' projectid, itemid and gx form the key, so one gx value may appear once per projectid
            ' and itemid pair. None of the three is generated.
            .PrimaryKey = New DataColumn() { _
                        .Columns(0), _
                        .Columns(1), _
                        .Columns(2) _
                        }
        End With
        Me.Tables.Add(tbl)
    End Sub
    
End Class
