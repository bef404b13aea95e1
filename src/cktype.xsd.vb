' Builds a single "cktype" table keyed on cktypeid, describing a hierarchy through parentid, grade
' and an isend flag. DesignTimeVisible(False) keeps the component out of the visual designer.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class cktypeDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("cktype")
        With mainTable.Columns
            .Add("cktypeid", GetType(System.String))
            .Add("cktypename", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("isend", GetType(System.Boolean))
            .Add("grade", GetType(System.Int32))
            ' parentid is a plain string with no relation to cktypeid, so a missing or circular
            ' parent is accepted. grade and isend are not derived from it and must be kept
            ' consistent by whoever fills the rows.
            .Add("parentid", GetType(System.String))
        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
