''' <summary>
''' Holds shared constants, a fixed note on the JGD2011 datum and a link address, plus small enums
''' for dialog buttons and numeric value types.
''' </summary>
Module ModCommon

    Public Const CNST_TENKYO_ADDTEXT As String = "座標参照系の測地原子はJGD2011を指定する。JGD2011は、平成23年10月21日時点の測量法施行令（昭和24年政令第322号）第2条及び第3条を典拠とする。"

    Public Const CNST_LINK_URL As String = "http://psgsv2.gsi.go.jp/koukyou/rect/index.html"

End Module

Public Enum ValidateBaseButtons
    OKOnly = 1
    OKCancel = 2
End Enum

Public Enum enmNumberTextValueType
    nmDouble = 0
    nmInteger = 1
End Enum
