<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class holeparmas
    Inherits System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt_parmas As System.Data.DataTable
        Dim cols_parmas As System.Data.DataColumnCollection
        Dim c4 As System.Data.DataColumn
        Dim c5 As System.Data.DataColumn
        Dim c6 As System.Data.DataColumn
        Dim c7 As System.Data.DataColumn
        dt_parmas = New System.Data.DataTable("parmas")
        cols_parmas = dt_parmas.Columns
        cols_parmas.Add("hname", GetType(String))
        c4 = cols_parmas.Add("GAN_SD", GetType(Decimal))
        c4.AllowDBNull = false
        c4.DefaultValue=34
        c4 = Nothing
        c5 = cols_parmas.Add("GAN_ZJ", GetType(Decimal))
        c5.AllowDBNull = false
        c5.DefaultValue=8
        c5 = Nothing

        c4 = cols_parmas.Add("GAN_SD1", GetType(Decimal))
        c4.AllowDBNull = false
        c4.DefaultValue = 12
        c4 = Nothing
        c5 = cols_parmas.Add("GAN_ZJ1", GetType(Decimal))
        c5.AllowDBNull = false
        c5.DefaultValue = 10
        c5 = Nothing
        c6 = cols_parmas.Add("KOU_ZJ", GetType(Decimal))
        c6 = Nothing
        c7 = cols_parmas.Add("KOU_BJ", GetType(Decimal))
        c7 = Nothing

        c6 = cols_parmas.Add("KOU_SD_18", GetType(Decimal))
        c6 = Nothing
        c6 = cols_parmas.Add("KOU_SD_16", GetType(Decimal))
        c6 = Nothing
        c6 = cols_parmas.Add("KOU_SD_MIN16", GetType(Decimal))
        c6 = Nothing
        c6 = cols_parmas.Add("KOU_SD_25", GetType(String))
        c6 = Nothing
        c7 = cols_parmas.Add("lineone", GetType(Boolean))
        c7.AllowDBNull = false
        c7.DefaultValue=1
        c7 = Nothing
        cols_parmas = Nothing
        With dt_parmas
            .PrimaryKey = New DataColumn() {.Columns(0)}
        End With
        
        MyBase.Tables.Add(dt_parmas)


        dt_parmas = New System.Data.DataTable("hmaters")
        cols_parmas = dt_parmas.Columns
        cols_parmas.Add("hname", GetType(String))
        c4 = cols_parmas.Add("materid", GetType(String))
        c4.AllowDBNull = false
        c4.DefaultValue = ""
        c4 = Nothing
        c5 = cols_parmas.Add("ct", GetType(Decimal))
        c5.AllowDBNull = false
        c5.DefaultValue = 1
        c5 = Nothing
        cols_parmas.Add("banhou", GetType(String))

        cols_parmas = Nothing
        With dt_parmas
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        MyBase.Tables.Add(dt_parmas)
    End Sub
    
End Class
