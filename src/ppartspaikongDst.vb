' Defines a DataSet with a single ppartspaikong table keyed by projectid, itemid, pitemid and
' index1. Its columns match the ppartspaikong table in projectsDst. Here, however, index1 is a
' plain Integer and no column has a default.
Option Explicit On
Option Strict On
<Serializable()> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class ppartspaikongDst
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        BuildDataTables()
    End Sub

    Public Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

    Private Sub BuildDataTables()
        Dim T As DataTable

        T = New DataTable("ppartspaikong")
        With T.Columns
            .Add("projectid", GetType(String))
            .Add("itemid", GetType(String))
            'this is to identify which pparts should to be paikong
            'we should filte which pparts should to be paikong firstly
            .Add("pitemid", GetType(Integer))
            'first key: index1!
            .Add("index1", GetType(Integer))
            ' Dimensions are Decimal, while x, y and z below are Single, so code copying between
            ' them converts types.
            .Add("deepth", GetType(Decimal))
            .Add("width", GetType(Decimal))
            .Add("heighth", GetType(Decimal))

            .Add("x", GetType(Single))
            .Add("y", GetType(Single))
            .Add("z", GetType(Single))
            .Add("barcode", GetType(String))
            'add the angle style number of the three wei!
            .Add("anglestyle", GetType(Integer))
            'bcadd in 09-11-20
            .Add("bujian_oitemid", GetType(Integer))
            ' bujian_itemid and the columns below allow DBNull and have no default.
            .Add("bujian_itemid", GetType(Integer))

            .Add("lo", GetType(Integer))
            .Add("li", GetType(Integer))
            .Add("bo", GetType(Integer))
            .Add("bi", GetType(Integer))

            .Add("jx", GetType(Decimal))
            .Add("jx1", GetType(Decimal))
            .Add("dwno", GetType(String))

        End With
        With T
            ' index1 is not auto-incremented, so callers must supply it. Two rows with index1 1
            ' under the same projectid, itemid and pitemid break the key and throw on add.
            .PrimaryKey = New DataColumn() {.Columns("projectid"), .Columns("itemid"), .Columns("pitemid"), .Columns("index1")}
        End With
        Tables.Add(T)

    End Sub

End Class
