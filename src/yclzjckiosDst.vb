Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' DesignTimeVisible with no argument makes this DataSet visible at design time, unlike the classes
''' that pass False.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisible()> _
Public Class yclzjckiosDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    ''' <summary>
    ''' Tables come back from the serialized stream; building them again would duplicate the names.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create yclzjckios table
        t = New DataTable("yclzjckios")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("outid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("sdate", GetType(DateTime))
        c.Add("reason", GetType(String))
        c.Add("remarks", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' outid is the key by position, so it must remain the first column added.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create yclzjioitems table
        t = New DataTable("yclzjioitems")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("outid", GetType(String))
        c.Add("itemid", GetType(Int32))
        c.Add("materid", GetType(String))
        c.Add("quantity", GetType(Single))
        c.Add("remarks", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' Lines are keyed on outid plus an Int32 itemid. A duplicate pair throws on add.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
