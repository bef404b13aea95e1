'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class hetongDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets its table from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores the schema from the payload instead of rebuilding it.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    

    
    ''' <summary>
    ''' Builds one table keyed by odcode alone, so it holds at most one row per odcode. All price
    ''' and quantity columns are Double and accept DBNull.
    ''' </summary>
    Private Sub BuildDataTables()
        'hetong
        Dim tbl0 As New DataTable("hetong")
        With tbl0.Columns
            .Add("odcode", GetType(String))
            .Add("tm", GetType(String))
            .Add("xl", GetType(String))
            .Add("odprice", GetType(Double))
            .Add("scprice", GetType(Double))
            .Add("tmprice", GetType(Double))
            .Add("cgprice", GetType(Double))
            .Add("pjprice", GetType(Double))
            .Add("tmnum", GetType(Double))
        End With
        With tbl0
            ' A second row with an existing odcode raises ConstraintException on add.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tbl0)

        '--------------------------------
    End Sub
End Class
