' Builds the "custusers" table of contact details, nearly all strings, keyed on custusersid and
' custid together. Only the parameterless constructor creates the columns. The serialization
' constructor takes the schema from the stream, so edits to the column list affect only newly
' built instances.
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Data.Odbc
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("Code")> _
Public Class custusersDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()

        BuildDataTables()

    End Sub


    ''' <summary>
    ''' 構造器
    ''' </summary>
    ''' <param name="info">序列化參數</param>
    ''' <param name="context">序列化媒介</param>
    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub


    ''' <summary>
    ''' Columns are added in a fixed order and the key below picks them by position, so custusersid
    ''' and custid must stay first and second.
    ''' </summary>
    Private Sub BuildDataTables()

        Dim mainTable As DataTable = New DataTable("custusers")

        ' Build The Columns collection in bulk
        With mainTable.Columns
            .Add("custusersid", GetType(System.String))
            .Add("custid", GetType(System.String))
            .Add("zhname", GetType(System.String))
            .Add("title", GetType(System.String))
            .Add("password", GetType(System.String))

            .Add("lxrxb", GetType(System.String))
            .Add("lxrnl", GetType(System.String))
            .Add("lxryb", GetType(System.String))
            .Add("lxrgs", GetType(System.String))
            .Add("lxrbm", GetType(System.String))
            .Add("lxrzw", GetType(System.String))
            .Add("lxrzc", GetType(System.String))
            .Add("lxrdh", GetType(System.String))
            .Add("lxrsj", GetType(System.String))
            .Add("lxremail", GetType(System.String))
            .Add("lxrqq", GetType(System.String))
            .Add("lxrmsn", GetType(System.String))
            .Add("lxrxx", GetType(System.String))
            .Add("lxrsx", GetType(System.String))
            .Add("lxrsryue", GetType(System.String))
            .Add("lxrsrri", GetType(System.String))
            .Add("lxrguojia", GetType(System.String))
            .Add("lxrshengfen", GetType(System.String))
            .Add("lxrchengshi", GetType(System.String))
            .Add("lxrdz", GetType(System.String))
            .Add("lxrueli", GetType(System.String))
            ' custtype is Int32 here but String in custsDst, so values copied between the two
            ' DataSets need conversion. It also accepts DBNull.
            .Add("custtype", GetType(System.Int32))
            .Add("fax", GetType(System.String))
            .Add("lxrdecs3", GetType(System.String))
            .Add("lxrdesc4", GetType(System.String))
            .Add("lxrdesc5", GetType(System.String))
            .Add("lxrdesc6", GetType(System.String))
            .Add("lxrdesc7", GetType(System.String))
        End With

        ' Build The primary key of this table
        With mainTable
            ' Because the pair is the key, the same custusersid may appear under several custid
            ' values, and Rows.Find needs both, custusersid first.
            .PrimaryKey = New DataColumn() {.Columns(0), .Columns(1)}
        End With

        ' Add the custusers DataTable
        Me.Tables.Add(mainTable)
    End Sub

End Class
