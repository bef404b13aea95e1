' Defines a DataSet with a tabledesc table of five String columns, keyed on dictb, fdname and
' fgroup.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class tabledescDst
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

        ' create tabledesc table
        t = New DataTable("tabledesc")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("dictb", GetType(String))
        c.Add("fdname", GetType(String))
        c.Add("fgroup", GetType(String))
        c.Add("defaultdesc", GetType(String))
        c.Add("custdesc", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' defaultdesc and custdesc stay outside the key, so one row exists per dictb, fdname,
            ' fgroup triple; a row repeating the triple, such as ("T","F","G") twice, is refused,
            ' and Rows.Find takes the three in this order.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
