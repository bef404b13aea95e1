' Defines a DataSet with one "menspprices" table keyed by materstr, each row holding keys, an
' isjizhun flag and two Decimal prices. The parameterless constructor builds it, and the
' serialization constructor restores it through the base class.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class mensppricesDst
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
        tablemenspprices = New Global.System.Data.DataTable("menspprices")
        With tablemenspprices.Columns
            .Add("materstr", GetType(String))
            .Add("keys", GetType(String))
            .Add("isjizhun", GetType(Boolean))
            .Add("jprice", GetType(Decimal))
            .Add("zprice", GetType(Decimal))
        End With
        With tablemenspprices
            ' Keying on materstr only means a second row for the same materstr throws a
            ' ConstraintException, whatever its keys value.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablemenspprices)
    End Sub
    
End Class
