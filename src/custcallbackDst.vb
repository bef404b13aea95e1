''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class custcallbackDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    ''' <summary>
    ''' Deserialization path: custcallback comes back from the stream, so the schema is not rebuilt.
    ''' </summary>
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("custcallback")
        With dt.Columns
            .Add(("callbackid"), GetType(String))
            .Add(("custid"), GetType(String))
            .Add(("callbackname"), GetType(String))
            .Add(("callbacktypeid"), GetType(String))
            .Add(("callbackmodeid"), GetType(String))
            .Add(("callbackdates"), GetType(Date))
            .Add(("fillname"), GetType(String))
            .Add(("filldates"), GetType(Date))
            .Add(("callbackcontent"), GetType(String))
        End With
        With dt
            ' The key is callbackid plus custid, so the same callbackid may repeat for different
            ' customers. callbacktypeid and callbackmodeid are not bound to any other table by a
            ' constraint in this set.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
