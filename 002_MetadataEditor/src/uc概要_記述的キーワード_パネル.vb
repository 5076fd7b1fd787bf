''' <summary>
''' ucPanelCommon-derived panel whose constructor only builds its designer layout.
''' </summary>
Public Class uc概要_記述的キーワード_パネル
    Inherits ucPanelCommon

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

End Class
