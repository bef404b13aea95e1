' Builds one "gcpipocust" table whose integer key custno is generated by the table itself,
' followed by string contact columns.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class gcpipocustDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()

        Dim gcpipocustTable As DataTable = New DataTable("gcpipocust")
        With gcpipocustTable.Columns
            ' With seed 1 and step 1, rows created in a fresh instance get custno 1, 2, 3 and so
            ' on. The count lives in this DataTable alone, so two separate instances both start at
            ' 1 and can produce the same custno.
            With .Add("custno", GetType(System.Int32))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("region", GetType(System.String))
            .Add("custtype", GetType(System.String))
            .Add("custname", GetType(System.String))
            .Add("zhname", GetType(System.String))
            .Add("postion", GetType(System.String))
            .Add("tel", GetType(System.String))
            .Add("email", GetType(System.String))
            .Add("address", GetType(System.String))
            .Add("postcodal", GetType(System.String))
            .Add("remarks", GetType(System.String))
        End With
        With gcpipocustTable
            ' The generated custno is the key, so it is non-null and unique. Supplying an explicit
            ' custno that is already in use raises a ConstraintException.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(gcpipocustTable)
    End Sub

End Class
