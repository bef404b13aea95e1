Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' DataSet with flows, their flowlists steps and flowfus items, all sharing flowid and runfrm. No
''' DataRelation links them, so removing a flow leaves its steps and items in place.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class flowsDst
    Inherits DataSet

    Public Sub New()

        MyBase.New()
        BuildDataTables()

    End Sub

    ''' <summary>
    ''' All three tables come back from the stream; adding them again would clash on table names.
    ''' </summary>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim t As DataTable
        Dim c As DataColumnCollection

        ' create flows table
        t = New DataTable("flows")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("flowid", GetType(String))
        c.Add("runfrm", GetType(String))
        c.Add("statusdesc", GetType(String))
        c.Add("description", GetType(String))
        c.Add("iseditor", GetType(Boolean))
        c.Add("flowtype", GetType(Int32))
        c.Add("allowdel", GetType(Boolean))
        c.Add("isfile", GetType(Boolean))
        c.Add("istask", GetType(Boolean))
        c.Add("sortorder", GetType(Int32))
        c = Nothing

        '- make primary key
        With t
            ' A flow is identified by flowid plus runfrm.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create flowlists table
        t = New DataTable("flowlists")
        ' This layout matches the one in flowlistsDst. Change both together.
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("flowid", GetType(String))
        c.Add("runfrm", GetType(String))
        c.Add("opid", GetType(String))
        c.Add("opname", GetType(String))
        c.Add("alertmsg", GetType(String))
        c.Add("opdesc", GetType(String))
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
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create flowfus table
        t = New DataTable("flowfus")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("flowid", GetType(String))
        c.Add("runfrm", GetType(String))
        c.Add("itemid", GetType(Int32))
        c.Add("itemdesc", GetType(String))
        c.Add("runtype", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' flowfus items are unique per flowid, runfrm and itemid.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
