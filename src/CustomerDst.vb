'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class CustomerDst
    Inherits DataSet
    
    ''' <summary>
    ''' Builds the schema on a fresh instance, so the Customer table, its key and the row handler
    ''' exist before any caller reads Tables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' When the object is deserialized, the base DataSet restores the tables and key from the
    ''' payload, so BuildDataTables is not run again here.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
        ' Event handlers are not carried in the payload, so the Guid handler is attached again;
        ' this line depends on the payload holding a table named Customer.
        AddHandler Me.Tables("Customer").TableNewRow, AddressOf NewCustomerRow
    End Sub
    
    ''' <summary>
    ''' Column order is part of the contract: PrimaryKey below takes Columns(0), so khbh has to stay
    ''' the first column added.
    ''' </summary>
    Private Sub BuildDataTables()
        '主表Customer
        Dim tbl0 As New DataTable("Customer")
        With tbl0.Columns
            .Add("khbh", GetType(System.String))
            .Add("ck", GetType(System.Boolean))
            .Add("rk", GetType(System.Boolean))
            .Add("mingcheng", GetType(System.String))
            .Add("pinyinma", GetType(System.String))
            .Add("dizhi", GetType(System.String))
            .Add("dianhua", GetType(System.String))
            .Add("chuanzhen", GetType(System.String))
            .Add("lianxiren", GetType(System.String))
            .Add("kaihuhang", GetType(System.String))
            .Add("zhanghao", GetType(System.String))
            .Add("fenlei", GetType(System.String))
            .Add("beizhu", GetType(System.String))
            .Add("faren", GetType(System.String))
            .Add("shuihao", GetType(System.String))
            .Add("shuipiao", GetType(System.String))
            .Add("yewuyuan", GetType(System.String))
            .Add("sheng", GetType(System.String))
            .Add("shi", GetType(System.String))
            .Add("dizhixuhao", GetType(System.String))
            .Add("bj", GetType(System.Boolean))
            .Add("zhucehao", GetType(System.String))
            .Add("ckid", GetType(System.String))
            .Add("warelocaid", GetType(System.String))
            .Add("quyu", GetType(System.String))
            .Add("pinpai", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("shejishi", GetType(System.String))
            .Add("wlname", GetType(System.String))

        End With
        With tbl0
            ' khbh alone is the key. Every customer row needs a distinct khbh, and a repeated one
            ' raises a ConstraintException. NewRow gives each new row its own Guid as khbh.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        ' TableNewRow fires on every NewRow call, so each row starts with a Guid string in khbh
        ' (36 characters in the default format) before the caller fills any other column.
        AddHandler tbl0.TableNewRow, AddressOf NewCustomerRow
        Me.Tables.Add(tbl0)
        '--------------------------------
    End Sub
    
    ''' <summary>
    ''' Runs inside NewRow, before the row joins the table; a caller can still overwrite khbh, and
    ''' uniqueness is checked only when the row is added.
    ''' </summary>
    Private Sub NewCustomerRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        e.Row("khbh") = Guid.NewGuid().ToString()
    End Sub
    
End Class
