' Builds one "techcodes" table keyed on techcode, with each row naming a classid and a
' description.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class techcodesDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("techcodes")
        With mainTable.Columns
            .Add("techcode", GetType(System.String))
            .Add("classid", GetType(System.String))
            .Add("description", GetType(System.String))

        End With
        With mainTable
            ' Only techcode is unique, so many codes may share a classid. No relation checks
            ' classid against techclassDst.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
