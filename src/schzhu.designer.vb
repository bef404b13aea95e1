<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class schzhu
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_holesels As System.Data.DataTable
        Dim cols_holesels As System.Data.DataColumnCollection
        dt_holesels = New System.Data.DataTable("holesels")
        cols_holesels = dt_holesels.Columns
        With cols_holesels.Add("gtype", GetType(String))
            .AllowDBNull = false
            .DefaultValue="所有柜体"
        End With

        With cols_holesels.Add("ltype", GetType(String))
            .AllowDBNull = false
            .DefaultValue="None"
        End With

        With cols_holesels.Add("key", GetType(String))
            .DefaultValue=""
        End With
        With cols_holesels.Add("partangle", GetType(String))
            .AllowDBNull = false
            .DefaultValue="All"
        End With
        With cols_holesels.Add("face", GetType(String))
            .AllowDBNull = false
            .DefaultValue="None"
        End With
        With cols_holesels.Add("onlyzhudong", GetType(Boolean))
            .AllowDBNull = false
            .DefaultValue=0
        End With
        
        cols_holesels = Nothing
        With dt_holesels
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4)}
        End With
        
        MyBase.Tables.Add(dt_holesels)
        
        Dim dt_conns As System.Data.DataTable
        Dim cols_conns As System.Data.DataColumnCollection
        dt_conns = New System.Data.DataTable("smrules")
        cols_conns = dt_conns.Columns

        cols_conns.Add("gtype", GetType(String))
        cols_conns.Add("ltype", GetType(String))
        cols_conns.Add("key", GetType(String))
        
        cols_conns.Add("partangle", GetType(String))

        cols_conns.Add("face", GetType(String))

        cols_conns.Add("minx",GetType(Integer))
        cols_conns.Add("maxx", GetType(Integer))
        cols_conns.Add("dafa", GetType(String))
        cols_conns.Add("zuhe", GetType(String))


        With cols_conns.Add("midzuhe", GetType(String))
            .AllowDBNull = false
            .DefaultValue = "NONE"
        End With

        cols_conns.Add("ct", GetType(Integer))
        With cols_conns.Add("midct",GetType(Integer))
            .allowdbnull=false
            .defaultvalue=0
        end with

        cols_conns.Add("zhukong", GetType(String))
        cols_conns.Add("fukong", GetType(String))
        With cols_conns.Add("BorderMargin", GetType(Decimal))
            .AllowDBNull = false
            .DefaultValue=44
        End With
        With cols_conns.Add("hBorderMargin", GetType(Decimal))
            .AllowDBNull = false
            .DefaultValue = 20
        End With
        With cols_conns.Add("birang", GetType(Decimal))
            .AllowDBNull = false
            .DefaultValue = 20
        End With
        With cols_conns.Add("junfen", GetType(Boolean))
            .AllowDBNull = false
            .DefaultValue = 1
        End With
        cols_conns = Nothing
        With dt_conns
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3), .Columns(4), .Columns(5), .Columns(6)}
        End With
        
        MyBase.Tables.Add(dt_conns)
        
    End Sub
    
End Class
