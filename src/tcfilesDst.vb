'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class tcfilesDst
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
    ''' Same columns and key as odfiles, under a different table name.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("tcfiles")
        With tbl.Columns
            .Add("fileid", GetType(String))
            .Add("odcode", GetType(String))
            .Add("filename", GetType(String))
            .Add("filepath", GetType(String))
            .Add("sdate", GetType(DateTime))
            .Add("istrans", GetType(Boolean))
        End With
        With tbl
            ' fileid and odcode are both set by the caller, and each pair may appear once.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl)

    End Sub
   
End Class
