' Builds a single "ckkw" table of four string columns keyed on warelocaid alone. The serialization
' constructor leaves table creation to the restored stream.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class ckkwDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("ckkw")
        With mainTable.Columns
            .Add("warelocaid", GetType(System.String))
            .Add("ckid", GetType(System.String))
            .Add("warename", GetType(System.String))
            .Add("descption", GetType(System.String))
        End With
        With mainTable
            ' With only warelocaid in the key, it must be non-null and unique, so two rows with
            ' the same warelocaid but different ckid are rejected with a ConstraintException.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
