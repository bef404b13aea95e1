<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class bjcinprtsDst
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

        ' Table DataTable : bjcinprts
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjcinprts"
            .Columns.Add(New Global.System.Data.DataColumn("inno", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("pono", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("supsid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("currencyid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("btype", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("arrvdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("otherfares", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("totalsum", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("indate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("workshop", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("inno")}, True))
        End With

        ' Table DataTable : bjcinitems
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjcinitems"
            .Columns.Add(New Global.System.Data.DataColumn("inno", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("poitem", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("yuct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("ct", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("orgprice", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("netprice", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("uprice", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("netsum", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("tsum", GetType(Double)))
            .Columns.Add(New Global.System.Data.DataColumn("standid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("quantity", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("remarks", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("inno"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
