''' <summary>
''' Sets its title from CNST_TITLE and an empty category after InitializeComponent, sets
''' VisibleLabelCpation2 to False, and calls RaiseMessage with two empty strings whenever its parent
''' changes.
''' </summary>
Public Class ucStart

    Public Const CNST_TITLE As String = "スタート"
    Public Const CNST_BUNRUI As String = ""


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。

        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        Me.VisibleLabelCpation2 = False

    End Sub

    Private Sub ucStart_ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        RaiseMessage("", "")
    End Sub
End Class
