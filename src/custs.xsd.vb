' Builds the "custs" table, a wide record keyed on custid that mixes strings, dates, doubles, one
' integer and one Boolean. Three columns, abbname, desc3 and desc10, refuse DBNull and have no
' default, so every row must have them filled before it is added. The numbered desc columns do not
' share one type: some are strings, some DateTime and some Double, so code that loops over them by
' name must check each column's DataType.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class custsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("custs")
        With mainTable.Columns
            .Add("custid", GetType(System.String))
            ' abbname has no DefaultValue, so its default stays DBNull. A row added without
            ' setting it fails with NoNullAllowedException.
            With .Add("abbname", GetType(System.String))
                .AllowDBNull = False
            End With
            .Add("fullname", GetType(System.String))
            .Add("jdtype", GetType(System.String))
            .Add("knowid", GetType(System.String))
            .Add("ctrade", GetType(System.String))
            .Add("caddress", GetType(System.String))
            .Add("cpostcode", GetType(System.String))
            .Add("sdate", GetType(System.DateTime))
            .Add("lperson", GetType(System.String))
            .Add("csales", GetType(System.String))
            .Add("payconst", GetType(System.String))
            .Add("status", GetType(System.String))
            .Add("cremoney", GetType(System.String))
            .Add("creclass", GetType(System.Int32))
            .Add("webadress", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("isshared", GetType(System.Boolean))
            .Add("issharedread", GetType(System.Double))
            .Add("desc1", GetType(System.String))
            .Add("desc2", GetType(System.DateTime))
            ' desc3 follows the same rule as abbname and must hold a non-null string before
            ' Rows.Add.
            With .Add("desc3", GetType(System.String))
                .AllowDBNull = False
            End With
            .Add("desc4", GetType(System.String))
            .Add("desc5", GetType(System.DateTime))
            .Add("desc6", GetType(System.String))
            .Add("desc7", GetType(System.String))
            .Add("desc8", GetType(System.DateTime))
            .Add("desc9", GetType(System.DateTime))
            ' desc10 is the last of the three required columns. The other desc and index columns
            ' accept DBNull.
            With .Add("desc10", GetType(System.String))
                .AllowDBNull = False
            End With
            .Add("index1", GetType(System.String))
            .Add("index2", GetType(System.String))
            .Add("index3", GetType(System.String))
            .Add("index4", GetType(System.String))
            .Add("index5", GetType(System.String))

            .Add("desc11", GetType(System.DateTime))
            .Add("desc12", GetType(System.Double))
            .Add("desc13", GetType(System.String))
            .Add("desc14", GetType(System.String))
            .Add("desc15", GetType(System.Double))
            .Add("desc16", GetType(System.String))
            .Add("desc17", GetType(System.Double))
            .Add("desc18", GetType(System.Double))
            .Add("desc19", GetType(System.String))
            .Add("desc20", GetType(System.DateTime))
            .Add("desc21", GetType(System.String))
            .Add("desc22", GetType(System.String))
            .Add("desc23", GetType(System.String))
            ' custtype is a String here, while custusersDst declares its custtype column as Int32.
            .Add("custtype", GetType(System.String))

        End With
        With mainTable
            ' custid becomes non-null and unique through the key, so Rows.Find(custid) returns at
            ' most one row.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
