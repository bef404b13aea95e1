Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' Single-table DataSet mapping roles to flows.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class flowusersDst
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

        ' create flowusers table
        t = New DataTable("flowusers")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("flowid", GetType(String))
        c.Add("runfrm", GetType(String))
        c.Add("roleid", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' Every column is part of the key, so a row only records that roleid is assigned to a
            ' flowid and runfrm. Adding the same triple twice throws.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
