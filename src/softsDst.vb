' Defines a DataSet with one softs table of ten columns, keyed on runfrm.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class softsDst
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

        ' create softs table
        t = New DataTable("softs")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("runfrm", GetType(String))
        c.Add("softitem", GetType(String))
        c.Add("shortcut", GetType(String))
        c.Add("itemdesc", GetType(String))
        ' parentid is String while sortid, grade, showmode and autoflow are Int32; no relation or
        ' constraint here ties parentid to another row.
        c.Add("parentid", GetType(String))
        c.Add("sortid", GetType(Int32))
        c.Add("grade", GetType(Int32))
        c.Add("wkid", GetType(String))
        c.Add("showmode", GetType(Int32))
        c.Add("autoflow", GetType(Int32))
        c = Nothing

        '- make primary key
        With t
            ' Keying on runfrm alone allows each runfrm one row only; adding a second row with the
            ' same runfrm throws ConstraintException, and a row without runfrm is refused.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
