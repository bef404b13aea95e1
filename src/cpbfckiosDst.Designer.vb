<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class cpbfckiosDst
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

        ' Table DataTable : cpbfckios
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpbfckios"
            .Columns.Add(New Global.System.Data.DataColumn("iono", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("lreason", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("checkdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("btype", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("zmdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("maker", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("makerdate", GetType(Global.System.DateTime)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("iono")}, True))
        End With

        ' Table DataTable : cpbfioitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "cpbfioitems"
            .Columns.Add(New Global.System.Data.DataColumn("iono", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("prtcode", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("tsum", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("curcun", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("actcun", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("iono"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
