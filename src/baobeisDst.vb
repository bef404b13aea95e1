''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class baobeisDst
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Normal construction builds the single baobeis table; the serialization constructor below
    ''' relies on the stream instead.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' BuildDataTables is skipped here, because the restored set already contains baobeis and a
        ' second table of that name would be rejected.
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("baobeis")
        With dt.Columns
            .Add(("bbid"), GetType(String))
            .Add(("custid"), GetType(String))
            .Add(("shenbaoren"), GetType(String))
            .Add(("shenbaodates"), GetType(Date))
            .Add(("fillman"), GetType(String))
            .Add(("filldates"), GetType(Date))
            .Add(("status"), GetType(Integer))
            .Add(("caidingren"), GetType(String))
            .Add(("caidingdates"), GetType(Date))
            .Add(("caidingremarks"), GetType(String))
            .Add(("dianming"), GetType(String))
            .Add(("baobeiremarks"), GetType(String))
        End With
        With dt
            ' bbid is the only key, so it must be present and unique. No column has a default, so
            ' every other field starts as DBNull.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
