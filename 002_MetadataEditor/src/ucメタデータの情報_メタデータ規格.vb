''' <summary>
''' Constructs a ucCommon-derived control. It first builds the designer layout, then sets the
''' inherited titleValue and BunruiValue to the two constants, and finally calls
''' createChildControlCommonList last.
''' </summary>
Public Class ucメタデータの情報_メタデータ規格
    Inherits ucCommon

#Region "=== メンバー定数 ==="

    ''' <summary>
    ''' コントロールのTitle定数
    ''' </summary>
    Public Const CNST_TITLE As String = "メタデータ規格"

    ''' <summary>
    ''' コントロールのBunrui定数
    ''' </summary>
    Public Const CNST_BUNRUI As String = "メタデータの情報"

#End Region

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        '子コントロール配列を設定する
        ' NOTE:このコントロールを継承するコントロールで必ずコールする
        createChildControlCommonList()

    End Sub

End Class
