' Defines a DataSet with two tables: yclpans with ten columns keyed on panid, and yclpanitems with
' seven keyed on panid and materid; yclpans is added first, so it is Tables(0). No DataRelation is
' created, so the DataSet does not check that an item's panid exists in yclpans.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class yclpansDst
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

        ' create yclpans table
        t = New DataTable("yclpans")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("panid", GetType(String))
        c.Add("status", GetType(String))
        c.Add("makedate", GetType(DateTime))
        c.Add("maker", GetType(String))
        c.Add("date1", GetType(DateTime))
        ' daizhiqi refuses DBNull and starts at 3 in each row made by NewRow unless another value
        ' is set.
        With c.Add("daizhiqi", GetType(Int32))
            .AllowDBNull = False
            .DefaultValue = 3
        End With
        c.Add("remarks", GetType(String))
        c.Add("ckid", GetType(String))
        c.Add("closer", GetType(String))
        c.Add("closedate", GetType(DateTime))
        c = Nothing

        '- make primary key
        With t
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

        ' create yclpanitems table
        t = New DataTable("yclpanitems")
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("panid", GetType(String))
        c.Add("materid", GetType(String))
        ' xiancun, uprice and isckct each refuse DBNull and default to 0, so a new item row has
        ' zeros there until set.
        With c.Add("xiancun", GetType(Single))
            .AllowDBNull = False
            .DefaultValue = 0
        End With
        With c.Add("uprice", GetType(Double))
            .AllowDBNull = False
            .DefaultValue = 0
        End With
        With c.Add("isckct", GetType(Single))
            .AllowDBNull = False
            .DefaultValue = 0
        End With
        c.Add("daizhi", GetType(Boolean))
        c.Add("remarks", GetType(String))
        c.Add("ct1", GetType(Single))
        c = Nothing

        '- make primary key
        With t
            ' With the two-part key, one materid may appear once per panid: ("P1","M1") and
            ' ("P2","M1") coexist, but a second ("P1","M1") is refused.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
