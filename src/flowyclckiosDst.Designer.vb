<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")> _
Public Class flowyclckiosDst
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

        ' Table DataTable : flowyclckios
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "flowyclckios"
            .Columns.Add(New Global.System.Data.DataColumn("bcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("runfrm", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("oldstatus", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("bstatus", GetType(String)))
            dataSource.Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            .Columns("itemid").AutoIncrementStep = 1
            .Columns("itemid").AutoIncrementSeed = 1
            .Columns("itemid").AutoIncrement = True
            .Columns.Add(New Global.System.Data.DataColumn("frmtype", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("description", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("readmsg", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("preuser", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("sdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("onlymarker", GetType(Boolean)))
            .Columns.Add(New Global.System.Data.DataColumn("marker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("readstatus", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("reader", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("readdate", GetType(Global.System.DateTime)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("bcode"), dataSource.Columns("runfrm"), dataSource.Columns("oldstatus"), dataSource.Columns("bstatus"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
