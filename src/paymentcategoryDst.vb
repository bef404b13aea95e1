''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class paymentcategoryDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization path: paymentcategory is restored from the stream, so it is not built
        ' again.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("paymentcategory")
        With dt.Columns
            .Add(("categoryid"), GetType(String))
            .Add(("categoryname"), GetType(String))
            .Add(("istrue"), GetType(Boolean))
            .Add(("remarks"), GetType(String))
        End With
        With dt
            ' categoryid alone is the key. custreceivableitems also has a categoryid column, but
            ' no constraint links the two.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
