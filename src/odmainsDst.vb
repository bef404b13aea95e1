'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class odmainsDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets all four tables from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores all four tables, keys and defaults from the payload.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Builds a header table and three child tables. They share odcode by value only, with no
    ''' DataRelation, so deleting a header row leaves its child rows in place.
    ''' </summary>
    Private Sub BuildDataTables()
        'odmains
        Dim tbl0 As New DataTable("odmains")
        With tbl0.Columns
            .Add("odcode", GetType(String))
            .Add("projectid", GetType(String))
            .Add("custid", GetType(String))
            .Add("niname", GetType(String))
            .Add("status", GetType(String))
            .Add("bodcode", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("bsdate", GetType(DateTime))
            .Add("outdate", GetType(DateTime))
            .Add("edate", GetType(DateTime))
            .Add("quantity", GetType(Single))
            .Add("totalsum", GetType(Double))
            .Add("actualsum", GetType(Double))
            .Add("rid", GetType(String))
            .Add("trans1", GetType(String))
            .Add("otherfare", GetType(Double))
            .Add("btype", GetType(Integer))
            .Add("banks", GetType(String))
            .Add("checkdate", GetType(DateTime))
            .Add("remarks", GetType(String))
            .Add("tdisrate", GetType(String))
            .Add("desc1", GetType(Boolean))
            .Add("desc2", GetType(Boolean))  '是否允许领料
            .Add("desc4", GetType(String))
            .Add("desc5", GetType(String))
            .Add("desc6", GetType(String))
            .Add("desc7", GetType(String))
            .Add("desc8", GetType(String))
            .Add("desc9", GetType(String))
            .Add("desc10", GetType(String))
            .Add("planid", GetType(String))
            .Add("desc11", GetType(String))  '质量问题来源
            .Add("desc12", GetType(String))  '工作要求
            .Add("desc13", GetType(String))  '发货方式
            .Add("desc14", GetType(Integer))  '交货期
            .Add("desc15", GetType(String))  '所需工时
            .Add("desc16", GetType(String))  '送货地址
            .Add("desc17", GetType(String))
            .Add("desc18", GetType(String))
            .Add("desc19", GetType(String))
            .Add("desc20", GetType(String))
            .Add("desc21", GetType(String))  '甲方拍摄单号
            ' A new row gets 0.01 in desc22, and DBNull is rejected.
            With .Add("desc22", GetType(Double))
                .DefaultValue = 0.01
                .AllowDBNull = False
            End With
            .Add("desc3", GetType(String))  '开启九项全优，存入否/是
            .Add("isflag", GetType(Integer))  '是否已设计审核 表示可以下发生成工序 1表示已经生成
            .Add("kqxs", GetType(String)) '开启现实 否
        End With
        With tbl0
            ' odcode alone keys the header, giving one row per odcode.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tbl0)

        '子表Order items
        tbl0 = New DataTable("oditems")
        ' Column positions matter here because PrimaryKey below uses Columns(0) and Columns(1).
        With tbl0.Columns
            .Add("odcode", GetType(String))
            ' itemid runs 1, 2, 3 across the whole table, not per odcode. For example, with order
            ' A taking items 1 and 2, the first item of order B gets 3.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True  'enabled auto increment
                .AutoIncrementSeed = 1  'starts at 1
                .AutoIncrementStep = 1  'increments by 1
            End With
            .Add("netprice", GetType(Double))
            .Add("prttype", GetType(Integer))
            .Add("quantity", GetType(Single))
            .Add("prtcode", GetType(String))
            .Add("remarks", GetType(String))
            .Add("quotedprice", GetType(Double))
            .Add("rid", GetType(String))
            .Add("pricetype", GetType(Integer))   '0:单价 1:面积 2：重量
            .Add("askprice", GetType(Double))
            .Add("askreason", GetType(String))
            .Add("ckid", GetType(String))        '仓库
            .Add("tipei", GetType(Single))       '发货数量
            .Add("outcount", GetType(Single))  '制定发货数量后不可再改变此数量
            .Add("otherfare", GetType(Double))    '其他费用
            .Add("bkct", GetType(String))        '变库存数 100% 1%
            .Add("desc13", GetType(String))
            .Add("desc14", GetType(String))
            .Add("desc15", GetType(String))
            .Add("pjbh", GetType(String))        '配件编号
            .Add("bhtype", GetType(String))      '变化类型 0变大  1变小
            .Add("desc1", GetType(String))
            .Add("desc2", GetType(String))
            .Add("desc3", GetType(String))
            .Add("desc4", GetType(String))
            .Add("desc5", GetType(String))

            .Add("techcode", GetType(String))
            .Add("prtname", GetType(String))
            .Add("pwidth", GetType(Integer))    '宽 cm
            .Add("plength", GetType(Integer))   '长 cm
            .Add("pheight", GetType(Integer))   '高 cm
            .Add("prtid1", GetType(String))
            .Add("desc6", GetType(String))

        End With
        With tbl0
            ' The key is odcode plus the generated itemid, so new rows never collide with each
            ' other.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl0)

        '子表Order items
        tbl0 = New DataTable("pjitems")
        ' Same layout as oditems: itemid is generated, and the key is odcode plus itemid.
        With tbl0.Columns
            .Add("odcode", GetType(String))
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True  'enabled auto increment
                .AutoIncrementSeed = 1  'starts at 1
                .AutoIncrementStep = 1  'increments by 1
            End With
            .Add("enkey", GetType(String))
            .Add("materid", GetType(String))
            .Add("matername", GetType(String))
            .Add("chicun", GetType(String))
            .Add("guige", GetType(String))
            .Add("ct", GetType(Single))
        End With
        With tbl0
            ' The odcode and itemid pair is unique, and itemid keeps its own counter, separate
            ' from oditems.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl0)

        '子表Order items
        tbl0 = New DataTable("oditemmens")
        ' pitemid has to be set by the caller and holds an itemid value. itemid is the third
        ' column here, not the second.
        With tbl0.Columns
            .Add("odcode", GetType(String))
            .Add("pitemid", GetType(Integer))
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True  'enabled auto increment
                .AutoIncrementSeed = 1  'starts at 1
                .AutoIncrementStep = 1  'increments by 1
            End With
            .Add("width", GetType(Integer))    '宽 mm
            .Add("height", GetType(Integer))   '长 mm
            .Add("ftm", GetType(String))  '厚度
            .Add("pmtl", GetType(String))     '裱麦克	不裱 单裱 双裱
            .Add("lashou", GetType(String))
            .Add("fengchicun", GetType(String))   '封尺寸	确认 不确认
        End With
        With tbl0
            ' The key takes three columns, odcode, pitemid and itemid, by position. Any column
            ' inserted ahead of itemid moves the key.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(tbl0)
    End Sub
End Class
