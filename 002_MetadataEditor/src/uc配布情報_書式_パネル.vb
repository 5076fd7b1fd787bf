''' <summary>
''' ucPanelCommon-derived panel whose constructor only builds its designer layout.
''' </summary>
Public Class uc配布情報_書式_パネル
    Inherits ucPanelCommon

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

End Class
