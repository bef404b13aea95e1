''' <summary>
'''btbpsDst
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class btbpsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        ' The table is named gyparts, not btbps, so code that reads it from the set must use that
        ' name.
        Dim dt As DataTable = New DataTable("gyparts")
        With dt.Columns
            .Add(("typeid"), GetType(String))
            .Add(("version"), GetType(String))
            ' itemid has no counter here, so callers must supply it; as part of the key it cannot
            ' be null.
            .Add(("itemid"), GetType(Integer))
            .Add(("gytypeid"), GetType(String))
            .Add(("gyname"), GetType(String))
            .Add(("parentid"), GetType(String))
            .Add(("remarks"), GetType(String))
            .Add(("angle"), GetType(Integer))
            .Add(("materid"), GetType(String))
        End With
        With dt
            ' The key is typeid, version and itemid, picked by position, so the order of the first
            ' three columns must stay as it is.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
