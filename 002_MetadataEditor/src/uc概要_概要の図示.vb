''' <summary>
''' Constructs a ucCommon user control: it runs designer setup, then sets its title and category
''' from the constants, then calls createChildControlCommonList once every control exists.
''' </summary>
Public Class uc概要_概要の図示
    Inherits ucCommon

    Public Const CNST_TITLE As String = "概要の図示"

    'このユーザコントロール内の大分類
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        'マスタに定義されている項目の作成
        '全てのコントロールは追加されたので、生成します。
        createChildControlCommonList()

    End Sub
End Class
