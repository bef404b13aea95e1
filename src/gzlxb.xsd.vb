' Builds three tables in one DataSet: a main "gzlxb" record keyed on gzlxno, a "gzlxbfiles" table
' of file paths, and a "gzlxusers" table pairing gzlxno with rev. Both child tables carry gzlxno
' as their first key column, but no DataRelation is declared. Deleting or renaming a main row
' therefore leaves its file and user rows untouched.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class gzlxbDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("gzlxb")
        With mainTable.Columns
            .Add("gzlxno", GetType(System.String))
            .Add("maker", GetType(System.String))
            .Add("topics", GetType(System.String))
            .Add("contents", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("stype", GetType(System.String))
            .Add("recs", GetType(System.String))
            .Add("status", GetType(System.Int32))
        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)

        Dim tbFiles As DataTable = New DataTable("gzlxbfiles")
        With tbFiles.Columns
            .Add("gzlxno", GetType(System.String))
            ' itemid counts across the whole table, not per gzlxno. Two files added for one record
            ' get 1 and 2, and a file for another record then gets 3.
            With .Add("itemid", GetType(System.Int32))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With

            .Add("filepath", GetType(System.String))
            .Add("localpath", GetType(System.String))
            ' status is Int16 here, while the other two tables use Int32 for their status columns.
            .Add("status", GetType(System.Int16))
        End With
        With tbFiles
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbFiles)

        Dim tbRevs As DataTable = New DataTable("gzlxusers")
        With tbRevs.Columns
            .Add("gzlxno", GetType(System.String))
            .Add("rev", GetType(System.String))
            .Add("status", GetType(System.Int32))

        End With
        With tbRevs
            ' Keying on gzlxno and rev lets each rev appear once per record.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tbRevs)
    End Sub

End Class
