'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class odpartsDst
    Inherits DataSet
    
    ''' <summary>
    ''' A fresh instance gets its table from BuildDataTables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    ''' <summary>
    ''' Deserialization restores the schema from the payload.
    ''' </summary>
    Public Sub New(ByVal info As  _
                Runtime.Serialization.SerializationInfo, ByVal context As  _
                Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    ''' <summary>
    ''' Builds one row per part: length and width are Strings, while ct is a Single count.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("odparts")
        With tbl.Columns
            .Add("odcode", GetType(String))
            ' itemid is generated as 1, 2, 3 and so on, with one counter for the whole table
            ' rather than one per odcode.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("mpsno", GetType(String))
            .Add("wkid", GetType(String))
            .Add("prtcode", GetType(String))
            .Add("prtname1", GetType(String))
            .Add("typid", GetType(String))
            .Add("length", GetType(String))
            .Add("width", GetType(String))
            .Add("ct", GetType(Single))
            .Add("ftm", GetType(String))
            .Add("mtlid", GetType(String))
            .Add("mtlname", GetType(String))
            .Add("remarks", GetType(String))
        End With
        With tbl
            ' odcode plus the generated itemid forms the key, so callers set only odcode to add a
            ' row.
            .PrimaryKey = New DataColumn() { _
                        .Columns(0), _
                        .Columns(1) _
                        }
        End With
        Me.Tables.Add(tbl)
    End Sub
    
End Class
