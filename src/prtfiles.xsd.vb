' Builds one "prtfiles" table describing stored files, keyed on fileid, with prtcode, name, path,
' post date, description and an integer file type. The component is hidden from the designer.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class prtfilesDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("prtfiles")
        With mainTable.Columns
            .Add("fileid", GetType(System.String))
            .Add("prtcode", GetType(System.String))
            .Add("filename", GetType(System.String))
            .Add("filepath", GetType(System.String))
            .Add("postdate", GetType(System.DateTime))
            .Add("filedesc", GetType(System.String))
            .Add("filetype", GetType(System.Int32))
        End With
        With mainTable
            ' Only fileid is unique, so many file rows may share one prtcode. filepath is a plain
            ' string, and nothing here checks that the file exists.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
