<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class projectinfosDst
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim dt_projectinfos As System.Data.DataTable
        Dim cols_projectinfos As System.Data.DataColumnCollection
        dt_projectinfos = New System.Data.DataTable("projectinfos")
        cols_projectinfos = dt_projectinfos.Columns
        cols_projectinfos.Add("projectid", GetType(String))
        cols_projectinfos.Add("isjiaji", GetType(Boolean))
        cols_projectinfos.Add("jine", GetType(Decimal))
        cols_projectinfos.Add("xiangmujingli", GetType(String))
        cols_projectinfos.Add("tel", GetType(String))
        cols_projectinfos.Add("bno", GetType(String))
        cols_projectinfos = Nothing

        dt_projectinfos.PrimaryKey = New DataColumn() {dt_projectinfos.Columns("projectid")}

        MyBase.Tables.Add(dt_projectinfos)

    End Sub

End Class
