Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' Single-table DataSet of proprts rows.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class proprtsDst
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

        ' create proprts table
        t = New DataTable("proprts")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("proprtsid", GetType(String))
        c.Add("prtcode", GetType(String))
        c.Add("proprice", GetType(Double))
        c = Nothing

        '- make primary key
        With t
            ' proprtsid is the only key, so the same prtcode may repeat with different proprice
            ' values.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
