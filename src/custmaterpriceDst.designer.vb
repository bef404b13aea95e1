<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class custmaterpriceDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_custmaterprice As System.Data.DataTable
        Dim cols_custmaterprice As System.Data.DataColumnCollection
        dt_custmaterprice = New System.Data.DataTable("custmaterprice")
        cols_custmaterprice = dt_custmaterprice.Columns
        cols_custmaterprice.Add("projectid", GetType(String))
        cols_custmaterprice.Add("materid", GetType(String))
        cols_custmaterprice.Add("gsprice", GetType(Decimal))
        cols_custmaterprice.Add("mbprice", GetType(Decimal))
        cols_custmaterprice.Add("bbprice", GetType(Decimal))
        cols_custmaterprice.Add("uprice", GetType(Decimal))
        cols_custmaterprice.Add("remarks", GetType(String))
        cols_custmaterprice = Nothing
        dt_custmaterprice.PrimaryKey = New DataColumn() {dt_custmaterprice.Columns("projectid"), dt_custmaterprice.Columns("materid")}
        
        MyBase.Tables.Add(dt_custmaterprice)
        
    End Sub
    
End Class
