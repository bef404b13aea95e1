' Defines a DataSet whose single flowlists table has 14 columns, keyed on flowid, runfrm and opid
' together.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class flowlistsDst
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

        ' create flowlists table
        t = New DataTable("flowlists")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("flowid", GetType(String))
        c.Add("runfrm", GetType(String))
        c.Add("opid", GetType(String))
        c.Add("opname", GetType(String))
        c.Add("alertmsg", GetType(String))
        c.Add("opdesc", GetType(String))
        ' limitct is Decimal, flowtype Int32 and the last four columns Boolean; the rest are
        ' String.
        c.Add("limitct", GetType(Decimal))
        c.Add("flowid1", GetType(String))
        c.Add("runfrm1", GetType(String))
        c.Add("flowtype", GetType(Int32))
        c.Add("alertnext", GetType(Boolean))
        c.Add("alertpre", GetType(Boolean))
        c.Add("allowreadmsg", GetType(Boolean))
        c.Add("onlypreuser", GetType(Boolean))
        c = Nothing

        '- make primary key
        With t
            ' The key is the triple flowid, runfrm, opid: rows ("F1","R1","A") and ("F1","R1","B")
            ' can coexist, but a second ("F1","R1","A") is refused, and Rows.Find takes an Object
            ' array of those three values in this order.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
