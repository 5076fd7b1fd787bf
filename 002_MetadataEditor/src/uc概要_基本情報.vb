''' <summary>
''' User control that, when constructed, takes its title and category from these constants and then
''' builds the shared child control list.
''' </summary>
Public Class uc概要_基本情報
    Inherits ucCommon

    Public Const CNST_TITLE As String = "概要"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        Call Me.createChildControlCommonList()
    End Sub

End Class
