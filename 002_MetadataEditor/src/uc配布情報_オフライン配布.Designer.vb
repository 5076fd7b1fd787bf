<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc配布情報_オフライン配布
    Inherits MetadataEditor.ucCommon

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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UcText1 = New MetadataEditor.ucText()
        Me.UcComboBox1 = New MetadataEditor.ucComboBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UcText1)
        Me.Panel1.Controls.Add(Me.UcComboBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(583, 117)
        Me.Panel1.TabIndex = 3
        '
        'UcText1
        '
        Me.UcText1.AddPropControlNo = "102"
        Me.UcText1.AddPropDependentValue = Nothing
        Me.UcText1.AddPropInitializeValue = Nothing
        Me.UcText1.AddPropInput = False
        Me.UcText1.AddPropLabelCaption = "配布するメディアの注意事項"
        Me.UcText1.AddPropMustPictureVisible = False
        Me.UcText1.AddPropXMLDescription = Nothing
        Me.UcText1.AddPropXMLDoc = Nothing
        Me.UcText1.AddPropXMLGroupNo = 1
        Me.UcText1.AddPropXMLGroupTag = Nothing
        Me.UcText1.AddPropXMLTag = Nothing
        Me.UcText1.AddPropXMLTagJapanese = Nothing
        Me.UcText1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcText1.BackColor = System.Drawing.Color.Transparent
        Me.UcText1.currentNode = Nothing
        Me.UcText1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcText1.Location = New System.Drawing.Point(12, 36)
        Me.UcText1.Name = "UcText1"
        Me.UcText1.Size = New System.Drawing.Size(522, 23)
        Me.UcText1.TabIndex = 36
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "101"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "配布するメディア"
        Me.UcComboBox1.AddPropMustPictureVisible = False
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = 1
        Me.UcComboBox1.AddPropXMLGroupTag = Nothing
        Me.UcComboBox1.AddPropXMLTag = Nothing
        Me.UcComboBox1.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcComboBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox1.currentNode = Nothing
        Me.UcComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox1.Location = New System.Drawing.Point(12, 6)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(522, 24)
        Me.UcComboBox1.TabIndex = 35
        '
        'uc配布情報_オフライン配布
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc配布情報_オフライン配布"
        Me.Size = New System.Drawing.Size(583, 168)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents UcComboBox1 As ucComboBox
    Friend WithEvents UcText1 As ucText
End Class
