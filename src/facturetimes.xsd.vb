' Builds one "facturetimes" table keyed on the Single column frate together with the string weeks,
' plus a nullable isall flag.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class facturetimesDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("facturetimes")
        With mainTable.Columns
            .Add("frate", GetType(System.Single))
            .Add("weeks", GetType(System.String))
            .Add("isall", GetType(System.Boolean))

        End With
        With mainTable
            ' frate is part of the key, so two rows may share a weeks value only if their frate
            ' values differ. Both columns become non-null.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
