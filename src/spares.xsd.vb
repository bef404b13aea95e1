' Builds one "spares" table keyed on standid. It holds a name, specification, unit, type, a Single
' quantity, ckid, and ten desc plus five index columns that are all strings. The component is
' hidden from the designer, and the serialization constructor takes its schema from the stream.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code"), _
 System.ComponentModel.DesignTimeVisibleAttribute(False)> _
Public Class sparesDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("spares")
        With mainTable.Columns
            .Add("standid", GetType(System.String))
            .Add("sparesname", GetType(System.String))
            .Add("stand", GetType(System.String))
            .Add("unit", GetType(System.String))
            ' sparetypeid matches the key column of sparetypeDst, and ckid matches that of cksDst,
            ' but no relation enforces either link here.
            .Add("sparetypeid", GetType(System.String))
            ' quantity is a nullable Single, so fractional amounts are allowed and nothing
            ' prevents negative values.
            .Add("quantity", GetType(System.Single))
            .Add("ckid", GetType(System.String))
            .Add("description", GetType(System.String))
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
            .Add("index1", GetType(System.String))
            .Add("index2", GetType(System.String))
            .Add("index3", GetType(System.String))
            .Add("index4", GetType(System.String))
            .Add("index5", GetType(System.String))
        End With
        With mainTable
            ' standid becomes unique and non-null through the key. A second row with the same
            ' standid raises a ConstraintException.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(mainTable)
    End Sub

End Class
