''' <summary>
''' A ucCommon control built the same way as uc配布情報_オフライン配布, with its own CNST_TITLE but an
''' identical CNST_BUNRUI string.
''' </summary>
Public Class uc配布情報_オンライン配布
    Inherits ucCommon
    Public Const CNST_TITLE As String = "オンライン配布"
    Public Const CNST_BUNRUI As String = "データの配布情報"
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        Me.createChildControlCommonList()
    End Sub


End Class
