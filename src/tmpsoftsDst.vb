Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' Single-table DataSet of tmpsofts rows.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class tmpsoftsDst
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

        ' create tmpsofts table
        t = New DataTable("tmpsofts")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("softid", GetType(String))
        c.Add("itemdesc", GetType(String))
        c.Add("wkid", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' softid must be unique and non-null. wkid may repeat or be null.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
