''' <summary>
''' Sets this panel's title and category from its constants, then calls createChildControlCommonList
''' after InitializeComponent.
''' </summary>
Public Class ucデータ品質情報_系譜

    Public Const CNST_TITLE As String = "系譜"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        createChildControlCommonList()

    End Sub

End Class
