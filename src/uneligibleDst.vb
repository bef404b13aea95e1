Option Explicit On
Option Strict On
''' <summary>
''' One nonconformity row per qualityid. It is the only required column, and every other column
''' accepts DBNull.
''' </summary>
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class uneligibleDst
    Inherits DataSet

    ''' <summary>
    ''' Builds the schema at construction, so a new instance already holds the empty "uneligible"
    ''' table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    ''' <summary>
    ''' Does not call BuildDataTables; the tables are whatever the base DataSet restores from the
    ''' serialized info.
    ''' </summary>
    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    ''' <summary>
    ''' Calling this twice on one instance would make Tables.Add throw, because a table named
    ''' "uneligible" would already exist.
    ''' </summary>
    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("uneligible")
        With T.Columns
            .Add("qualityid", GetType(String))
            .Add("udate", GetType(DateTime))
            .Add("materid", GetType(String))
            ' ct is Single, so quantities keep only about seven significant digits.
            .Add("ct", GetType(Single))
            .Add("materuse", GetType(String))
            .Add("planid", GetType(String))
            .Add("supsid", GetType(String))
            .Add("finder", GetType(String))
            .Add("findcourse", GetType(String))
            .Add("checker", GetType(String))
            .Add("cause", GetType(String))
            .Add("reason", GetType(String))
            .Add("result", GetType(String))

            .Add("caigou", GetType(String))
            .Add("pinzhi", GetType(String))
            .Add("jishu", GetType(String))
            .Add("shengchan", GetType(String))
            .Add("anzhuang", GetType(String))
            .Add("gyl", GetType(String))
            .Add("dingdan", GetType(String))
            .Add("pzyj", GetType(String))
            .Add("gjyj", GetType(String))

            .Add("remarks", GetType(String))

        End With
        With T
            ' Setting the key enforces uniqueness: adding a second row with an existing qualityid
            ' throws a ConstraintException, and Rows.Find can locate a row by this value.
            .PrimaryKey = New DataColumn() {.Columns("qualityid")}
        End With
        ' Callers reach the table as Tables("uneligible"), since this is the only table added.
        Tables.Add(T)
    End Sub
End Class
