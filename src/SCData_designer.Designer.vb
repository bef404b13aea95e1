<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class ckscoketDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_ckscoket As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_ckscoket = New Global.System.Data.DataTable("ckscoket")
        tColumns = tTable_ckscoket.Columns
        tColumns.Add("ckid", GetType(String))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("xiancun", GetType(Single))
        tColumns.Add("uprice", GetType(Double))
        tColumns.Add("tipei", GetType(Single))
        tColumns.Add("zaijian", GetType(Single))
        tColumns.Add("zaitu", GetType(Single))
        tColumns.Add("zaizhi", GetType(Single))
        tColumns.Add("yuyueed", GetType(Single))
        tColumns.Add("guihua", GetType(Single))
        tColumns.Add("isckct", GetType(Single))
        tColumns = Nothing
        With tTable_ckscoket
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("ckid"), .Columns("materid")}
        End With
        Me.Tables.Add(tTable_ckscoket)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class ddpsqsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_ddpsqs As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_ddpsqs = New Global.System.Data.DataTable("ddpsqs")
        tColumns = tTable_ddpsqs.Columns
        tColumns.Add("psqno", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("closedate", GetType(Date))
        tColumns.Add("btype", GetType(Integer))
        tColumns.Add("bdanju", GetType(String))
        tColumns.Add("isnotax", GetType(Boolean))
        tColumns.Add("isbenbi", GetType(Boolean))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("odcode", GetType(String))
        tColumns.Add("remarks", GetType(String))
        tColumns.Add("maker", GetType(String))
        tColumns.Add("closed", GetType(Boolean))
        tColumn = tColumns.Add("rongyu", GetType(Double))
        tColumn.AllowDBNull = false
        tColumn.DefaultValue = 0
        tColumn = Nothing
        tColumns = Nothing
        With tTable_ddpsqs
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("psqno")}
        End With
        Me.Tables.Add(tTable_ddpsqs)
        tTable_ddpsqs = New Global.System.Data.DataTable("ddpsqitems")
        tColumns = tTable_ddpsqs.Columns
        tColumns.Add("psqno", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrementStep = 1
        tColumn.AutoIncrement = true
        tColumn = Nothing
        tColumns.Add("ct", GetType(Decimal))
        tColumns.Add("currencyid", GetType(String))
        tColumns.Add("orgprice", GetType(Double))
        tColumns.Add("netprice", GetType(Double))
        tColumns.Add("uprice", GetType(Double))
        tColumns.Add("rid", GetType(String))
        tColumns.Add("tsum1", GetType(Double))
        tColumns.Add("supsid", GetType(String))
        tColumns.Add("needdate", GetType(Date))
        tColumns.Add("advdate", GetType(Date))
        tColumns.Add("delaydays", GetType(Integer))
        tColumns.Add("bdanju", GetType(String))
        tColumns.Add("bdanju1", GetType(String))
        tColumns.Add("breason", GetType(String))
        tColumns.Add("btype", GetType(Integer))
        tColumns.Add("namestr", GetType(String))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("requistdate", GetType(Date))
        tColumns.Add("pono", GetType(String))
        tColumns.Add("remarks", GetType(String))
        tColumns.Add("isflag", GetType(Integer))
        tColumns = Nothing
        With tTable_ddpsqs
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("psqno"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_ddpsqs)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowbjcoutsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_flowbjcouts As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_flowbjcouts = New Global.System.Data.DataTable("flowbjcouts")
        tColumns = tTable_flowbjcouts.Columns
        tColumns.Add("bcode", GetType(String))
        tColumns.Add("runfrm", GetType(String))
        tColumns.Add("oldstatus", GetType(String))
        tColumns.Add("bstatus", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrementStep = 1
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrement = true
        tColumn = Nothing
        tColumns.Add("frmtype", GetType(String))
        tColumns.Add("description", GetType(String))
        tColumns.Add("readmsg", GetType(String))
        tColumns.Add("preuser", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("onlymarker", GetType(Boolean))
        tColumns.Add("marker", GetType(String))
        tColumns.Add("readstatus", GetType(Integer))
        tColumns.Add("reader", GetType(String))
        tColumns.Add("readdate", GetType(Date))
        tColumns = Nothing
        With tTable_flowbjcouts
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_flowbjcouts)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowddpsqsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_flowddpsqs As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_flowddpsqs = New Global.System.Data.DataTable("flowddpsqs")
        tColumns = tTable_flowddpsqs.Columns
        tColumns.Add("bcode", GetType(String))
        tColumns.Add("runfrm", GetType(String))
        tColumns.Add("oldstatus", GetType(String))
        tColumns.Add("bstatus", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrement = true
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrementStep = 1
        tColumn = Nothing
        tColumns.Add("frmtype", GetType(String))
        tColumns.Add("description", GetType(String))
        tColumns.Add("readmsg", GetType(String))
        tColumns.Add("preuser", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("onlymarker", GetType(Boolean))
        tColumns.Add("marker", GetType(String))
        tColumns.Add("readstatus", GetType(Integer))
        tColumns.Add("reader", GetType(String))
        tColumns.Add("readdate", GetType(Date))
        tColumns = Nothing
        With tTable_flowddpsqs
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_flowddpsqs)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowstandplanDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_flowstandplan As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_flowstandplan = New Global.System.Data.DataTable("flowstandplan")
        tColumns = tTable_flowstandplan.Columns
        tColumns.Add("bcode", GetType(String))
        tColumns.Add("runfrm", GetType(String))
        tColumns.Add("oldstatus", GetType(String))
        tColumns.Add("bstatus", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrementStep = 1
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrement = true
        tColumn = Nothing
        tColumns.Add("frmtype", GetType(String))
        tColumns.Add("description", GetType(String))
        tColumns.Add("readmsg", GetType(String))
        tColumns.Add("preuser", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("onlymarker", GetType(Boolean))
        tColumns.Add("marker", GetType(String))
        tColumns.Add("readstatus", GetType(Integer))
        tColumns.Add("reader", GetType(String))
        tColumns.Add("readdate", GetType(Date))
        tColumns = Nothing
        With tTable_flowstandplan
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_flowstandplan)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowycloutsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_flowyclouts As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_flowyclouts = New Global.System.Data.DataTable("flowyclouts")
        tColumns = tTable_flowyclouts.Columns
        tColumns.Add("bcode", GetType(String))
        tColumns.Add("runfrm", GetType(String))
        tColumns.Add("oldstatus", GetType(String))
        tColumns.Add("bstatus", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrementStep = 1
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrement = true
        tColumn = Nothing
        tColumns.Add("frmtype", GetType(String))
        tColumns.Add("description", GetType(String))
        tColumns.Add("readmsg", GetType(String))
        tColumns.Add("preuser", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("onlymarker", GetType(Boolean))
        tColumns.Add("marker", GetType(String))
        tColumns.Add("readstatus", GetType(Integer))
        tColumns.Add("reader", GetType(String))
        tColumns.Add("readdate", GetType(Date))
        tColumns = Nothing
        With tTable_flowyclouts
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_flowyclouts)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class matermenDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_matermen As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_matermen = New Global.System.Data.DataTable("matermen")
        tColumns = tTable_matermen.Columns
        tColumns.Add("matermenid", GetType(String))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("store", GetType(Single))
        tColumns.Add("needs", GetType(Single))
        tColumns.Add("keyong", GetType(Single))
        tColumns.Add("checking", GetType(Single))
        tColumns.Add("purchase", GetType(Single))
        tColumns = Nothing
        With tTable_matermen
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("matermenid")}
        End With
        Me.Tables.Add(tTable_matermen)
        tTable_matermen = New Global.System.Data.DataTable("matermenitems")
        tColumns = tTable_matermen.Columns
        tColumns.Add("matermenid", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("odcode", GetType(String))
        tColumns.Add("xianxu", GetType(Single))
        tColumns.Add("tipei", GetType(Single))
        tColumns.Add("islock", GetType(Boolean))
        tColumns = Nothing
        With tTable_matermen
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("matermenid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_matermen)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class odmatersupsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_odmatersups As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_odmatersups = New Global.System.Data.DataTable("odmatersups")
        tColumns = tTable_odmatersups.Columns
        tColumns.Add("odcode", GetType(String))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("wkid", GetType(String))
        tColumns.Add("materid", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrement = true
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrementStep = 1
        tColumn = Nothing
        tColumns.Add("stype", GetType(Integer))
        tColumns.Add("bcode", GetType(String))
        tColumns.Add("bcodeitem", GetType(Integer))
        tColumns.Add("ckid", GetType(String))
        tColumns.Add("unitct", GetType(Single))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("maker", GetType(String))
        tColumns = Nothing
        With tTable_odmatersups
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("odcode"), .Columns("planid"), .Columns("wkid"), .Columns("materid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_odmatersups)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class planlackDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_planlack As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_planlack = New Global.System.Data.DataTable("planlack")
        tColumns = tTable_planlack.Columns
        tColumns.Add("lackid", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("lackdate", GetType(Date))
        tColumns.Add("odcode", GetType(String))
        tColumns = Nothing
        With tTable_planlack
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("lackid")}
        End With
        Me.Tables.Add(tTable_planlack)
        tTable_planlack = New Global.System.Data.DataTable("planlackitems")
        tColumns = tTable_planlack.Columns
        tColumns.Add("lackid", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("xiancun", GetType(Single))
        tColumns.Add("tipei", GetType(Single))
        tColumns.Add("keyong", GetType(Single))
        tColumns.Add("needs", GetType(Single))
        tColumns.Add("lacknum", GetType(Single))
        tColumns.Add("remarks", GetType(String))
        tColumns.Add("needdate", GetType(Date))
        tColumns = Nothing
        With tTable_planlack
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("lackid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_planlack)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class prtscoketDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_prtscoket As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_prtscoket = New Global.System.Data.DataTable("prtscoket")
        tColumns = tTable_prtscoket.Columns
        tColumns.Add("prtcode", GetType(String))
        tColumns.Add("xiancun", GetType(Single))
        tColumns.Add("tipei", GetType(Single))
        tColumns.Add("zaitu", GetType(Single))
        tColumns.Add("guihua", GetType(Single))
        tColumns.Add("xianxu", GetType(Single))
        tColumns = Nothing
        With tTable_prtscoket
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("prtcode")}
        End With
        Me.Tables.Add(tTable_prtscoket)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class prtsextractionDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_prtsextraction As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_prtsextraction = New Global.System.Data.DataTable("prtsextraction")
        tColumns = tTable_prtsextraction.Columns
        tColumns.Add("itemid", GetType(String))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("odcode", GetType(String))
        tColumns.Add("ishave", GetType(Boolean))
        tColumns.Add("lookdetial", GetType(String))
        tColumns.Add("ismention", GetType(Boolean))
        tColumns = Nothing
        With tTable_prtsextraction
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("itemid")}
        End With
        Me.Tables.Add(tTable_prtsextraction)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class returnmaterDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_returnmater As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_returnmater = New Global.System.Data.DataTable("returnmater")
        tColumns = tTable_returnmater.Columns
        tColumns.Add("returnid", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("departmentid", GetType(String))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("returndate", GetType(Date))
        tColumns = Nothing
        With tTable_returnmater
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("returnid")}
        End With
        Me.Tables.Add(tTable_returnmater)
        tTable_returnmater = New Global.System.Data.DataTable("returnitems")
        tColumns = tTable_returnmater.Columns
        tColumns.Add("returnid", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("quantity", GetType(Single))
        tColumns.Add("returnnum", GetType(Single))
        tColumns.Add("actualreturn", GetType(Single))
        tColumns.Add("reason", GetType(String))
        tColumns.Add("testresults", GetType(String))
        tColumns = Nothing
        With tTable_returnmater
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("returnid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_returnmater)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class standplanDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_standplan As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_standplan = New Global.System.Data.DataTable("standplan")
        tColumns = tTable_standplan.Columns
        tColumns.Add("planid", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("suredate", GetType(Date))
        tColumns = Nothing
        With tTable_standplan
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("planid")}
        End With
        Me.Tables.Add(tTable_standplan)
        tTable_standplan = New Global.System.Data.DataTable("standplanitems")
        tColumns = tTable_standplan.Columns
        tColumns.Add("planid", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("standid", GetType(String))
        tColumns.Add("quantity", GetType(Single))
        tColumns.Add("productdate", GetType(Date))
        tColumns.Add("indate", GetType(Date))
        tColumns = Nothing
        With tTable_standplan
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("planid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_standplan)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class supstockDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_supstock As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_supstock = New Global.System.Data.DataTable("supstock")
        tColumns = tTable_supstock.Columns
        tColumns.Add("stockid", GetType(String))
        tColumns.Add("supsid", GetType(String))
        tColumns.Add("makedate", GetType(Date))
        tColumns.Add("status", GetType(String))
        tColumns.Add("closed", GetType(Boolean))
        tColumns.Add("edate", GetType(Date))
        tColumns.Add("maker", GetType(String))
        tColumns = Nothing
        With tTable_supstock
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("stockid")}
        End With
        Me.Tables.Add(tTable_supstock)
        tTable_supstock = New Global.System.Data.DataTable("supstockitems")
        tColumns = tTable_supstock.Columns
        tColumns.Add("stockid", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrement = true
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrementStep = 1
        tColumn = Nothing
        tColumns.Add("materid", GetType(String))
        tColumns.Add("quantity", GetType(Single))
        tColumns.Add("psqct", GetType(Single))
        tColumns.Add("requistdate", GetType(Date))
        tColumns = Nothing
        With tTable_supstock
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("stockid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_supstock)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class wlghsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_wlghs As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_wlghs = New Global.System.Data.DataTable("wlghs")
        tColumns = tTable_wlghs.Columns
        tColumns.Add("ghno", GetType(String))
        tColumns.Add("matertypeid", GetType(String))
        tColumns.Add("ghdays", GetType(String))
        tColumns.Add("markdate", GetType(Date))
        tColumns.Add("outdate", GetType(Date))
        tColumns.Add("status", GetType(String))
        tColumns.Add("autoclose", GetType(String))
        tColumns.Add("modifier", GetType(String))
        tColumns.Add("closedate", GetType(Date))
        tColumns.Add("minrate", GetType(Single))
        tColumns.Add("sdate1", GetType(Date))
        tColumns.Add("sdate2", GetType(Date))
        tColumns.Add("sdate3", GetType(Date))
        tColumns.Add("edate1", GetType(Date))
        tColumns.Add("edate2", GetType(Date))
        tColumns.Add("edate3", GetType(Date))
        tColumns.Add("addrate", GetType(Single))
        tColumns.Add("remarks", GetType(String))
        tColumns = Nothing
        With tTable_wlghs
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("ghno")}
        End With
        Me.Tables.Add(tTable_wlghs)
        tTable_wlghs = New Global.System.Data.DataTable("wlghitems")
        tColumns = tTable_wlghs.Columns
        tColumns.Add("ghno", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("sellforecast", GetType(Single))
        tColumns.Add("xiancun", GetType(Single))
        tColumns.Add("xianxu", GetType(Single))
        tColumns.Add("spares", GetType(Single))
        tColumns.Add("zaitu", GetType(Single))
        tColumns.Add("keyong", GetType(Single))
        tColumns.Add("tipei", GetType(Single))
        tColumns.Add("checking", GetType(Single))
        tColumns.Add("spare", GetType(Single))
        tColumns.Add("history", GetType(Single))
        tColumns.Add("addrate", GetType(Single))
        tColumns.Add("maxstock", GetType(Single))
        tColumns.Add("minstock", GetType(Single))
        tColumns.Add("safestock", GetType(Single))
        tColumns.Add("yuce1", GetType(Single))
        tColumns.Add("yuce2", GetType(Single))
        tColumns.Add("yuce3", GetType(Single))
        tColumns.Add("delaydays", GetType(Integer))
        tColumns.Add("guihua", GetType(Single))
        tColumns.Add("advct", GetType(Single))
        tColumns.Add("remarks", GetType(String))
        tColumns = Nothing
        With tTable_wlghs
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("ghno"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_wlghs)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class ycloutsaddDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_ycloutadd As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_ycloutadd = New Global.System.Data.DataTable("ycloutsadd")
        tColumns = tTable_ycloutadd.Columns
        tColumns.Add("getid", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("makeshop", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("remarks", GetType(String))
        tColumns = Nothing
        With tTable_ycloutadd
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("getid")}
        End With
        Me.Tables.Add(tTable_ycloutadd)
        tTable_ycloutadd = New Global.System.Data.DataTable("ycloutitemsadd")
        tColumns = tTable_ycloutadd.Columns
        tColumns.Add("getid", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("quantity", GetType(Single))
        tColumns.Add("reason", GetType(String))
        tColumns.Add("ct", GetType(Single))
        tColumns.Add("remarks", GetType(String))
        tColumns = Nothing
        With tTable_ycloutadd
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("getid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_ycloutadd)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class ycloutsDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_yclouts As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_yclouts = New Global.System.Data.DataTable("yclouts")
        tColumns = tTable_yclouts.Columns
        tColumns.Add("getid", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("stype", GetType(Short))
        tColumns.Add("wkid", GetType(String))
        tColumns.Add("ckid", GetType(String))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("sdate1", GetType(Date))
        tColumns.Add("maker", GetType(String))
        tColumns.Add("lyren", GetType(String))
        tColumns.Add("locked", GetType(Integer))
        tColumns.Add("ckuser", GetType(String))
        tColumns.Add("remarks", GetType(String))
        tColumns = Nothing
        With tTable_yclouts
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("getid")}
        End With
        Me.Tables.Add(tTable_yclouts)
        tTable_yclouts = New Global.System.Data.DataTable("ycloutitems")
        tColumns = tTable_yclouts.Columns
        tColumns.Add("getid", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrement = true
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrementStep = 1
        tColumn = Nothing
        tColumns.Add("materid", GetType(String))
        tColumns.Add("quantity", GetType(Decimal))
        tColumns.Add("actualnum", GetType(Decimal))
        tColumns.Add("uprice", GetType(Double))
        tColumns.Add("ckid", GetType(String))
        tColumns.Add("remarks", GetType(String))
        tColumns.Add("quect", GetType(Decimal))
        tColumns = Nothing
        With tTable_yclouts
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("getid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_yclouts)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class flowmakelackDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_flowmakelack As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        Dim tColumn As Global.System.Data.DataColumn
        
        tTable_flowmakelack = New Global.System.Data.DataTable("flowmakelack")
        tColumns = tTable_flowmakelack.Columns
        tColumns.Add("bcode", GetType(String))
        tColumns.Add("runfrm", GetType(String))
        tColumns.Add("oldstatus", GetType(String))
        tColumns.Add("bstatus", GetType(String))
        tColumn = tColumns.Add("itemid", GetType(Integer))
        tColumn.AutoIncrement = true
        tColumn.AutoIncrementSeed = 1
        tColumn.AutoIncrementStep = 1
        tColumn = Nothing
        tColumns.Add("frmtype", GetType(String))
        tColumns.Add("description", GetType(String))
        tColumns.Add("readmsg", GetType(String))
        tColumns.Add("preuser", GetType(String))
        tColumns.Add("sdate", GetType(Date))
        tColumns.Add("onlymarker", GetType(Boolean))
        tColumns.Add("marker", GetType(String))
        tColumns.Add("readstatus", GetType(Integer))
        tColumns.Add("reader", GetType(String))
        tColumns.Add("readdate", GetType(Date))
        tColumns = Nothing
        With tTable_flowmakelack
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("bcode"), .Columns("runfrm"), .Columns("oldstatus"), .Columns("bstatus"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_flowmakelack)
    End Sub
    
End Class

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code"),  _
 Global.System.ComponentModel.DesignTimeVisibleAttribute(false)>  _
Public Class makelackDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim tTable_makelack As Global.System.Data.DataTable
        Dim tColumns As Global.System.Data.DataColumnCollection
        
        tTable_makelack = New Global.System.Data.DataTable("makelack")
        tColumns = tTable_makelack.Columns
        tColumns.Add("lackid", GetType(String))
        tColumns.Add("status", GetType(String))
        tColumns.Add("planid", GetType(String))
        tColumns.Add("odcode", GetType(String))
        tColumns.Add("lackdate", GetType(Date))
        tColumns = Nothing
        With tTable_makelack
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("lackid")}
        End With
        Me.Tables.Add(tTable_makelack)
        tTable_makelack = New Global.System.Data.DataTable("makelackitems")
        tColumns = tTable_makelack.Columns
        tColumns.Add("lackid", GetType(String))
        tColumns.Add("itemid", GetType(Integer))
        tColumns.Add("materid", GetType(String))
        tColumns.Add("xiancun", GetType(Single))
        tColumns.Add("tipei", GetType(Single))
        tColumns.Add("keyong", GetType(Single))
        tColumns.Add("xianxu", GetType(Single))
        tColumns.Add("lacknum", GetType(Single))
        tColumns.Add("needdate", GetType(Date))
        tColumns.Add("remarks", GetType(String))
        tColumns = Nothing
        With tTable_makelack
            .PrimaryKey = New Global.System.Data.DataColumn() {.Columns("lackid"), .Columns("itemid")}
        End With
        Me.Tables.Add(tTable_makelack)
    End Sub
    
End Class
