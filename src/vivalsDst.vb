' Defines a DataSet with one vivals table of six columns keyed on vtype, pid and cid.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class vivalsDst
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

        ' create vivals table
        t = New DataTable("vivals")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("vtype", GetType(Int32))
        c.Add("pid", GetType(String))
        c.Add("cid", GetType(String))
        c.Add("pname", GetType(String))
        c.Add("cname", GetType(String))
        ' cct is Single, a 32-bit float, so its values keep about seven significant digits.
        c.Add("cct", GetType(Single))
        c = Nothing

        '- make primary key
        With t
            ' The key's first part is the Int32 vtype, so Rows.Find takes an Object array such as
            ' {1, "P1", "C1"}, with vtype first, then pid and cid.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
