''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class crmcontrolsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' Deserialization path: the base class restores crmcontrols, so BuildDataTables must not run
    ''' again here.
    ''' </summary>
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("crmcontrols")
        With dt.Columns
            .Add(("crmcontrolsid"), GetType(String))
            .Add(("crmcontrolsname"), GetType(String))
            .Add(("crmcontrolstext"), GetType(String))
            .Add(("description"), GetType(String))
            .Add(("isend"), GetType(Boolean))
            .Add(("grade"), GetType(Integer))
            .Add(("parentid"), GetType(String))
        End With
        With dt
            ' crmcontrolsid is the only key. parentid and grade are plain columns with no relation
            ' back to the key, so the set never checks that a parent row exists.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
