'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class outqstsDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets both tables from BuildDataTables.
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
    ''' Builds a header keyed by qid and an item table keyed by qid plus itemid, linked by equal qid
    ''' values with no declared relation.
    ''' </summary>
    Private Sub BuildDataTables()
        '主表outqsts
        Dim tbl0 As New DataTable("outqsts")
        With tbl0.Columns
            .Add("qid", GetType(String))
            .Add("status", GetType(String))
            .Add("btype", GetType(Integer))
            .Add("maker", GetType(String))
            '相关生产计划编号
            .Add("planid", GetType(String))
            .Add("farecase", GetType(Integer))
            .Add("transcase", GetType(String))
            .Add("transcase1", GetType(Integer))
            .Add("remarks", GetType(String))
            .Add("sendaddress", GetType(String))
            .Add("remarks1", GetType(String))
            .Add("remarks2", GetType(String))
            .Add("remarks3", GetType(String))
            .Add("qstdate", GetType(DateTime))


        End With
        With tbl0
            ' A second row with an existing qid raises ConstraintException on add.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tbl0)

        '子表outqstitems
        Dim tbl As New DataTable("outqstitems")
        ' Each item refers to another record through inno and initemid, which are plain columns
        ' with no constraint checking them.
        With tbl.Columns
            .Add("qid", GetType(String))
            ' itemid runs 1, 2, 3 across all items in the table, not per qid.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("inno", GetType(String)) '相关入库编号
            .Add("initemid", GetType(Integer)) '入库中间主键ID
            .Add("remarks", GetType(String))  '相关信息描述
        End With
        With tbl
            ' Because itemid is generated, callers set only qid before adding an item.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl)
    End Sub
    
 
End Class
