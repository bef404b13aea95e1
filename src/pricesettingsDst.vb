' Defines a DataSet with one "pricesettings" table that maps a settingid to a Decimal settingvalue
' and a punit. The parameterless constructor builds the schema; the serialization constructor
' leaves it to the base DataSet.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class pricesettingsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablepricesettings As Global.System.Data.DataTable
        tablepricesettings = New Global.System.Data.DataTable("pricesettings")
        With tablepricesettings.Columns
            .Add("settingid", GetType(String))
            .Add("settingvalue", GetType(Decimal))
            ' punit is a String here, while askpriceitems and spanzhuangs store punit as Integer.
            .Add("punit", GetType(String))
        End With
        With tablepricesettings
            ' settingid is the sole key, so Rows.Find(settingid) returns at most one setting.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablepricesettings)
    End Sub
    
End Class
