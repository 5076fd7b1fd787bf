''' <summary>
''' A user control that, when constructed, sets its title and category and gives numbered IDs to the
''' child controls of its embedded range panel. It then builds its common child-control list, and
''' its copy button fills that panel from the form's panel of the same name.
''' </summary>
Public Class ucデータ品質情報_垂直要素

    Public Const CNST_TITLE As String = "垂直要素"   '表示・非表示　一覧定義に記述したタイトル情報と異なると表示されない
    Public Const CNST_BUNRUI As String = "データの品質情報"   '表示・非表示　一覧定義に記述したタイトル情報と異なると表示されない

    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucSaitei.AddPropControlNo = "137"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucSaiko.AddPropControlNo = "138"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucKeisokuTani.AddPropControlNo = "139"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucTanisyurui.AddPropControlNo = "140"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucTitle.AddPropControlNo = "141"
        Me.Ucデータの整備範囲_垂直要素_パネル1.UcDate1.AddPropControlNo = "142"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucDateType.AddPropControlNo = "143"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucTakasa.AddPropControlNo = "144"


        ' Groups the controls numbered 141, 142 and 143 above under the selector.
        Me.Ucデータの整備範囲_垂直要素_パネル1.UcSelect1.AddPropSelectControls = "141,142,143"

        ' Runs last, after every number and the grouping are set.
        createChildControlCommonList()

    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        '取込対象として「Ucデータの整備範囲_垂直要素」 
        'コピー元として、フォーム上の「データの整備範囲_垂直要素_パネル1」
        Dim oMotoPanel As ucPanelCommon = formPanels.Panels.Item("データの整備範囲_垂直要素").getChildControl("Ucデータの整備範囲_垂直要素_パネル1")
        Dim oSakiPanel As ucデータの整備範囲_垂直要素_パネル = Ucデータの整備範囲_垂直要素_パネル1

        oSakiPanel.copyValue(oMotoPanel)

    End Sub
End Class
