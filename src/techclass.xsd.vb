' Builds one "techclass" table of three string columns keyed on classid.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class techclassDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("techclass")
        With mainTable.Columns
            .Add("classid", GetType(System.String))
            .Add("classitem", GetType(System.String))
            .Add("description", GetType(System.String))
        End With
        With mainTable
            ' classid becomes unique and non-null, while classitem and description may repeat or
            ' be DBNull.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
