''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class houseinfosDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization path: houseinfos comes from the stream, so the schema is not rebuilt.
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Builds one table of fourteen columns with only a primary key. There are no defaults,
    ''' counters or extra non-null rules, so every non-key field starts as DBNull.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("houseinfos")
        With dt.Columns
            .Add(("houseid"), GetType(String))
            .Add(("housename"), GetType(String))
            .Add(("housecode"), GetType(String))
            .Add(("households"), GetType(Integer))
            .Add(("thishouseholds"), GetType(Integer))
            .Add(("developers"), GetType(String))
            .Add(("openingtime"), GetType(Date))
            .Add(("otherstime"), GetType(Date))
            .Add(("propertycompany"), GetType(String))
            .Add(("propertytel"), GetType(String))
            .Add(("propertycontacts"), GetType(String))
            .Add(("regionid"), GetType(String))
            .Add(("address"), GetType(String))
            .Add(("remarks"), GetType(String))
        End With
        With dt
            ' houseid is the sole key, so it must be unique and non-null. regionid is not tied to
            ' any other table by a constraint.
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
