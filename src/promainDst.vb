' Defines a DataSet with one promain table of seven columns keyed on pid, hidden from the designer
' tray by DesignTimeVisible(False).
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class promainDst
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

        ' create promain table
        t = New DataTable("promain")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("pid", GetType(String))
        c.Add("proname", GetType(String))
        c.Add("sdate", GetType(DateTime))
        c.Add("edate", GetType(DateTime))
        ' disrate is kept as String, not a number, so arithmetic on it requires parsing the stored
        ' text first; sdate, edate and creatdate are DateTime.
        c.Add("disrate", GetType(String))
        c.Add("remarks", GetType(String))
        c.Add("creatdate", GetType(DateTime))
        c = Nothing

        '- make primary key
        With t
            ' pid is the first column added, so it alone forms the key and must be unique and
            ' non-null.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
