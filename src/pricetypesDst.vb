' Defines a DataSet with one "pricetypes" table pairing a ptypeid with remarks. The parameterless
' constructor builds it, and the serialization constructor lets the base DataSet restore it.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class pricetypesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablepricetypes As Global.System.Data.DataTable
        tablepricetypes = New Global.System.Data.DataTable("pricetypes")
        With tablepricetypes.Columns
            .Add("ptypeid", GetType(String))
            .Add("remarks", GetType(String))
        End With
        With tablepricetypes
            ' ptypeid is the key, so each price type appears once and cannot be DBNull.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablepricetypes)
    End Sub
    
End Class
