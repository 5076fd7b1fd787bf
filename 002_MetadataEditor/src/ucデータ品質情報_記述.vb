' Sets title and category from its constants. The btnCopy button copies the text of ucSeibiHani in
' the "データの整備範囲_整備範囲に関する情報" panel into this panel's own ucSeibiHani.
Imports System.Windows.Forms

Public Class ucデータ品質情報_記述

    Public Const CNST_TITLE As String = "適用範囲に関する情報"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        createChildControlCommonList()

    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Dim cl As ucControlCommon = Me.formPanels.Panels("データの整備範囲_整備範囲に関する情報").getChildControl("ucSeibiHani")
        ' DirectCast throws InvalidCastException unless the control found is a ucText.
        Me.ucSeibiHani.txtText.Text = DirectCast(cl, ucText).txtText.Text
    End Sub
End Class
