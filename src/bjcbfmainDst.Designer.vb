<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"), _
 Global.System.ComponentModel.DesignTimeVisible(False)> _
Public Class bjcbfmainDst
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

        ' Table DataTable : bjcbfmain
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjcbfmain"
            .Columns.Add(New Global.System.Data.DataColumn("sid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("status", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("scrapdate", GetType(Global.System.DateTime)))
            .Columns.Add(New Global.System.Data.DataColumn("ckid", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("sid")}, True))
        End With

        ' Table DataTable : bjcbfitem
        dataSource = New Global.System.Data.DataTable
        Tables.Add(dataSource)
        With dataSource
            .TableName = "bjcbfitem"
            .Columns.Add(New Global.System.Data.DataColumn("sid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("itemid", GetType(Integer)))
            .Columns.Add(New Global.System.Data.DataColumn("standid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("quantity", GetType(Single)))
            .Columns.Add(New Global.System.Data.DataColumn("planid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("sparetypeid", GetType(String)))
            .Columns.Add(New Global.System.Data.DataColumn("scrapremark", GetType(String)))
            .Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {dataSource.Columns("sid"), dataSource.Columns("itemid")}, True))
        End With

    End Sub

#End Region

End Class
