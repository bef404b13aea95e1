Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' DataSet for yclzjout headers and yclzjoutitems lines that share outid. It is hidden from the
''' design surface.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class yclzjoutDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    ''' <summary>
    ''' The schema and rows are restored from the stream, so BuildDataTables is skipped here.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create yclzjout table
        t = New DataTable("yclzjout")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("outid", GetType(String))
        c.Add("ftid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("outdate", GetType(DateTime))
        c.Add("departmentid", GetType(String))
        c.Add("reason", GetType(String))
        c = Nothing

        '- make primary key
        With t
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create yclzjoutitems table
        t = New DataTable("yclzjoutitems")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("outid", GetType(String))
        ' itemid is a String here, so key matching compares text: "1" and "01" count as different
        ' lines.
        c.Add("itemid", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' The pair outid and itemid must be unique and non-null.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
