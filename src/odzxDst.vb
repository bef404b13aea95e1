'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class odzxDst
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
    ''' Builds one row per packing entry: btype is a Short, qt is a Single, and the other detail
    ''' columns are Strings.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("odzx")
        With tbl.Columns
            .Add("odcode", GetType(String))
            ' itemid counts 1, 2, 3 and so on for the whole table. Rows loaded with explicit
            ' itemid values keep those values.
            With .Add("itemid", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("btype", GetType(Short))
            .Add("boxno", GetType(String))
            .Add("boxtype", GetType(String))
            .Add("guino", GetType(String))
            .Add("guiname", GetType(String))
            .Add("bzno", GetType(String))
            .Add("qt", GetType(Single))
            .Add("unit", GetType(String))
            .Add("wujin", GetType(String))
            .Add("checking", GetType(String))
            .Add("inbox", GetType(String))
            .Add("inware", GetType(String))
            .Add("setting", GetType(String))
            .Add("getting", GetType(String))
            .Add("remarks", GetType(String))

        End With
        With tbl
            ' The key is odcode plus itemid, so new rows under the same odcode are still told
            ' apart by the generated itemid.
            .PrimaryKey = New DataColumn() { _
                        .Columns(0), _
                        .Columns(1) _
                        }
        End With
        Me.Tables.Add(tbl)
    End Sub
    
End Class
