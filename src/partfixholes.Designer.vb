<Serializable(),   _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class partfixholes
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_partholes As System.Data.DataTable
        Dim cols_partholes As System.Data.DataColumnCollection
        Dim c0 As System.Data.DataColumn
        dt_partholes = New System.Data.DataTable("partholes")
        cols_partholes = dt_partholes.Columns
        cols_partholes.Add("typeid", GetType(String))
        cols_partholes.Add("itemid", GetType(Integer))
        cols_partholes.Add("face", GetType(Integer))
        c0 = cols_partholes.Add("hid", GetType(Integer))
        c0.AutoIncrement = true
        c0.AutoIncrementSeed = 1
        c0.AutoIncrementStep = 1
        c0 = Nothing
        cols_partholes.Add("hname", GetType(String))

        cols_partholes = Nothing
        With dt_partholes
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
        End With
        
        MyBase.Tables.Add(dt_partholes)

    End Sub
    
End Class
