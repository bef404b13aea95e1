'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class odmatersDst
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
    ''' itemid and pitemid are String here, while itemid1 is the only generated Integer column.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim tbl As New DataTable("odmaters")
        With tbl.Columns
            .Add("odcode", GetType(String))
            .Add("itemid", GetType(String))
            .Add("pitemid", GetType(String))
            .Add("wkid", GetType(String))
            .Add("materid", GetType(String))
            ' New rows get itemid1 values 1, 2, 3 and so on, one counter for the whole table.
            With .Add("itemid1", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            .Add("unitct", GetType(Single))
            .Add("stype", GetType(Integer))  '所属类型
            .Add("remarks", GetType(String))
        End With
        With tbl
            ' All six leading columns form the key, from odcode through itemid1. Because itemid1
            ' is generated, new rows are unique even when the five text columns repeat.
            .PrimaryKey = New DataColumn() { _
                        .Columns(0), _
                        .Columns(1), _
                        .Columns(2), _
                        .Columns(3), _
                        .Columns(4), _
                        .Columns(5) _
                        }
        End With
        Me.Tables.Add(tbl)
    End Sub
    
End Class
