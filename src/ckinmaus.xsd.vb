' Builds a two-column "ckinmaus" table inside a DataSet, with the pair of wkid and departmentid as
' its composite primary key.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class ckinmausDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("ckinmaus")
        With mainTable.Columns
            .Add("wkid", GetType(System.String))
            .Add("departmentid", GetType(System.String))
        End With
        With mainTable
            ' The key covers both columns, so each wkid and departmentid pair can be stored once,
            ' while either value alone may repeat across rows.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
