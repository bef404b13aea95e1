' Defines a DataSet with one "spanzhuangs" table keyed by keyid, holding a punit, a minsum and a
' uprice, plus an istemp flag. The parameterless constructor builds it; the serialization
' constructor restores it through the base class.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class spanzhuangsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablespanzhuangs As Global.System.Data.DataTable
        tablespanzhuangs = New Global.System.Data.DataTable("spanzhuangs")
        With tablespanzhuangs.Columns
            .Add("keyid", GetType(String))
            .Add("punit", GetType(Integer))
            .Add("minsum", GetType(Decimal))
            .Add("uprice", GetType(Decimal))
            .Add("istemp", GetType(Boolean))
        End With
        With tablespanzhuangs
            ' keyid alone is the key, so a keyid has one punit, minsum and uprice combination; a
            ' duplicate keyid throws a ConstraintException.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablespanzhuangs)
    End Sub
    
End Class
