' Defines a DataSet with one "syunfeis" table keyed by did, holding a Decimal minfare, an isfix
' flag and six further Decimal fare columns. The parameterless constructor builds the schema, and
' the serialization constructor defers to the base DataSet.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class syunfeisDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablesyunfeis As Global.System.Data.DataTable
        tablesyunfeis = New Global.System.Data.DataTable("syunfeis")
        With tablesyunfeis.Columns
            .Add("did", GetType(String))
            ' minfare and the fare columns have no default, so unset values are DBNull until
            ' assigned.
            .Add("minfare", GetType(Decimal))
            With .Add("isfix", GetType(Boolean))
            End With
            .Add("jfare", GetType(Decimal))
            .Add("mfare", GetType(Decimal))
            .Add("yfare", GetType(Decimal))
            .Add("tfare", GetType(Decimal))
            .Add("dfare", GetType(Decimal))
            .Add("diaofare", GetType(Decimal))
        End With
        With tablesyunfeis
            ' did is the only key column, giving one fare row per did, found with Rows.Find(did).
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablesyunfeis)
    End Sub
    
End Class
