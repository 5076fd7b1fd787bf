''' <summary>
''' ucPanelCommon-derived panel whose constructor only runs InitializeComponent, adding nothing
''' else.
''' </summary>
Public Class uc配布情報_オンライン配布_パネル
    Inherits ucPanelCommon

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

End Class
