' Builds two independent tables in one DataSet: "cks", keyed on ckid, and "warelocation", keyed on
' warelocaid together with houseid. No DataRelation links them, so nothing here checks that a
' houseid matches an existing ckid. Both tables are created only by the parameterless constructor,
' while the serialization constructor relies on the stream for the schema.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class cksDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim cksTable As DataTable = New DataTable("cks")
        With cksTable.Columns
            .Add("ckid", GetType(System.String))
            ' cktypeid is Int32 here while cktypeDst holds cktypeid as a String, so values moved
            ' between the two DataSets need converting.
            .Add("cktypeid", GetType(System.Int32))
            .Add("ckname", GetType(System.String))
            .Add("isguihua", GetType(System.Boolean))
            .Add("currencyid", GetType(System.String))
            .Add("ismain", GetType(System.Boolean))
            .Add("cksdesc", GetType(System.String))
            .Add("cktype", GetType(System.String))
        End With
        With cksTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(cksTable)

        Dim warelocationTable As DataTable = New DataTable("warelocation")
        With warelocationTable.Columns
            .Add("warelocaid", GetType(System.String))
            .Add("houseid", GetType(System.String))
            .Add("warename", GetType(System.String))
            .Add("descption", GetType(System.String))
            .Add("desc1", GetType(System.String))
            .Add("desc2", GetType(System.String))
            .Add("desc3", GetType(System.String))
            .Add("desc4", GetType(System.String))
            .Add("desc5", GetType(System.String))
            .Add("desc6", GetType(System.String))
            .Add("desc7", GetType(System.String))
            .Add("desc8", GetType(System.String))
            .Add("desc9", GetType(System.String))
            .Add("desc10", GetType(System.String))
        End With
        With warelocationTable
            ' Unlike ckkwDst, this location table keys on warelocaid and houseid together, so the
            ' same warelocaid may appear once per houseid.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(warelocationTable)
    End Sub

End Class
