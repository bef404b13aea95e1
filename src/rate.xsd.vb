' Builds one "rate" table keyed on the string rid, holding a Double taxrate and two description
' strings.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class rateDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("rate")
        With mainTable.Columns
            .Add("rid", GetType(System.String))
            ' taxrate is a nullable Double with no range check, so a row may hold DBNull or any
            ' value, negative ones included.
            .Add("taxrate", GetType(System.Double))
            .Add("prodesc", GetType(System.String))
            .Add("todemo", GetType(System.String))
        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
