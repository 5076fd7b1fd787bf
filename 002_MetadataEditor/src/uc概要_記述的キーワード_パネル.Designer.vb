<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_記述的キーワード_パネル
    Inherits ucPanelCommon

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc概要_記述的キーワード_パネル))
        Me.ucKeyWordType = New MetadataEditor.ucComboBox()
        Me.ucKeyWord = New MetadataEditor.ucMultiText()
        Me.SuspendLayout()
        '
        'ucKeyWordType
        '
        Me.ucKeyWordType.AddPropCodeList = Nothing
        Me.ucKeyWordType.AddPropControlNo = "14"
        Me.ucKeyWordType.AddPropDependentParentValue = Nothing
        Me.ucKeyWordType.AddPropDependentValue = Nothing
        Me.ucKeyWordType.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucKeyWordType.AddPropInitializeValue = Nothing
        Me.ucKeyWordType.AddPropInput = False
        Me.ucKeyWordType.AddPropLabelCaption = "キーワード分類"
        Me.ucKeyWordType.AddPropLabelWidth = 170
        Me.ucKeyWordType.AddPropMustPictureVisible = False
        Me.ucKeyWordType.AddPropXMLDescription = Nothing
        Me.ucKeyWordType.AddPropXMLDoc = Nothing
        Me.ucKeyWordType.AddPropXMLGroupNo = 0
        Me.ucKeyWordType.AddPropXMLGroupTag = Nothing
        Me.ucKeyWordType.AddPropXMLTag = Nothing
        Me.ucKeyWordType.AddPropXMLTagJapanese = Nothing
        Me.ucKeyWordType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucKeyWordType.BackColor = System.Drawing.Color.Transparent
        Me.ucKeyWordType.currentNode = Nothing
        Me.ucKeyWordType.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucKeyWordType.Location = New System.Drawing.Point(3, 157)
        Me.ucKeyWordType.Name = "ucKeyWordType"
        Me.ucKeyWordType.Size = New System.Drawing.Size(978, 21)
        Me.ucKeyWordType.TabIndex = 3
        '
        'ucKeyWord
        '
        Me.ucKeyWord.AddPropControlNo = "13"
        Me.ucKeyWord.AddPropDependentValue = Nothing
        Me.ucKeyWord.AddPropInitializeValue = Nothing
        Me.ucKeyWord.AddPropInput = False
        Me.ucKeyWord.AddPropLabelCaption = "キーワード"
        Me.ucKeyWord.AddPropLabelWidth = 150
        Me.ucKeyWord.AddPropRowCount = 10
        Me.ucKeyWord.AddPropXMLDescription = Nothing
        Me.ucKeyWord.AddPropXMLDoc = Nothing
        Me.ucKeyWord.AddPropXMLGroupNo = 0
        Me.ucKeyWord.AddPropXMLGroupTag = Nothing
        Me.ucKeyWord.AddPropXMLTag = Nothing
        Me.ucKeyWord.AddPropXMLTagJapanese = Nothing
        Me.ucKeyWord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucKeyWord.BackColor = System.Drawing.Color.Transparent
        Me.ucKeyWord.currentNode = Nothing
        Me.ucKeyWord.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucKeyWord.Location = New System.Drawing.Point(3, 3)
        Me.ucKeyWord.Name = "ucKeyWord"
        Me.ucKeyWord.RowDatas = CType(resources.GetObject("ucKeyWord.RowDatas"), System.Collections.Generic.IDictionary(Of Integer, String))
        Me.ucKeyWord.Size = New System.Drawing.Size(978, 133)
        Me.ucKeyWord.TabIndex = 2
        '
        'uc概要_記述的キーワード_パネル
        '
        Me.Controls.Add(Me.ucKeyWordType)
        Me.Controls.Add(Me.ucKeyWord)
        Me.Name = "uc概要_記述的キーワード_パネル"
        Me.Size = New System.Drawing.Size(1015, 209)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ucKeyWordType As ucComboBox
    Protected Friend WithEvents ucKeyWord As ucMultiText

End Class
