<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class bjcpansDst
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

        ' Table DataTable : bjcpans
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjcpans"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("sdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("edate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("checkdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid")}, True))
        End With

        ' Table DataTable : bjcpanitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjcpanitems"
            .Columns.Add(New Global.System.Data.DataColumn("panid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("standid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("ct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("uprice", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("ct1", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("uprice1", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("actsumcount", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("mumater", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("panid"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
