''' <summary>
''' データ品質　整備範囲の緯度経度　ユーザーコントロール
''' </summary>
Public Class ucデータ品質情報_整備範囲の緯度経度

    ''' <summary>
    ''' These two constants are copied into titleValue and BunruiValue by the constructor; the 分類
    ''' string is the same as the one in the レベル control.
    ''' </summary>
    Public Const CNST_TITLE As String = "適用範囲"
    Public Const CNST_BUNRUI As String = "データの品質情報"


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        ' Each child control of the embedded panel gets a fixed number string, running from 105 to
        ' 133 in the order of the blocks below.
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcPolygon.AddPropControlNo = "105"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucTitle1.AddPropControlNo = "106"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDate1.AddPropControlNo = "107"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType1.AddPropControlNo = "108"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei1.AddPropControlNo = "109"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai1.AddPropControlNo = "110"
        ' Each AddPropSelectControls value is a comma-separated list of numbers assigned elsewhere
        ' in this constructor, so UcSelectHorei3's "106,107,108" names ucTitle1, ucDate1 and
        ' ucDateType1; renumbering a control means editing the lists that name it too.
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectHorei3.AddPropSelectControls = "106,107,108"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucWest.AddPropControlNo = "111"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucEast.AddPropControlNo = "112"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucSouth.AddPropControlNo = "113"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucNorth.AddPropControlNo = "114"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucTitle2.AddPropControlNo = "115"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDate2.AddPropControlNo = "116"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType2.AddPropControlNo = "117"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei2.AddPropControlNo = "118"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai2.AddPropControlNo = "119"
        ' Here the coordinate selector groups the four bounds 111 to 114 (ucWest, ucEast, ucSouth,
        ' ucNorth), while UcSelectHorei1 groups the second title, date and date type.
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucSelectZahyo.AddPropSelectControls = "111,112,113,114"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectHorei1.AddPropSelectControls = "115,116,117"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucXMin.AddPropControlNo = "120"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucXMax.AddPropControlNo = "121"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucYMin.AddPropControlNo = "122"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucYMax.AddPropControlNo = "123"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucTitle3.AddPropControlNo = "124"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDate3.AddPropControlNo = "125"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType3.AddPropControlNo = "126"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei3.AddPropControlNo = "127"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai3.AddPropControlNo = "128"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectZahyo2.AddPropSelectControls = "120,121,122,123"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectHorei2.AddPropSelectControls = "124,125,126"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcTitle4.AddPropControlNo = "129"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcDate4.AddPropControlNo = "130"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType4.AddPropControlNo = "131"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcChiriMeiSelect.AddPropSelectControls = "129,130,131"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcCity1.AddPropControlNo = "132"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai4.AddPropControlNo = "133"


        ' Called only after every number and selector list above has been set, as in the other
        ' data quality controls.
        Me.createChildControlCommonList()
    End Sub
    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        ' Fetches the matching panel from the form's panel collection by its fixed key and child
        ' name, then copies its values into this control's own panel; CType fails if the child
        ' found is not a ucPanelCommon.
        Dim objPanelCommon As ucPanelCommon = CType(formPanels.Panels("データの整備範囲_整備範囲の緯度経度").getChildControl("Ucデータの整備範囲_整備範囲の緯度経度_パネル1"), ucPanelCommon)
        Ucデータの整備範囲_整備範囲の緯度経度_パネル1.copyValue(objPanelCommon)
    End Sub

    Private Sub Ucデータの整備範囲_整備範囲の緯度経度_パネル1_Load(sender As Object, e As EventArgs) Handles Ucデータの整備範囲_整備範囲の緯度経度_パネル1.Load

    End Sub
End Class
