Public Class uc参照系情報_参照系情報_パネル


    ''' <summary>
    ''' Control numbers 93 to 96 are assigned in the designer, not here.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
