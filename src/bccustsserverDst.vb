Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' Single-table DataSet of bccustsserver rows, keyed by an auto-numbered fuid.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class bccustsserverDst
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

        ' create bccustsserver table
        t = New DataTable("bccustsserver")
        c = t.Columns

        '- make new columns and add them to the collection
        ' fuid numbers the rows added here from 1 in steps of 1: the first new row gets 1, the
        ' next 2. As the key it must stay the first column.
        With c.Add("fuid", GetType(Int32))
            .AllowDBNull = False
            .AutoIncrement = True
            .AutoIncrementSeed = 1
            .AutoIncrementStep = 1
        End With
        c.Add("custid", GetType(String))
        c.Add("stype", GetType(Int32))
        c.Add("svdate", GetType(DateTime))
        c.Add("istong", GetType(Boolean))
        c.Add("svduan", GetType(String))
        c.Add("notdesc", GetType(String))
        c.Add("isget", GetType(Boolean))
        c.Add("custssetinfo", GetType(String))
        c.Add("getman", GetType(String))
        c.Add("tsdesc", GetType(String))
        c.Add("setdate", GetType(DateTime))
        c.Add("setdesc", GetType(String))
        c.Add("jctype", GetType(String))
        c.Add("jcdesc", GetType(String))
        c.Add("rundesc", GetType(String))
        c.Add("odcode", GetType(String))
        Dim tmpcol2 As DataColumn
        tmpcol2 = c.Add("odmoney", GetType(Double))
        ' odmoney may hold DBNull, so readers must check for null before converting it to Double.
        tmpcol2.AllowDBNull = True
        c.Add("maker", GetType(String))
        c = Nothing

        '- make primary key
        With t
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
