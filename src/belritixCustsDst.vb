' Defines a DataSet with one table, custs1, of 47 columns describing a customer and keyed on
' custid. The parameterless constructor calls BuildDataTables to create the schema, while the
' deserializing constructor lets the base class restore it.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class belritixCustsDst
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

        ' create custs1 table
        t = New DataTable("custs1")
        ' The table is named custs1, not after the class, so callers must look it up as
        ' Tables("custs1").
        c = t.Columns

        '- make new columns and add them to the collection
        c.Add("custid", GetType(String))
        c.Add("abbname", GetType(String))
        c.Add("fullname", GetType(String))
        c.Add("jdtype", GetType(String))
        c.Add("knowid", GetType(String))
        c.Add("ctrade", GetType(String))
        c.Add("caddress", GetType(String))
        c.Add("cpostcode", GetType(String))
        c.Add("sdate", GetType(DateTime))
        c.Add("lperson", GetType(String))
        c.Add("csales", GetType(String))
        c.Add("payconst", GetType(String))
        c.Add("status", GetType(String))
        ' cremoney is stored as String while creclass is Int32; a value assigned to an Int32,
        ' Double or DateTime column is converted to that type, and text that cannot convert, such
        ' as "abc", throws ArgumentException.
        c.Add("cremoney", GetType(String))
        c.Add("creclass", GetType(Int32))
        c.Add("webadress", GetType(String))
        c.Add("description", GetType(String))
        c.Add("isshared", GetType(Boolean))
        c.Add("issharedread", GetType(Double))
        c.Add("desc1", GetType(String))
        c.Add("desc2", GetType(String))
        c.Add("desc3", GetType(String))
        c.Add("desc4", GetType(String))
        ' desc5, desc9, desc11 and desc20 hold DateTime, and desc12, desc15, desc17 and desc18
        ' hold Double; the other descN columns are String.
        c.Add("desc5", GetType(DateTime))
        c.Add("desc6", GetType(String))
        c.Add("desc7", GetType(String))
        c.Add("desc8", GetType(String))
        c.Add("desc9", GetType(DateTime))
        c.Add("desc10", GetType(String))
        c.Add("index1", GetType(String))
        c.Add("index2", GetType(String))
        c.Add("index3", GetType(String))
        c.Add("index4", GetType(String))
        c.Add("index5", GetType(String))
        c.Add("desc11", GetType(DateTime))
        c.Add("desc12", GetType(Double))
        c.Add("desc13", GetType(String))
        c.Add("desc14", GetType(String))
        c.Add("desc15", GetType(Double))
        c.Add("desc16", GetType(String))
        c.Add("desc17", GetType(Double))
        c.Add("desc18", GetType(Double))
        c.Add("desc19", GetType(String))
        c.Add("desc20", GetType(DateTime))
        c.Add("custtype", GetType(String))
        c.Add("desc21", GetType(String))
        c.Add("desc22", GetType(String))
        c = Nothing

        '- make primary key
        With t
            ' custid, the first column added, becomes the key: Rows.Find(custid) locates a row,
            ' and a second row with the same custid or with no custid is refused.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With

        '- add table to the DataSet
        Me.Tables.Add(t)

    End Sub

End Class
