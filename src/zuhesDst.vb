' Defines a DataSet with one "zuhes" table keyed by keyid, each row holding keyid1, keyid2, an
' Integer gongxu and a Decimal anzhuang. The parameterless constructor builds it; the
' serialization constructor restores it through the base class.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class zuhesDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablezuhes As Global.System.Data.DataTable
        tablezuhes = New Global.System.Data.DataTable("zuhes")
        With tablezuhes.Columns
            .Add("keyid", GetType(String))
            .Add("keyid1", GetType(String))
            .Add("keyid2", GetType(String))
            .Add("gongxu", GetType(Integer))
            .Add("anzhuang", GetType(Decimal))
        End With
        With tablezuhes
            ' Only keyid is keyed; keyid1 and keyid2 are not, so two rows with the same keyid
            ' collide even when those differ.
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablezuhes)
    End Sub
    
End Class
