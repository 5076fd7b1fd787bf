''' <summary>
''' Sets its title and category from its constants after InitializeComponent, then calls
''' createChildControlCommonList once the designer-created controls exist.
''' </summary>
Public Class ucメタデータの情報_その他情報

    Public Const CNST_TITLE As String = "その他の情報"
    Public Const CNST_BUNRUI As String = "メタデータの情報"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。

        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        Me.createChildControlCommonList()

    End Sub
End Class
