' Builds one "prtprices" table that holds a Double uprice for a prtcode, alongside integer index
' and price-type columns.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class prtpricesDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("prtprices")
        With mainTable.Columns
            .Add("prtcode", GetType(System.String))
            .Add("custindexid", GetType(System.Int32))
            .Add("indexid", GetType(System.Int32))
            .Add("pricetype", GetType(System.Int32))
            .Add("pclassid", GetType(System.String))
            .Add("uprice", GetType(System.Double))

        End With
        With mainTable
            ' The key is prtcode alone, so only one row per prtcode is allowed whatever its
            ' custindexid, indexid or pricetype. Adding a second row for the same prtcode raises a
            ' ConstraintException.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
