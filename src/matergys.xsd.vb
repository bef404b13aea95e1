' Builds a two-column "matergys" table pairing did with materid, with both columns together
' forming the primary key.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class matergysDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("matergys")
        With mainTable.Columns
            .Add("did", GetType(System.String))
            .Add("materid", GetType(System.String))
        End With
        With mainTable
            ' Each did and materid pair can be stored once, and either value alone may appear in
            ' many rows. Both columns are non-null through the key.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
