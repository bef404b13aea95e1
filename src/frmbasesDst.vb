Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' DataSet with frmbases, frmitems and frmdlls, each keyed on runfrm alone.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class frmbasesDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    ''' <summary>
    ''' The three tables are restored from the stream, not rebuilt.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create frmbases table
        t = New DataTable("frmbases")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("runfrm", GetType(String))
        c.Add("frmtitle", GetType(String))
        c.Add("btype", GetType(String))
        c.Add("editionver", GetType(String))
        c.Add("edituser", GetType(String))
        c.Add("sdate", GetType(DateTime))
        c.Add("status", GetType(Int32))
        c.Add("frmtype", GetType(String))
        c.Add("frmsort", GetType(Int32))
        c = Nothing

        '- make primary key
        With t
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create frmitems table
        t = New DataTable("frmitems")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("runfrm", GetType(String))
        ' runfrm is the only key here, so each runfrm carries at most one xmldoc.
        c.Add("xmldoc", GetType(String))
        c = Nothing

        '- make primary key
        With t
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create frmdlls table
        t = New DataTable("frmdlls")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("runfrm", GetType(String))
        ' filestr holds a raw byte array. With runfrm as the sole key, each runfrm has at most
        ' one.
        c.Add("filestr", GetType(Byte()))
        c = Nothing

        '- make primary key
        With t
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
