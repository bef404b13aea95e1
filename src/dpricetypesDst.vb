' Defines a DataSet with one two-column table, "dpricetypes", pairing a departmentid with a
' pricetype string. The parameterless constructor builds it, and the serialization constructor
' lets the base class restore it.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class dpricetypesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tabledpricetypes As Global.System.Data.DataTable
        tabledpricetypes = New Global.System.Data.DataTable("dpricetypes")
        With tabledpricetypes.Columns
            .Add("departmentid", GetType(String))
            .Add("pricetype", GetType(String))
        End With
        With tabledpricetypes
            ' Keying on departmentid alone allows one pricetype per department; a second row for
            ' the same id throws a ConstraintException.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tabledpricetypes)
    End Sub
    
End Class
