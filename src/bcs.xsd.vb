' Builds an untyped DataSet holding one "bcs" table of string columns plus a required Boolean
' flag, keyed on wkid and bid together. The parameterless constructor creates the schema, and the
' serialization constructor takes it from the stream.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class bcsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("bcs")
        With mainTable.Columns
            .Add("wkid", GetType(System.String))
            .Add("bid", GetType(System.String))
            .Add("bname", GetType(System.String))
            .Add("stime", GetType(System.String))
            .Add("etime", GetType(System.String))
            .Add("description", GetType(System.String))
            ' isadd refuses DBNull, and the integer default 0 is converted to the Boolean column
            ' type, so a new row left unset holds False instead of failing on Rows.Add.
            With .Add("isadd", GetType(System.Boolean))
                .AllowDBNull = False
                .DefaultValue = 0
            End With
        End With
        With mainTable
            ' Setting PrimaryKey makes wkid and bid non-null and unique as a pair, so one bid may
            ' repeat under different wkid values. Rows.Find needs both values, wkid first.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
