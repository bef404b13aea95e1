<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpbfpansDst
    Inherits Global.System.Data.DataSet

    Sub New()
        MyBase.New()
        Me.BuildDataTables()
    End Sub

    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

#Region "Designer properties and methods"

    Private Sub BuildDataTables()

        Dim dataSource As Global.System.Data.DataTable

        ' Table DataTable : cpbfpans
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpbfpans"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("sdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("edate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("checkdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("maker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("makerdate", GetType(Global.System.DateTime)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid")}, True))
        End With

        ' Table DataTable : cpbfpanitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpbfpanitems"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrementStep = 1
            .Columns("itemid").AutoIncrement = True
            .Columns.Add(New Global.System.Data.DataColumn("prtcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("actsumcount", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
