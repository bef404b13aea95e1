Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class cpodbacksDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tablecpodbacks As Global.System.Data.DataTable
        tablecpodbacks = New Global.System.Data.DataTable("cpodbacks")
        With tablecpodbacks.Columns
            .Add("bkcode", GetType(String))
            .Add("projectid", GetType(String))
            .Add("inno", GetType(String))
            .Add("bsdate", GetType(Date))
            .Add("bodcode", GetType(String))
            .Add("arrivedate", GetType(Date))
            .Add("edate", GetType(Date))
            .Add("breason", GetType(String))
            .Add("status", GetType(String))
            .Add("remarks", GetType(String))
            .Add("btype", GetType(Short))
            .Add("outdate", GetType(Date))
            .Add("niname", GetType(String))
            .Add("abbname", GetType(String))
            .Add("address", GetType(String))
            .Add("desc1", GetType(Integer))
            .Add("desc2", GetType(Integer))
        End With
        With tablecpodbacks
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0)}
        End With
        Me.Tables.Add(tablecpodbacks)
        Dim tablecpodbackitems As Global.System.Data.DataTable
        tablecpodbackitems = New Global.System.Data.DataTable("cpodbackitems")
        With tablecpodbackitems.Columns
            .Add("bkcode", GetType(String))
            .Add("itemid", GetType(Integer))
            .Add("prtcode", GetType(String))
            .Add("ctype", GetType(String))
            .Add("returnsum", GetType(Single))
            .Add("returnquality", GetType(String))
            .Add("remarks", GetType(String))
            .Add("isreturn", GetType(Boolean))
            .Add("prtname", GetType(String))
            .Add("prtstd", GetType(String))
            .Add("sffh", GetType(Boolean))
        End With
        With tablecpodbackitems
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(tablecpodbackitems)
    End Sub
    
End Class
