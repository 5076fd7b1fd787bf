<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_基本情報
    Inherits MetadataEditor.ucCommon

    'UserControl1 はコンポーネント デザイナーのサポートに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'UserControl1 では、Windows フォーム デザイナーを使用して定義されています。
    'これらは、Windows フォーム デザイナーを使用して変更します。  
   <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UcComboBox1 = New MetadataEditor.ucComboBox()
        Me.UcDateOnly1 = New MetadataEditor.ucDate()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ucMojiCode = New MetadataEditor.ucComboBox()
        Me.ucTitle = New MetadataEditor.ucText()
        Me.ucLanguage = New MetadataEditor.ucComboBox()
        Me.UcYoyaku = New MetadataEditor.ucText()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.UcComboBox1)
        Me.Panel1.Controls.Add(Me.UcDateOnly1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ucMojiCode)
        Me.Panel1.Controls.Add(Me.ucTitle)
        Me.Panel1.Controls.Add(Me.ucLanguage)
        Me.Panel1.Controls.Add(Me.UcYoyaku)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 255)
        Me.Panel1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(113, 158)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "(納品日)"
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "5"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = Nothing
        Me.UcComboBox1.AddPropLabelWidth = 1
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = CType(0, Short)
        Me.UcComboBox1.AddPropXMLGroupTag = Nothing
        Me.UcComboBox1.AddPropXMLTag = Nothing
        Me.UcComboBox1.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox1.currentNode = Nothing
        Me.UcComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox1.Location = New System.Drawing.Point(333, 158)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(134, 24)
        Me.UcComboBox1.TabIndex = 5
        '
        'UcDateOnly1
        '
        Me.UcDateOnly1.AddPropControlNo = "4"
        Me.UcDateOnly1.AddPropDependentParentValue = Nothing
        Me.UcDateOnly1.AddPropDependentValue = Nothing
        Me.UcDateOnly1.AddPropInitializeValue = Nothing
        Me.UcDateOnly1.AddPropInput = False
        Me.UcDateOnly1.AddPropLabelCaption = "データの日付"
        Me.UcDateOnly1.AddPropLabelWidth = 160
        Me.UcDateOnly1.AddPropXMLDescription = Nothing
        Me.UcDateOnly1.AddPropXMLDoc = Nothing
        Me.UcDateOnly1.AddPropXMLGroupNo = CType(0, Short)
        Me.UcDateOnly1.AddPropXMLGroupTag = Nothing
        Me.UcDateOnly1.AddPropXMLTag = Nothing
        Me.UcDateOnly1.AddPropXMLTagJapanese = Nothing
        Me.UcDateOnly1.BackColor = System.Drawing.Color.Transparent
        Me.UcDateOnly1.currentNode = Nothing
        Me.UcDateOnly1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcDateOnly1.Location = New System.Drawing.Point(13, 158)
        Me.UcDateOnly1.Name = "UcDateOnly1"
        Me.UcDateOnly1.Size = New System.Drawing.Size(314, 24)
        Me.UcDateOnly1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(113, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "(作業名)"
        '
        'ucMojiCode
        '
        Me.ucMojiCode.AddPropCodeList = Nothing
        Me.ucMojiCode.AddPropControlNo = "6"
        Me.ucMojiCode.AddPropDependentParentValue = Nothing
        Me.ucMojiCode.AddPropDependentValue = Nothing
        Me.ucMojiCode.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucMojiCode.AddPropInitializeValue = Nothing
        Me.ucMojiCode.AddPropInput = False
        Me.ucMojiCode.AddPropLabelCaption = "データの文字コード"
        Me.ucMojiCode.AddPropLabelWidth = 160
        Me.ucMojiCode.AddPropXMLDescription = Nothing
        Me.ucMojiCode.AddPropXMLDoc = Nothing
        Me.ucMojiCode.AddPropXMLGroupNo = CType(0, Short)
        Me.ucMojiCode.AddPropXMLGroupTag = Nothing
        Me.ucMojiCode.AddPropXMLTag = Nothing
        Me.ucMojiCode.AddPropXMLTagJapanese = Nothing
        Me.ucMojiCode.BackColor = System.Drawing.Color.Transparent
        Me.ucMojiCode.currentNode = Nothing
        Me.ucMojiCode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucMojiCode.Location = New System.Drawing.Point(13, 187)
        Me.ucMojiCode.Name = "ucMojiCode"
        Me.ucMojiCode.Size = New System.Drawing.Size(400, 21)
        Me.ucMojiCode.TabIndex = 6
        '
        'ucTitle
        '
        Me.ucTitle.AddPropControlNo = "3"
        Me.ucTitle.AddPropDependentValue = Nothing
        Me.ucTitle.AddPropInitializeValue = Nothing
        Me.ucTitle.AddPropInput = False
        Me.ucTitle.AddPropLabelCaption = "空間データ名"
        Me.ucTitle.AddPropLabelWidth = 160
        Me.ucTitle.AddPropXMLDescription = Nothing
        Me.ucTitle.AddPropXMLDoc = Nothing
        Me.ucTitle.AddPropXMLGroupNo = CType(0, Short)
        Me.ucTitle.AddPropXMLGroupTag = Nothing
        Me.ucTitle.AddPropXMLTag = "identificationInfo/MD_DataIdentification/citation/title"
        Me.ucTitle.AddPropXMLTagJapanese = Nothing
        Me.ucTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucTitle.BackColor = System.Drawing.Color.Transparent
        Me.ucTitle.currentNode = Nothing
        Me.ucTitle.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTitle.Location = New System.Drawing.Point(13, 128)
        Me.ucTitle.Name = "ucTitle"
        Me.ucTitle.Size = New System.Drawing.Size(980, 23)
        Me.ucTitle.TabIndex = 3
        '
        'ucLanguage
        '
        Me.ucLanguage.AddPropCodeList = Nothing
        Me.ucLanguage.AddPropControlNo = "2"
        Me.ucLanguage.AddPropDependentParentValue = Nothing
        Me.ucLanguage.AddPropDependentValue = Nothing
        Me.ucLanguage.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucLanguage.AddPropInitializeValue = Nothing
        Me.ucLanguage.AddPropInput = False
        Me.ucLanguage.AddPropLabelCaption = "データの言語"
        Me.ucLanguage.AddPropLabelWidth = 160
        Me.ucLanguage.AddPropXMLDescription = Nothing
        Me.ucLanguage.AddPropXMLDoc = Nothing
        Me.ucLanguage.AddPropXMLGroupNo = CType(0, Short)
        Me.ucLanguage.AddPropXMLGroupTag = Nothing
        Me.ucLanguage.AddPropXMLTag = "identificationInfo/MD_DataIdentification/language/isoCode"
        Me.ucLanguage.AddPropXMLTagJapanese = Nothing
        Me.ucLanguage.BackColor = System.Drawing.Color.Transparent
        Me.ucLanguage.currentNode = Nothing
        Me.ucLanguage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucLanguage.Location = New System.Drawing.Point(13, 98)
        Me.ucLanguage.Name = "ucLanguage"
        Me.ucLanguage.Size = New System.Drawing.Size(400, 21)
        Me.ucLanguage.TabIndex = 2
        '
        'UcYoyaku
        '
        Me.UcYoyaku.AddPropControlNo = "1"
        Me.UcYoyaku.AddPropDependentValue = Nothing
        Me.UcYoyaku.AddPropInitializeValue = Nothing
        Me.UcYoyaku.AddPropInput = False
        Me.UcYoyaku.AddPropLabelCaption = "データの要約"
        Me.UcYoyaku.AddPropLabelWidth = 160
        Me.UcYoyaku.AddPropMultiLine = True
        Me.UcYoyaku.AddPropXMLDescription = Nothing
        Me.UcYoyaku.AddPropXMLDoc = Nothing
        Me.UcYoyaku.AddPropXMLGroupNo = CType(0, Short)
        Me.UcYoyaku.AddPropXMLGroupTag = Nothing
        Me.UcYoyaku.AddPropXMLTag = "identificationInfo/MD_DataIdentification/abstract"
        Me.UcYoyaku.AddPropXMLTagJapanese = Nothing
        Me.UcYoyaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcYoyaku.BackColor = System.Drawing.Color.Transparent
        Me.UcYoyaku.currentNode = Nothing
        Me.UcYoyaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcYoyaku.Location = New System.Drawing.Point(12, 6)
        Me.UcYoyaku.Name = "UcYoyaku"
        Me.UcYoyaku.Size = New System.Drawing.Size(980, 86)
        Me.UcYoyaku.TabIndex = 0
        '
        'uc概要_基本情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc概要_基本情報"
        Me.Size = New System.Drawing.Size(1015, 306)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents UcYoyaku As ucText
    Friend WithEvents ucLanguage As ucComboBox
    Friend WithEvents ucTitle As ucText
    Friend WithEvents ucMojiCode As ucComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents UcDateOnly1 As ucDate
    Friend WithEvents UcComboBox1 As ucComboBox
End Class
