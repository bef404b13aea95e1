''' <summary>
''' Holds shared constants and helpers: message text, a 74-character symbol set (digits, both letter
''' cases and twelve symbols), a list of change labels, a factory that creates one of the Dst data
''' sets by short name through reflection, and a mapping from a label index to a changesEnum value.
''' </summary>
Public Class consts
    Public Shared ErrSqlStr As String = "与服务器无法连接,可请系统管理员检查网络与服务器的连接...."
    Public Shared Size74 As String = "0123456789abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ+-@#$%^&*()="
    Public Shared Function GetClass(ByVal T As String) As DataSet
        ' For example, T = "baobeis" looks up "SCData_designer.baobeisDst". If no type has that
        ' name, GetType returns Nothing and CreateInstance throws. Otherwise the parameterless
        ' constructor runs, so the tables are built.
        Return CType(Activator.CreateInstance(Reflection.Assembly.GetExecutingAssembly.GetType("SCData_designer." & T & "Dst")), DataSet)
    End Function
    Public Shared ChangeStr As String() = {"", "删除", "增加", "材料变化", "尺寸修改", "封边变化", "孔位修改", "造型改变", "基础工艺变化", "物料修改"}
    Public Shared Function ArrayIndex2ChangesEnum(ByVal sIndex As Integer) As changesEnum
        If sIndex = 0 Then
            Return changesEnum.None
        ElseIf sIndex < 4 Then
            ' Indexes 1 to 3 give 1, 2 and 4. A negative index gives a fraction below 1, which
            ' CInt rounds to 0.
            Return CType(CInt(2 ^ (sIndex - 1)), changesEnum)
        ElseIf sIndex = 4 Then
            ' Index 4 sets three bits at once; index 5 gives 64.
            Return changesEnum.Modified_ChiCun_w Or changesEnum.Modified_ChiCun_h Or changesEnum.Modified_ChiCun_d
        Else
            ' The exponent is sIndex + 1, so 9 gives 1024. From 30 upward the power exceeds Int32,
            ' and CInt throws OverflowException.
            Return CType(CInt(2 ^ (sIndex + 1)), changesEnum)
        End If
    End Function
End Class
