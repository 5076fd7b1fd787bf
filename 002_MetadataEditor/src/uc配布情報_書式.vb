''' <summary>
''' Sets the control's title and category from its constants in the constructor, then calls
''' createChildControlCommonList.
''' </summary>
Public Class uc配布情報_書式

    Public Const CNST_TITLE As String = "書式"
    Public Const CNST_BUNRUI As String = "データの配布情報"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        createChildControlCommonList()

    End Sub


End Class
