<System.ComponentModel.DesignTimeVisible(false),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class ppaikonglineDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildTables
    End Sub
    
    Private Sub BuildTables()
        Dim ppaikongline As System.Data.DataTable
        ppaikongline=New System.Data.DataTable("ppaikongline")
        ppaikongline.Columns.Add("barcode",GetType(String))
        ppaikongline.Columns.Add("facetype",GetType(String))
        ppaikongline.Columns.Add("lineId",GetType(String))
        ppaikongline.Columns.Add("conntype",GetType(String))
        ppaikongline.Columns.Add("startX",GetType(Decimal))
        ppaikongline.Columns.Add("startY",GetType(Decimal))
        ppaikongline.Columns.Add("stopX",GetType(Decimal))
        ppaikongline.Columns.Add("stopY",GetType(Decimal))
        ppaikongline.Columns.Add("linkedLineId",GetType(String))
        ppaikongline.Columns.Add("linkedBarCode",GetType(String))
        With ppaikongline.Columns.Add("AllowDrawRule",GetType(Boolean))
            .allowdbnull=false
            .DefaultValue=1
        End With

        ppaikongline.Columns.Add("projectid",GetType(String))
        ppaikongline.Columns.Add("itemid",GetType(String))

        ppaikongline.PrimaryKey=New System.Data.DataColumn() {ppaikongline.Columns(0),ppaikongline.Columns(1),ppaikongline.Columns(2)}
        
        MyBase.Tables.Add(ppaikongline)
        ppaikongline=New System.Data.DataTable("ppaikonghole")
        ppaikongline.Columns.Add("barcode",GetType(String))
        ppaikongline.Columns.Add("facetype",GetType(String))
        ppaikongline.Columns.Add("lineId",GetType(String))
        ppaikongline.Columns.Add("holeId",GetType(String))
        ppaikongline.Columns.Add("holeDiameter",GetType(Decimal))
        ppaikongline.Columns.Add("holeX",GetType(Decimal))
        ppaikongline.Columns.Add("holeY",GetType(Decimal))
        ppaikongline.Columns.Add("linkedHoleId",GetType(String))        
        ppaikongline.PrimaryKey=New System.Data.DataColumn() {ppaikongline.Columns(0),ppaikongline.Columns(1),ppaikongline.Columns(2),ppaikongline.Columns(3)}
        
        MyBase.Tables.Add(ppaikongline)
    End Sub
    
End Class
