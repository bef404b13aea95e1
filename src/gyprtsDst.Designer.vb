Option Strict Off
Option Explicit On

<Serializable(), _
   System.ComponentModel.DesignerCategory("Code")> _
 Public Class gyprtsDst
  Inherits DataSet

  Public Sub New()
    BuildDataTables()
  End Sub

  Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New(info, context)
  End Sub

  Private Sub BuildDataTables()
    Dim DataTable As DataTable
    Dim DataColumnCollection As DataColumnCollection
    Dim DataColumn As DataColumn
    '-------------------------------------
    'gyprts
    '------------------------------------
    DataTable = New DataTable("gyprts")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))

    DataColumn = DataColumnCollection.Add("version", _
    GetType(System.String))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = Now.ToOADate().ToString
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("astyle", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumnCollection.Add("gyname", _
    GetType(System.String))
    DataColumnCollection.Add("parentid", _
    GetType(System.String))
    DataColumnCollection.Add("grade", _
    GetType(System.Int32))
    DataColumnCollection.Add("keys", _
    GetType(System.String))
    DataColumnCollection.Add("punit", _
    GetType(System.Int32))
    DataColumnCollection.Add("remarks", _
    GetType(System.String))

    DataColumn = DataColumnCollection.Add("heighth", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 2400
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("width", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 2400
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("deepth", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 650
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumnCollection.Add("maker", _
    GetType(System.String))
    DataColumnCollection.Add("ispublic", _
    GetType(System.Boolean))
    DataColumnCollection.Add("sdate", _
    GetType(System.DateTime))
    DataColumnCollection.Add("edate", _
    GetType(System.DateTime))
    DataColumnCollection.Add("mdate", _
    GetType(System.DateTime))
    DataColumn = DataColumnCollection.Add("isnow", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("isclass", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing
    DataColumnCollection.Add("canedit", _
    GetType(System.Boolean))
    ''--新增加

    DataColumn = DataColumnCollection.Add("minw", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 400
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("maxw", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 10000
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("minh", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 400
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("maxh", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 4000
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("mind", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 100
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("maxd", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 4000
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("limitw", _
    GetType(System.Boolean))
    DataColumn.DefaultValue = 1
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("limith", _
    GetType(System.Boolean))
    DataColumn.DefaultValue = 1
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("limitd", _
    GetType(System.Boolean))
    DataColumn.DefaultValue = 1
    DataColumn.AllowDBNull = False
    DataColumn = Nothing


    DataColumn = DataColumnCollection.Add("minzw", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 100
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("maxzw", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 1200
    DataColumn.AllowDBNull = False
    DataColumn = Nothing


    DataColumn = DataColumnCollection.Add("zs", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 1
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("menstyle", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 1
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("beistyle", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("leftdc", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("rightdc", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("leftfc", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("rightfc", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("tleft", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("tright", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("tfront", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("tback", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spacetype", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("location", _
    GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing


    DataColumn = DataColumnCollection.Add("dleft", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0#
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("dright", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0#
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("dfront", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0#
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("dback", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0#
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("dtop", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0#
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("dbottom", _
    GetType(System.Decimal))
    DataColumn.DefaultValue = 0#
    DataColumn.AllowDBNull = False
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("kaoqian", _
  GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("shaojiao", _
  GetType(System.Int32))
    DataColumn.DefaultValue = 80
    DataColumn.AllowDBNull = False
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("kaoshang", _
  GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("kaozuo", _
  GetType(System.Int32))
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumnCollection.Add("desc1", _
    GetType(System.String))
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
    End With
    Tables.Add(DataTable)
    '--------------------------------------------------------------------------
    DataTable = New DataTable("gyparts")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))

    DataColumnCollection.Add("version", _
    GetType(System.String))
    DataColumn = DataColumnCollection.Add("itemid", _
    GetType(System.Int32))
    DataColumn = Nothing
    DataColumnCollection.Add("gytypeid", _
    GetType(System.String))
    DataColumnCollection.Add("gyname", _
    GetType(System.String))
    DataColumnCollection.Add("grade", _
    GetType(System.Int32))
    DataColumnCollection.Add("parentid", _
    GetType(System.String))
    DataColumnCollection.Add("remarks", _
    GetType(System.String))

    DataColumnCollection.Add("heighth", _
    GetType(System.Decimal))
    DataColumnCollection.Add("width", _
    GetType(System.Decimal))
    DataColumnCollection.Add("deepth", _
    GetType(System.Decimal))

    DataColumnCollection.Add("anglestyle", _
     GetType(System.Int32))
    DataColumnCollection.Add("angle", _
     GetType(System.Int32))

    DataColumnCollection.Add("fixw", _
    GetType(System.Boolean))
    DataColumnCollection.Add("fixd", _
     GetType(System.Boolean))
    DataColumnCollection.Add("fixh", _
     GetType(System.Boolean))

    DataColumn = DataColumnCollection.Add("x1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("xconn1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("xx1", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = "0"
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("x2", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("xconn2", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("xx2", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = "0"
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("y1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("yconn1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("yy1", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = "0"
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("y2", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("yconn2", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("yy2", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = "0"
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("z1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("zconn1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("zz1", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = "0"
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("z2", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("zconn2", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("zz2", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = "0"
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("banhou", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("nx1", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("nx2", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("ny1", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("ny2", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("nz1", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("nz2", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 1
    DataColumn = Nothing

    DataColumnCollection.Add("materid", _
    GetType(System.String))

    DataColumn = DataColumnCollection.Add("sp1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = -1
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spstyle", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = -1
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spa", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = -1
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spb", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = -1
    DataColumn = Nothing

    DataColumnCollection.Add("gyid", _
   GetType(System.String))

    DataColumnCollection.Add("cstylex1", _
    GetType(System.String))
    DataColumnCollection.Add("cstylex2", _
    GetType(System.String))
    DataColumnCollection.Add("cstyley1", _
    GetType(System.String))
    DataColumnCollection.Add("cstyley2", _
    GetType(System.String))
    DataColumnCollection.Add("cstylez1", _
    GetType(System.String))
    DataColumnCollection.Add("cstylez2", _
    GetType(System.String))

    DataColumnCollection.Add("fengbgy", _
    GetType(System.String))

    DataColumnCollection.Add("x", _
     GetType(System.Int32))
    DataColumnCollection.Add("y", _
     GetType(System.Int32))
    DataColumnCollection.Add("z", _
     GetType(System.Int32))

    If My.Settings.supportWenlu Then
      DataColumnCollection.Add("wenlu", _
    GetType(System.Boolean))
    End If


    DataColumnCollection.Add("rface", _
   GetType(System.Int32))

    '--材质参数
    DataColumnCollection.Add("wc", _
      GetType(System.String))
    DataColumnCollection.Add("dc", _
    GetType(System.String))
    DataColumnCollection.Add("hc", _
    GetType(System.String))
    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2)}
    End With
    Tables.Add(DataTable)
    '----------------------------------------
    'gypartrules
    '----------------------------------------
    DataTable = New DataTable("gypartrules")
    DataColumnCollection = DataTable.Columns
    DataColumnCollection.Add("typeid", _
    GetType(System.String))

    DataColumnCollection.Add("version", _
    GetType(System.String))
    DataColumnCollection.Add("itemid", _
    GetType(System.Int32))
    DataColumnCollection.Add("pointno", _
    GetType(System.Int32))
    DataColumn = DataColumnCollection.Add("sp1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spa", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spb", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("spc", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("r", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("ar", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("br", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    DataColumn = DataColumnCollection.Add("cutno", _
    GetType(System.Int32))

    DataColumn = Nothing

    DataColumnCollection.Add("ac", _
    GetType(System.String))
    DataColumnCollection.Add("bc", _
    GetType(System.String))
    DataColumnCollection.Add("cc", _
    GetType(System.String))
    DataColumnCollection.Add("rc", _
    GetType(System.String))
    DataColumnCollection.Add("arc", _
    GetType(System.String))
    DataColumnCollection.Add("brc", _
    GetType(System.String))


    DataColumnCollection = Nothing
    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1), .Columns(2), .Columns(3)}
    End With
    Tables.Add(DataTable)
    '-------------------------
    'gyprtszx
    '------------------------
    DataTable = New DataTable("gyprtszx")
    DataColumnCollection = DataTable.Columns
    'prtoitemid
    DataColumnCollection.Add("oitemid", _
    GetType(System.Int32))
    'gifengbtype 位置
    DataColumnCollection.Add("weizhi", _
    GetType(System.Int32))
    'w
    DataColumn = DataColumnCollection.Add("w", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    'd
    DataColumn = DataColumnCollection.Add("d", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    'h
    DataColumn = DataColumnCollection.Add("h", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    'd1
    DataColumn = DataColumnCollection.Add("d1", _
    GetType(System.Int32))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 0
    DataColumn = Nothing
    'b0
    DataColumn = DataColumnCollection.Add("b0", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = True
    DataColumn = Nothing
    'b1
    DataColumn = DataColumnCollection.Add("b1", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = True
    DataColumn = Nothing
    'b2
    DataColumn = DataColumnCollection.Add("b2", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = True
    DataColumn = Nothing
    'b3
    DataColumn = DataColumnCollection.Add("b3", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = True
    DataColumn = Nothing
    'b4
    DataColumn = DataColumnCollection.Add("b4", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = True
    DataColumn = Nothing
    'b5
    DataColumn = DataColumnCollection.Add("b5", _
    GetType(System.Boolean))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = True
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("t0", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("t1", _
     GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("t2", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("t3", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("t4", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing

    DataColumn = DataColumnCollection.Add("t5", _
    GetType(System.Decimal))
    DataColumn.AllowDBNull = False
    DataColumn.DefaultValue = 18
    DataColumn = Nothing


    With DataTable
      .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
    End With

    DataColumnCollection = Nothing
    Tables.Add(DataTable)

  End Sub

End Class
