Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' DataSet holding yclodbacks headers and their yclodbackitems lines, which share bkcode. It is
''' hidden from the design surface.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class yclodbacksDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    ''' <summary>
    ''' Deserialization restores both tables and their rows from the stream. BuildDataTables is not
    ''' called here, because adding the same table names again would clash.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create yclodbacks table
        t = New DataTable("yclodbacks")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("bkcode", GetType(String))
        c.Add("inno", GetType(String))
        c.Add("breason", GetType(String))
        c.Add("planid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("sdate", GetType(DateTime))
        c.Add("makeshop", GetType(String))
        c.Add("remarks", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' The key is taken by position, so bkcode must stay the first column added.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create yclodbackitems table
        t = New DataTable("yclodbackitems")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("bkcode", GetType(String))
        c.Add("itemid", GetType(Int32))
        c.Add("prtcode", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("ct", GetType(Single))
        c.Add("uprice", GetType(Double))
        c.Add("materid", GetType(String))
        c.Add("reason", GetType(String))
        c.Add("testresults", GetType(String))
        c.Add("remarks", GetType(String))
        c.Add("outitem", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' Each bkcode and itemid pair is unique. Adding a duplicate pair, or a null in either
            ' column, throws.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
