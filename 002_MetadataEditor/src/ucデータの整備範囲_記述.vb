''' <summary>
''' Sets title and category after designer setup, then builds the common child control list,
''' assigning no child numbers.
''' </summary>
Public Class ucデータの整備範囲_記述
    Inherits ucCommon

    Public Const CNST_TITLE As String = "整備範囲に関する情報"
    Public Const CNST_BUNRUI As String = "データの整備範囲"
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        createChildControlCommonList()
    End Sub

End Class
