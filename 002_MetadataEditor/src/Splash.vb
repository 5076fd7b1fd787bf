''' <summary>
''' 起動中に表示するスプラッシュ画面
''' </summary>
Public Class Splash
    Inherits Form

    ''' <summary>
    ''' The parameterless constructor supplies the startup message. Derived screens pass their own
    ''' message through the protected constructor.
    ''' </summary>
    Public Sub New()
        Me.New("起動しています。しばらくお待ちください。")
    End Sub

    Protected Sub New(ByVal message As String)
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "メタデータエディタ"
        Me.ClientSize = New Size(360, 80)
        Dim lblMessage As New Label
        ' The label fills the client area and centres its text both ways.
        lblMessage.Dock = DockStyle.Fill
        lblMessage.TextAlign = ContentAlignment.MiddleCenter
        lblMessage.Text = message
        Me.Controls.Add(lblMessage)
    End Sub
End Class
