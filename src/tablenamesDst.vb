Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' Builds the same tablenames layout as tablenameDst; keep the two in step.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class tablenamesDst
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

        ' create tablenames table
        t = New DataTable("tablenames")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("tname", GetType(String))
        c.Add("zhname", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' tname is the key by position and must stay the first column.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
