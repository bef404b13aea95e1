' Builds one "partrules" table whose rows are identified by prtid, partclass and partid together.
' Each row carries integer height, width, depth and count values.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class partrulesDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("partrules")
        With mainTable.Columns
            .Add("prtid", GetType(System.String))
            .Add("partclass", GetType(System.String))
            .Add("partid", GetType(System.Int32))
            .Add("pheight", GetType(System.Int32))
            .Add("pwidth", GetType(System.Int32))
            .Add("pdeepth", GetType(System.Int32))
            .Add("pcount", GetType(System.Int32))
            .Add("pmemo", GetType(System.String))

        End With
        With mainTable
            ' With three key columns, the same prtid can hold several rules, one per partclass and
            ' partid pair. Rows.Find takes three values in the order prtid, partclass, partid.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
