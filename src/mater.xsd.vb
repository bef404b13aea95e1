' Builds the "mater" table, one wide row per materid, mixing strings, integers, Decimal, Single,
' Double, Boolean, DateTime and a byte-array image column. The parameterless constructor creates
' the schema, and the serialization constructor leaves it to the stream.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class materDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("mater")
        With mainTable.Columns
            .Add("materid", GetType(System.String))
            .Add("matergid", GetType(System.String))
            .Add("matetypeid", GetType(System.String))
            .Add("matername", GetType(System.String))
            .Add("stand", GetType(System.String))
            .Add("purunit", GetType(System.String))
            .Add("unit", GetType(System.String))
            .Add("transunit", GetType(System.Int32))
            .Add("materproperty", GetType(System.String))
            ' ckid and warelocaid share names with the keys of cksDst and ckkwDst, but no
            ' constraint here checks them against those tables.
            .Add("ckid", GetType(System.String))
            .Add("warelocaid", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("cycle", GetType(System.Int32))
            ' uprice is Decimal while highprice is Double, so comparing or combining them converts
            ' between the two types.
            .Add("uprice", GetType(System.Decimal))
            .Add("ismrp", GetType(System.Boolean))
            ' highct, lowct and safect are nullable Single values. Nothing here checks their
            ' order, so for example a lowct above highct is accepted.
            .Add("highct", GetType(System.Single))
            .Add("lowct", GetType(System.Single))
            .Add("safect", GetType(System.Single))
            .Add("highprice", GetType(System.Double))
            .Add("status", GetType(System.Boolean))
            .Add("lastmoddate", GetType(System.DateTime))
            .Add("lastmodmaker", GetType(System.String))
            .Add("desc1", GetType(System.String))
            .Add("desc2", GetType(System.Boolean))
            .Add("desc3", GetType(System.String))
            .Add("index1", GetType(System.Int32))
            .Add("index2", GetType(System.String))
            .Add("index3", GetType(System.String))
            .Add("isbz", GetType(System.Boolean))
            .Add("kgs", GetType(System.String))
            ' img holds raw bytes as a Byte array, so rows carrying images can make the serialized
            ' DataSet large.
            .Add("img", GetType(System.Byte()))
            .Add("mwidth", GetType(System.Decimal))
            .Add("mdeepth", GetType(System.Decimal))
            .Add("mheighth", GetType(System.Decimal))
            .Add("wkid", GetType(System.String))

        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
