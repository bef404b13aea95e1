<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpcbfmainDst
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

        ' Table DataTable : cpcbfmain
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcbfmain"
            .Columns.Add(New Global.System.Data.DataColumn("scrapid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("scrapdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("bfreason", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("maker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("makerdate", GetType(Global.System.DateTime)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("scrapid")}, True))
        End With

        ' Table DataTable : cpcbfitem
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcbfitem"
            .Columns.Add(New Global.System.Data.DataColumn("scrapid", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrementStep = 1
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrement = True
            .Columns.Add(New Global.System.Data.DataColumn("prtcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("quantity", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("pclassid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("description", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("warelocaid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("prtclass", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("bfdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("stype", GetType(Integer)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("scrapid"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
