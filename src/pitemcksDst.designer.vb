<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class pitemcksDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_pitemcks As System.Data.DataTable
        Dim cols_pitemcks As System.Data.DataColumnCollection
        dt_pitemcks = New System.Data.DataTable("pitemcks")
        cols_pitemcks = dt_pitemcks.Columns
        cols_pitemcks.Add("projectid", GetType(String))
        cols_pitemcks.Add("itemid", GetType(String))
        cols_pitemcks.Add("ckid", GetType(String))
        cols_pitemcks.Add("warelocaid", GetType(String))
        cols_pitemcks.Add("remarks", GetType(String))

        cols_pitemcks = Nothing
        dt_pitemcks.PrimaryKey = New DataColumn() {dt_pitemcks.Columns("projectid"), dt_pitemcks.Columns("itemid")}
        
        
        MyBase.Tables.Add(dt_pitemcks)
        
    End Sub
    
End Class
