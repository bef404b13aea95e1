' Defines a DataSet with one "men1spprices" table keyed by materstr, each row holding keys, an
' isjizhun flag and two Decimal prices. The parameterless constructor builds the schema, and the
' serialization constructor lets the base DataSet restore it.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class men1sppricesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablemenspprices As Global.System.Data.DataTable
        tablemenspprices = New Global.System.Data.DataTable("men1spprices")
        With tablemenspprices.Columns
            .Add("materstr", GetType(String))
            .Add("keys", GetType(String))
            .Add("isjizhun", GetType(Boolean))
            .Add("jprice", GetType(Decimal))
            .Add("jprice1", GetType(Decimal))
        End With
        With tablemenspprices
            ' Only materstr is keyed, so two rows with the same materstr but different keys values
            ' still collide.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablemenspprices)
    End Sub
    
End Class
