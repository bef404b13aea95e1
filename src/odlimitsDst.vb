'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class odlimitsDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets its table from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores the schema, defaults and null rules from the payload.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' One row per odtype and techclass pair, each holding three day thresholds.
    ''' </summary>
    Private Sub BuildDataTables()
        'odlimits
        Dim tbl0 As New DataTable("odlimits")
        With tbl0.Columns
            .Add("odtype", GetType(Integer))
            .Add("techclass", GetType(String))
            ' A new row starts with mindays1 = 0, mindays2 = 20 and mindays3 = 30. Setting any of
            ' them to DBNull raises an error.
            .Add("mindays1", GetType(Integer)).DefaultValue = 0
            ' Columns(2), (3) and (4) point by position at the column just added, so the Add order
            ' above must not change.
            tbl0.Columns(2).AllowDBNull = False
            .Add("mindays2", GetType(Integer)).DefaultValue = 20
            tbl0.Columns(3).AllowDBNull = False
            .Add("mindays3", GetType(Integer)).DefaultValue = 30
            tbl0.Columns(4).AllowDBNull = False
            .Add("remarks", GetType(String))
        End With
        With tbl0
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbl0)

        '--------------------------------
    End Sub
End Class
