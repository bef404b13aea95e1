<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpcinprtsDst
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

        ' Table DataTable : cpcinprts
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcinprts"
            .Columns.Add(New Global.System.Data.DataColumn("inno", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("btype", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("zzkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("tmkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("wjkw", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("indate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("marker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("markedate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("inno")}, True))
        End With

        ' Table DataTable : cpcinitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpcinitems"
            .Columns.Add(New Global.System.Data.DataColumn("inno", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrementStep = 1
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrement = True
            .Columns.Add(New Global.System.Data.DataColumn("kwid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("indate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("boxno", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("boxtype", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("guino", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("guiname", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("bzno", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("qt", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("unit", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("wujin", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("checking", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("inbox", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("inware", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("setting", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("getting", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(Boolean)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("zxitem", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("odcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("iserror", GetType(Boolean)))
            .Columns.Add(New Global.System.Data.DataColumn("js", GetType(Single)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("inno"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
