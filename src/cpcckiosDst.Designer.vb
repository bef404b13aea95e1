<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpcckiosDst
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

        ' Table DataTable : cpcckios
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcckios"
            .Columns.Add(New Global.System.Data.DataColumn("iono", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("frmtype", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("departmentid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("indate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("outdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("settype", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("maker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("makerdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("readerdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("sdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("custid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("lreason", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("prtto", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("isshenhe", GetType(Boolean)))
            .Columns.Add(New Global.System.Data.DataColumn("btype", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("cbussiness", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("curdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("iono")}, True))
        End With

        ' Table DataTable : cpcioitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcioitems"
            .Columns.Add(New Global.System.Data.DataColumn("iono", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrement = True
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrementStep = 1
            .Columns.Add(New Global.System.Data.DataColumn("kwid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("tsum", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("prtname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("cursumcount", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("actsumcount", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("odcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ct1", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("ykjs", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("ykts", GetType(Single)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("iono"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
