' Builds one "regions" table keyed on rid, where parentid and grade place each row in a hierarchy
' and manager is a plain string.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class regionsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("regions")
        With mainTable.Columns
            .Add("rid", GetType(System.String))
            .Add("rname", GetType(System.String))
            ' parentid accepts DBNull or any string. No relation ties it to rid, so a dangling
            ' value is not detected.
            .Add("parentid", GetType(System.String))
            .Add("grade", GetType(System.Int32))
            .Add("manager", GetType(System.String))
        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
