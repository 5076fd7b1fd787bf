''' <summary>
''' User control whose constructor runs designer setup, sets the fixed title and category from the
''' constants below, and then builds its child control list.
''' </summary>
Public Class ucデータ品質情報_報告

    '標準タグ
    Public Const CNST_TITLE As String = "報告"
    Public Const CNST_BUNRUI As String = "データの品質情報"


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        ' Both values are set before the child list is built.
        BunruiValue = CNST_BUNRUI
        '------------------------------------------------------
        '子コントロール(ucCommon)をリストに追加
        '------------------------------------------------------
        Call createChildControlCommonList()

    End Sub

End Class
