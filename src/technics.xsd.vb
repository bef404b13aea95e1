' Builds one "technics" table whose primary key spans techcode, wkid and the two Boolean flags
' iswai and isshang. It also has a required tcdelay that defaults to 0.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class technicsDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("technics")
        With mainTable.Columns
            .Add("techcode", GetType(System.String))
            .Add("wkid", GetType(System.String))
            .Add("iswai", GetType(System.Boolean))
            .Add("isshang", GetType(System.Boolean))
            .Add("howmuch", GetType(System.Single))
            With .Add("tcdelay", GetType(System.Int32))
                .AllowDBNull = False
                ' tcdelay refuses DBNull but defaults to 0, so a new row left unset is added with
                ' 0 instead of failing.
                .DefaultValue = 0
            End With
            .Add("techdesc", GetType(System.String))
        End With
        With mainTable
            ' Because both flags are key parts, one techcode and wkid pair can appear up to four
            ' times, once for each combination of iswai and isshang. The flags also become
            ' non-null.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
