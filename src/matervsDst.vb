'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class matervsDst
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
    ''' One row per pid and materid pair; ct is Single and may be left DBNull.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("matervs")
        With tbl.Columns
            .Add("pid", GetType(String))
            .Add("materid", GetType(String))
            .Add("ct", GetType(Single))
        End With
        With tbl
            ' Adding the same materid twice under one pid fails on add.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl)
    End Sub
    
End Class
