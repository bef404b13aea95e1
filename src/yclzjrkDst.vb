Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' DataSet for yclzjrk headers and yclzjrkitems lines that share zjinno.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class yclzjrkDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    ''' <summary>
    ''' Deserialization rebuilds the tables, so the columns are not added a second time.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create yclzjrk table
        t = New DataTable("yclzjrk")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("zjinno", GetType(String))
        c.Add("status", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("inteid", GetType(String))
        c.Add("planid", GetType(String))
        c.Add("indate", GetType(DateTime))
        c.Add("remarks", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' zjinno is the key by position and must stay the first column.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create yclzjrkitems table
        t = New DataTable("yclzjrkitems")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("zjinno", GetType(String))
        c.Add("itemid", GetType(Int32))
        c.Add("materid", GetType(String))
        c.Add("ct", GetType(Single))
        c = Nothing

        '- make primary key
        With t
            ' Each zjinno and itemid pair appears once. A duplicate pair throws.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
