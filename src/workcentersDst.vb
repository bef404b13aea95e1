' Defines a DataSet with one workcenters table of five columns keyed on wkid.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class workcentersDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create workcenters table
        t = New DataTable("workcenters")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("wkid", GetType(String))
        c.Add("wkzhname", GetType(String))
        c.Add("wkdescription", GetType(String))
        ' wprecent is Single, and shortcut is Char, holding one character rather than a string.
        c.Add("wprecent", GetType(Single))
        c.Add("shortcut", GetType(Char))
        c = Nothing

        '- make primary key
        With t
            ' wkid, the first column added, is the key, so each wkid occurs once and cannot be
            ' null.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
