' Defines a DataSet whose only table, basemods, has five columns keyed on frmtype.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class basemodsDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The base constructor restores tables and rows from the serialized data, so
        ' BuildDataTables is not called here; adding basemods again would throw for the duplicate
        ' name.
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create basemods table
        t = New DataTable("basemods")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("frmtype", GetType(String))
        c.Add("wkid", GetType(String))
        c.Add("maindata", GetType(String))
        c.Add("typename", GetType(String))
        c.Add("roottype", GetType(Int32))
        c = Nothing

        '- make primary key
        With t
            ' Columns(0) is frmtype, the first column added; as key it refuses nulls and repeated
            ' values.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
