' Builds one "matetype" table keyed on matetypeid, describing a hierarchy through parentid, grade
' and an isend flag.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class matetypeDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("matetype")
        With mainTable.Columns
            .Add("matetypeid", GetType(System.String))
            .Add("matertypename", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("isend", GetType(System.Boolean))
            .Add("grade", GetType(System.Int32))
            ' parentid is checked against nothing, so a parent that does not exist is accepted.
            ' grade is a separate Int32 that callers keep consistent with the parentid chain.
            .Add("parentid", GetType(System.String))
        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
