Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisible(False)>  _
Public Class checkitemDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablecheckitem As Global.System.Data.DataTable
        tablecheckitem = New Global.System.Data.DataTable("checkitem")
        With tablecheckitem.Columns
            .Add("checkitemid", GetType(String))
            .Add("checkitemname", GetType(String))
        End With
        With tablecheckitem
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablecheckitem)
    End Sub
    
End Class
