' Two enumerations whose members carry Description attributes as display labels; values without
' one count up from zero.
Imports System.ComponentModel
Public Enum SCFixHoleDir
    <Description("单孔")>
    dankong = 0
    <Description("前后")>
    qh
    <Description("上下")>
    sx
    <Description("左右")>
    zy
End Enum


Public Enum SCHoleJSEnumTypes
    <Description("一边起")>
    FROMDATA = 0
    <Description("中间向两头")>
    MID
    <Description("对折2加N")>
    MIDQ
    <Description("对折3加2")>
    DUIZHE32
    <Description("对折4加2")>
    DUIZHE42

End Enum
