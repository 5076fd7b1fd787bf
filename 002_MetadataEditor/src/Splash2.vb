''' <summary>
''' 詳細モードの画面を作成している間に表示するスプラッシュ画面
''' </summary>
Public Class Splash2
    Inherits Splash

    Public Sub New()
        MyBase.New("詳細モードの画面を読み込んでいます。しばらくお待ちください。")
        ' Set after MyBase.New runs, so it replaces the base constructor's CenterScreen.
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
