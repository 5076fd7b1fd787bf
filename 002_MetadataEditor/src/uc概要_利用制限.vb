''' <summary>
''' User control whose constructor, after designer initialization, sets its title and category
''' values from the two constants, then builds its child control list.
''' </summary>
Public Class uc概要_利用制限

    Public Const CNST_TITLE As String = "利用制限"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        '子ユーザーコントロールリストを生成
        createChildControlCommonList()
    End Sub

End Class
