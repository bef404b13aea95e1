'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class gongxutimeDst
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
    ''' id is not auto-incremented, so callers supply it. The pair id and flowid must be unique.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("gongxutime")
        With tbl.Columns
            .Add("id", GetType(Integer))
            .Add("flowid", GetType(String))
            .Add("haoshi", GetType(Integer))
            .Add("remarks", GetType(String))
        End With
        With tbl
            ' The same id may repeat across different flowid values, but an exact repeat of the
            ' pair is rejected.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl)
    End Sub
    
End Class
