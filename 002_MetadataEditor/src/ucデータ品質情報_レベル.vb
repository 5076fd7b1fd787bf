''' <summary>
''' データ品質　レベル　ユーザーコントロール
''' </summary>
Public Class ucデータ品質情報_レベル

    Public Const CNST_TITLE As String = "レベル"
    Public Const CNST_BUNRUI As String = "データの品質情報"


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        ' Runs after InitializeComponent has created the two child controls.
        Me.createChildControlCommonList()
    End Sub


End Class
