Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class custstypeDst
    Inherits DataSet

    ''' <summary>
    ''' Builds a new dataset holding one empty, keyed table named custstype, ready to be filled.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    ''' <summary>
    ''' Does not call BuildDataTables, so the tables come only from what the base deserialization
    ''' constructor restores.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("custstype")
        With mainTable.Columns
            .Add("custstypeid", GetType(System.String))
            .Add("custstypename", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("isend", GetType(System.Boolean))
            .Add("grade", GetType(System.Int32))
            .Add("parentid", GetType(System.String))
        End With
        With mainTable
            ' Makes custstypeid the key, so adding a row with a duplicate or null custstypeid
            ' raises a constraint exception.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
