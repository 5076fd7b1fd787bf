''' <summary>
''' Sets up the panel for the metadata contact section. It sets the title and category, then hides
''' the responsible-person and role-name fields so that only the organisation name is left under an
''' "組織情報" group box. It moves the controls below up to close the gap, gives the remaining fields
''' the control numbers 64 to 76, and binds two selection controls to lists of those numbers. All of
''' this runs after InitializeComponent, so the child controls exist before they are changed.
''' createChildControlCommonList is called last, once every number has been set.
''' </summary>
Public Class ucお問合せ先_メタデータのお問合せ先
    Inherits ucCommon

    ''' <summary>
    ''' This is passed to the inherited titleValue in the constructor.
    ''' </summary>
    Public Const CNST_TITLE As String = "メタデータのお問合せ先"
    ''' <summary>
    ''' This is passed to the inherited BunruiValue and names the category this section belongs to.
    ''' </summary>
    Public Const CNST_BUNRUI As String = "お問合せ先"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期設定を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        ' The two hidden fields free this much vertical space. The same 57 is taken off the group
        ' box and panel heights and off the tops of the controls below them. For example, a
        ' ucYakuwari.Top of 200 becomes 143.
        Dim keepHeight As Integer = 57 ' 調整で使う高さ
        '---------------------------------------------------------------------------------------------------------------------
        ' GroupBox1内のコントロールをずらす
        '---------------------------------------------------------------------------------------------------------------------
        Dim keepTop As Integer = 0 ' 調整でずらす量
        '---------------------------------------------------------------------------------------------------------------------
        ' 項目マージ
        '---------------------------------------------------------------------------------------------------------------------
        ' 組織名
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucSosikimei.AddPropControlNo = "62"
        ' 責任者
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucSekinisya.Visible = False
        ' 役割名
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwarimei.Visible = False
        ' 組織名、責任者、役割名を1つに
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.GroupBox1.Text = "組織情報"
        ' 組織名以下のコントロールをずらす
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.Top += keepTop
        ' 組織名ラベル設定
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropLabelCaption = "組織名"
        ' グループボックスのサイズを小さくする
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.GroupBox1.Height -= keepHeight
        ' 役割
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwari.Top -= keepHeight
        ' Panel1 shrinks by the same amount so that no blank band is left at its bottom.
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.Panel1.Height -= keepHeight
        ' The checkbox moves by the same 57 as ucYakuwari, so the gap between them stays the same.
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.chkHissugai.Top -= keepHeight
        ' pnlHissugai moves with chkHissugai so the two stay lined up.
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.pnlHissugai.Top -= keepHeight
        ' 参照ラベル
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.lblSansyo.Visible = False
        '---------------------------------------------------------------------------------------------------------------------
        ' 他コントロールのAddPropControlNoを修正
        '---------------------------------------------------------------------------------------------------------------------
        ' 役割
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwari.AddPropControlNo = "64"
        ' 電話番号
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcTel.AddPropControlNo = "65"
        ' Faxの設定
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucFax.AddPropControlNo = "66"
        ' 住所の設定
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucAddress.AddPropControlNo = "67"
        ' 市区町村
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucCity.AddPropControlNo = "68"
        ' 都道府県
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucPref.AddPropControlNo = "69"
        ' 郵便番号
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucZip.AddPropControlNo = "70"
        ' 国
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucCountry.AddPropControlNo = "71"
        ' メールアドレス
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucMail.AddPropControlNo = "72"
        ' URL
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucURL.AddPropControlNo = "73"
        ' URL説明
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucURLDescription.AddPropControlNo = "74"
        ' 案内先
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucAnnai.AddPropControlNo = "75"
        ' 手引先
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.ucTebiki.AddPropControlNo = "76"
        '---------------------------------------------------------------------------------------------------------------------
        ' エリア追加設定
        '---------------------------------------------------------------------------------------------------------------------
        ' 責任者・役割情報
        ' メインの設定
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropControlNo = "2010"
        ' UcSelect1の初期状態は非表示で
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.Visible = False
        '必須マークを出さない
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropMustPictureVisible = False

        ' 選択先
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropSelectControls = "61,62,63"
        '指定している複数項目が必須のときは必須マークを表示(追加)
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect2.AddPropControlNo = "2017"
        ' This list holds eleven numbers, from 65 through 76, and leaves out 64 (role) and 71
        ' (country). By the comment above, the mandatory mark shows when the listed items are
        ' mandatory.
        Me.ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect2.AddPropSelectControls = "65,66,67,68,69,70,72,73,74,75,76"
        ' コントロールの整理
        createChildControlCommonList()
        '---------------------------------------------------------------------------------------------------------------------

    End Sub

End Class
