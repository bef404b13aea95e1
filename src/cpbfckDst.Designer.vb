<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpbfckDst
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

        ' Table DataTable : cpbfck
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpbfck"
            .Columns.Add(New Global.System.Data.DataColumn("outno", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("kwid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("outdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("cbussiness", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("maker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("makerdate", GetType(Global.System.DateTime)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("outno")}, True))
        End With

        ' Table DataTable : cpbfckitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpbfckitems"
            .Columns.Add(New Global.System.Data.DataColumn("outno", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrement = True
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrementStep = 1
            .Columns.Add(New Global.System.Data.DataColumn("prtcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("prtname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("bfprice", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("quantity", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("outno"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
