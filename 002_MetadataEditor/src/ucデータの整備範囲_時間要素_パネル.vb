''' <summary>
''' Panel whose constructor only runs designer initialization; the owning control numbers its
''' children.
''' </summary>
Public Class ucデータの整備範囲_時間要素_パネル
    Inherits ucPanelCommon

    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
End Class
