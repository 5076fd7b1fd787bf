''' <summary>
''' Sets title and category, numbers the panel's start, end and selector controls, then builds the
''' common child control list.
''' </summary>
Public Class ucデータの整備範囲_時間要素
    Inherits ucCommon

    Public Const CNST_TITLE As String = "時間要素"
    Public Const CNST_BUNRUI As String = "データの整備範囲"
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        'この項目に含まれる要素を定義する
        Ucデータの整備範囲_時間要素_パネル1.ucStart.AddPropControlNo = "51"
        Ucデータの整備範囲_時間要素_パネル1.ucEnd.AddPropControlNo = "52"

        Ucデータの整備範囲_時間要素_パネル1.UcSelect1.AddPropControlNo = "2009"
        ' Comma-separated numbers tie the selector to the start and end controls numbered above.
        Ucデータの整備範囲_時間要素_パネル1.UcSelect1.AddPropSelectControls = "51,52"

        createChildControlCommonList()
    End Sub

End Class
