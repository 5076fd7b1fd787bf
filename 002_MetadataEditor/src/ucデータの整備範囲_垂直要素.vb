''' <summary>
''' A page that sets its title and category, then builds its common child-control list after
''' designer initialization.
''' </summary>
Public Class ucデータの整備範囲_垂直要素
    Inherits MetadataEditor.ucCommon
    Sub New()
        '
        ' この呼び出しは Windows フォーム デザイナーで必要です。
        '
        InitializeComponent()

        '
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        createChildControlCommonList()

    End Sub

    Public Const CNST_TITLE = "垂直要素"
    Public Const CNST_BUNRUI = "データの整備範囲"

End Class
