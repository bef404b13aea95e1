''' <summary>
''' Declares shared types: an enum of hole combinations with display descriptions, a price record
''' structure, and a change enum whose values combine as bits.
''' </summary>
Public Enum SCHoleZHEnumTypes
    <ComponentModel.Description("无")> [NONE] = 0
    ''' <summary>
    ''' Implicitly numbered 1 to 4 in order, so reordering members changes their values.
    ''' </summary>
    <ComponentModel.Description("主副组合")> SM
    <ComponentModel.Description("副主副组合")> MSM
    <ComponentModel.Description("主单孔")> S
    <ComponentModel.Description("副单孔")> M
End Enum

''' <summary>
''' 单价记录类
''' </summary>
Public Structure UnitPrice
    Public a As Double
    Public PriceType As String
    Public Enddate As Date
    Public Remarks As String
End Structure

''' <summary>
''' Each value after None is a distinct power of two, so several changes combine with Or and test
''' with And.
''' </summary>
Public Enum changesEnum
    None = 0
    Deleted = 1
    Added = 2
    Modified_cailiao = 4
    Modified_ChiCun_w = 8
    Modified_ChiCun_h = 16
    Modified_ChiCun_d = 32
    Modified_fengbian = 64
    Modified_Kongwei = 128
    Modified_zaoxing = 256
    Modified_gy = 512
    Modified_wuliao = 1024
End Enum
