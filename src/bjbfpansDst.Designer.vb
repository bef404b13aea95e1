<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class bjbfpansDst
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

        ' Table DataTable : bjbfpans
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjbfpans"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("sdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("edate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("checkdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid")}, True))
        End With

        ' Table DataTable : bjbfpanitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjbfpanitems"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("items", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("standid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("actsumcount", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid"), dataSource.Columns("items")}, True))
        End With

    End Sub

#End Region

End Class
