' Defines a DataSet with a customerpricetypes table of four columns, keyed on typeid alone;
' DesignTimeVisible(False) keeps it off the designer's component tray.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible(False)> _
Public Class customerpricetypesDst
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

        ' create customerpricetypes table
        t = New DataTable("customerpricetypes")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("typeid", GetType(String))
        c.Add("custid", GetType(String))
        c.Add("iinvccode", GetType(String))
        c.Add("sdate", GetType(DateTime))
        c = Nothing

        '- make primary key
        With t
            ' Only typeid is keyed, so each typeid may appear once whatever its custid; two rows
            ' with typeid "A" and different custid values are refused.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
