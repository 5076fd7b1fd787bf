' Sets this panel's title and category from its constants and assigns AddPropControlNo values to
' the start, end and select controls of its child panel. The btnCopy button copies values into
' that child panel from the child of the same name in the panel registered as "データの整備範囲_時間要素".
Imports System.Windows.Forms

Public Class ucデータ品質情報_時間要素

    Public Const CNST_TITLE As String = "時間要素"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        Me.Ucデータの整備範囲_時間要素_パネル1.ucStart.AddPropControlNo = "135"
        Me.Ucデータの整備範囲_時間要素_パネル1.ucEnd.AddPropControlNo = "136"
        Me.Ucデータの整備範囲_時間要素_パネル1.UcSelect1.AddPropControlNo = "2017"
        ' The select control gets the start and end numbers as a comma-separated list, so it must
        ' be kept in step with the two lines above.
        Me.Ucデータの整備範囲_時間要素_パネル1.UcSelect1.AddPropSelectControls = "135,136"

        createChildControlCommonList()

    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Dim cl As ucPanelCommon = Me.formPanels.Panels("データの整備範囲_時間要素").getChildControl("Ucデータの整備範囲_時間要素_パネル1")
        Me.Ucデータの整備範囲_時間要素_パネル1.copyValue(cl)
    End Sub
End Class
