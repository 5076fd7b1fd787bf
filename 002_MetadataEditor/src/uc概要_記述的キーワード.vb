' Sets the title and category text after designer setup, then calls createChildControlCommonList.
Option Strict On
Public Class uc概要_記述的キーワード
    Inherits ucCommon
    Public Const CNST_TITLE As String = "記述的キーワード"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        createChildControlCommonList()

    End Sub

End Class
