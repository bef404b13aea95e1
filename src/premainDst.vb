'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class premainDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets both tables from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores both tables, keys and the desc22 default from the payload.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Builds a header keyed by preid and an item table keyed by preid plus itemid, linked by value
    ''' only, with nothing cascading between them.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl0 As New DataTable("premain")
        With tbl0.Columns
            .Add("preid", GetType(String))
            .Add("projectid", GetType(String))
            .Add("bodcode", GetType(String))
            .Add("custid", GetType(String))
            .Add("outdate", GetType(DateTime))
            .Add("bsdate", GetType(DateTime))
            .Add("desc1", GetType(Boolean))
            .Add("desc2", GetType(Boolean))
            .Add("desc3", GetType(String))
            .Add("desc4", GetType(String))
            .Add("desc5", GetType(String))
            .Add("planid", GetType(String))
            .Add("status", GetType(String))
            .Add("btype", GetType(Integer))
            .Add("edate", GetType(DateTime))
            .Add("niname", GetType(String))
            .Add("abbname", GetType(String))
            .Add("address", GetType(String))
            .Add("desc6", GetType(String))
            .Add("desc7", GetType(Integer))
            ' A new row starts with 0.01 in desc22, and DBNull is refused.
            With .Add("desc22", GetType(Double))
                .DefaultValue = 0.01
                .AllowDBNull = False
            End With
            .Add("remarks", GetType(String))
        End With
        With tbl0
            ' preid alone keys the header, giving one row per preid.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tbl0)

        ' A new DataTable variable is used, and tbl0 stays referenced by Tables.
        Dim tbl As New DataTable("preitems")
        With tbl.Columns
            .Add("preid", GetType(String))
            ' itemid runs 1, 2, 3 across the whole table.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True  'enabled auto increment
                .AutoIncrementSeed = 1  'starts at 1
                .AutoIncrementStep = 1  'increments by 1
            End With
            .Add("proname", GetType(String))
            .Add("pretype", GetType(String))  'Rec No or Return No or Check From order
            .Add("solution", GetType(String))
            ' quantity is a String, so numeric use needs parsing by the caller, while amount is a
            ' Double.
            .Add("quantity", GetType(String))
            .Add("materid", GetType(String))
            .Add("amount", GetType(Double))
            .Add("costtype", GetType(String))  '费用类型 企业代付 或大限 或零时
        End With
        With tbl
            ' The key is preid plus the generated itemid, so new items do not collide.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl)
    End Sub

End Class
