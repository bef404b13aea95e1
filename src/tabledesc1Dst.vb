' Defines a DataSet whose tabledesc1 table holds ten columns keyed on the first four together.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class tabledesc1Dst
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

        ' create tabledesc1 table
        t = New DataTable("tabledesc1")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("runfrm", GetType(String))
        c.Add("dictb", GetType(String))
        c.Add("fdname", GetType(String))
        c.Add("fgroup", GetType(String))
        c.Add("custdesc", GetType(String))
        ' onoff and isprimary are Boolean, but isindex is Int32, as are sortorder and maxlen.
        c.Add("onoff", GetType(Boolean))
        c.Add("isindex", GetType(Int32))
        c.Add("isprimary", GetType(Boolean))
        c.Add("sortorder", GetType(Int32))
        c.Add("maxlen", GetType(Int32))
        c = Nothing

        '- make primary key
        With t
            ' The key spans runfrm, dictb, fdname and fgroup, so the same dictb, fdname and fgroup
            ' may repeat under different runfrm values; Rows.Find needs all four values in this
            ' order.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
