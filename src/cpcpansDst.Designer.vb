<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpcpansDst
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

        ' Table DataTable : cpcpans
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcpans"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("sdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("edate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("checkdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("kwid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("maker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("boxtype", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("btype", GetType(Integer)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid")}, True))
        End With

        ' Table DataTable : cpcpanitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcpanitems"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrement = True
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrementStep = 1
            .Columns.Add(New Global.System.Data.DataColumn("odcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("departmentid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("tct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("btype", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("cgindate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("cgname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("cgkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("tmindate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("tmname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("tmkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("wjindate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("wjname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("wjkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("fdindate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("fdname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("fdkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("qtindate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("qtname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("qtkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
