' Builds one "sparetype" table keyed on sparetypeid, using parentid, grade and isend to place
' types in a tree. The component is hidden from the designer.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class sparetypeDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("sparetype")
        With mainTable.Columns
            .Add("sparetypeid", GetType(System.String))
            .Add("typename", GetType(System.String))
            .Add("description", GetType(System.String))
            .Add("isend", GetType(System.Boolean))
            .Add("grade", GetType(System.Int32))
            ' Neither parentid nor grade is checked against other rows, so whoever adds a row must
            ' set grade and isend to match its parent. Nothing here derives them.
            .Add("parentid", GetType(System.String))
        End With
        With mainTable
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
