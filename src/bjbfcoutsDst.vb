'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class bjbfcoutsDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets both tables from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores tables and keys from the payload instead of rebuilding them.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Header and items share outno by value only; no relation or cascade is declared.
    ''' </summary>
    Private Sub BuildDataTables()
        'bjbfcouts
        Dim tbl0 As New DataTable("bjbfcouts")
        With tbl0.Columns
            .Add("outno", GetType(String))
            .Add("status", GetType(String))
            .Add("outdate", GetType(DateTime))
            .Add("cbussiness", GetType(String))
        End With
        With tbl0
            ' outno is the single key, so a duplicate outno fails on add.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tbl0)

        'bjbfcoutitems details
        '子表Order items
        Dim tbl1 As New DataTable("bjbfcoutitems")
        With tbl1.Columns
            .Add("outno", GetType(String))
            .Add("itemid", GetType(Integer))
            .Add("standid", GetType(String))       'prtcode
            .Add("quantity", GetType(Single))
            .Add("remarks", GetType(String))
        End With
        With tbl1
            ' itemid is a plain Integer with no auto-increment, so callers must set a value that
            ' is unique within each outno. For example, (A1,1) and (A1,2) can both exist, but a
            ' second (A1,1) is rejected.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl1)

        '--------------------------------
    End Sub
 
End Class
