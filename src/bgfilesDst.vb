' Defines a DataSet holding a single "bgfiles" table whose rows are keyed by fileid together with
' odcode. The parameterless constructor builds the schema, and the serialization constructor
' relies on the base class to restore it.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class bgfilesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablebgfiles As Global.System.Data.DataTable
        tablebgfiles = New Global.System.Data.DataTable("bgfiles")
        With tablebgfiles.Columns
            .Add("fileid", GetType(String))
            .Add("odcode", GetType(String))
            .Add("filename", GetType(String))
            .Add("filepath", GetType(String))
            .Add("sdate", GetType(Date))
            .Add("istrans", GetType(Boolean))
        End With
        With tablebgfiles
            ' The key is the pair fileid, odcode by column position, so one fileid may appear once
            ' per odcode; setting PrimaryKey also makes both columns reject DBNull.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tablebgfiles)
    End Sub
    
End Class
