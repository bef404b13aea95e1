''' <summary>
'''Represents the strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("Code")>  _
Public Class basegysDst
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BuildDataTables()
    End Sub
    
    Public Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
    
    Private Sub BuildDataTables()
        Dim dt As DataTable = New DataTable("basegys")
        With dt.Columns
            .Add(("gyid"), GetType(String))
            Dim c1 As DataColumn = .Add(("version"), GetType(String))
            ' The default is the current moment as an OLE Automation date (a Double counting days,
            ' with the time of day as the fraction), converted to text with the current culture's
            ' number format. It is captured once at construction, so every new row in this set
            ' gets the same version string.
            c1.DefaultValue = Now.ToOADate.ToString
            c1.AllowDBNull = False
            c1 = Nothing
            .Add(("wkid"), GetType(String))
            .Add(("gyname"), GetType(String))
            .Add(("isdegree"), GetType(Boolean))
            .Add(("keys"), GetType(String))
            .Add(("ctstyle"), GetType(String))
            .Add(("remarks"), GetType(String))
            .Add(("grade"), GetType(Integer))
            .Add(("parentid"), GetType(String))
            Dim c2 As DataColumn = .Add(("mrate"), GetType(Decimal))
            c2.AllowDBNull = False
            ' mrate is non-null and defaults to 1 when a row leaves it unset.
            c2.DefaultValue = 1
            c2 = Nothing
            .Add(("newfare"), GetType(Decimal))
            .Add(("maker"), GetType(String))
            Dim c4 As DataColumn = .Add(("ispublic"), GetType(Boolean))
            c4.AllowDBNull = False
            c4.DefaultValue = 1
            c4 = Nothing
            Dim c5 As DataColumn = .Add(("sdate"), GetType(Date))
            ' Now is read once at construction, so sdate defaults to the set's creation time for
            ' every row.
            c5.DefaultValue = Now
            c5.AllowDBNull = False
            c5 = Nothing
            Dim c6 As DataColumn = .Add(("edate"), GetType(Date))
            ' edate has a fixed far-future default, so rows without an explicit end date compare
            ' later than any current date.
            c6.DefaultValue = Date.Parse("2210-12-31")
            c6.AllowDBNull = False
            c6 = Nothing
            Dim c7 As DataColumn = .Add(("isnow"), GetType(Boolean))
            c7.AllowDBNull = False
            c7.DefaultValue = 1
            c7 = Nothing
            .Add(("mdate"), GetType(Date))
        End With
        With dt
            ' gyid plus version forms the key. Because version defaults to one string per set,
            ' adding two rows with the same gyid and no explicit version violates the key.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With
        Me.Tables.Add(dt)
    End Sub
    
End Class
