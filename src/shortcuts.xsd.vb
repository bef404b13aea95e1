' Builds a "ShortCuts" table keyed on KeyId and offers SetDefaults to fill it from an XML file in
' the application folder. The table must exist before SetDefaults runs, so that ReadXml loads the
' file's rows into this schema instead of inferring a new one.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class shortcutsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim shortcutsTable As DataTable = New DataTable("ShortCuts")
        With shortcutsTable.Columns
            .Add("KeyId", GetType(System.String))
            .Add("KeyName", GetType(System.String))
            .Add("KeyType", GetType(System.String))
            .Add("ShortCut", GetType(System.String))
            .Add("KeyStatus", GetType(System.String))
            .Add("KeyDesc", GetType(System.String))
        End With
        With shortcutsTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(shortcutsTable)
    End Sub

    ''' <summary>
    ''' Reads resfiles\ShortCuts0.xml under the application base directory. The XML element names
    ''' must match the table and column names above, and a missing or malformed file throws out of
    ''' this method uncaught.
    ''' </summary>
    Public Sub SetDefaults()
        Dim strRes As String = System.AppDomain.CurrentDomain.BaseDirectory & "\resfiles\ShortCuts0.xml"
        Me.ReadXml(strRes)
    End Sub
End Class
