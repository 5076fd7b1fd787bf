<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_概要の図示_パネル
    Inherits ucPanelCommon

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UcComboBox1 = New MetadataEditor.ucComboBox()
        Me.UcEturanFileName = New MetadataEditor.ucText()
        Me.UcText2 = New MetadataEditor.ucText()
        Me.SuspendLayout()
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "12"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "サンプル図のファイル形式"
        Me.UcComboBox1.AddPropLabelWidth = 170
        Me.UcComboBox1.AddPropMustPictureVisible = False
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = 0
        Me.UcComboBox1.AddPropXMLGroupTag = Nothing
        Me.UcComboBox1.AddPropXMLTag = Nothing
        Me.UcComboBox1.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox1.currentNode = Nothing
        Me.UcComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox1.Location = New System.Drawing.Point(3, 110)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(400, 21)
        Me.UcComboBox1.TabIndex = 35
        '
        'UcEturanFileName
        '
        Me.UcEturanFileName.AddPropControlNo = "10"
        Me.UcEturanFileName.AddPropDependentValue = Nothing
        Me.UcEturanFileName.AddPropInitializeValue = Nothing
        Me.UcEturanFileName.AddPropInput = False
        Me.UcEturanFileName.AddPropLabelCaption = "サンプル図のファイル名"
        Me.UcEturanFileName.AddPropLabelWidth = 150
        Me.UcEturanFileName.AddPropXMLDescription = Nothing
        Me.UcEturanFileName.AddPropXMLDoc = Nothing
        Me.UcEturanFileName.AddPropXMLGroupNo = 0
        Me.UcEturanFileName.AddPropXMLGroupTag = Nothing
        Me.UcEturanFileName.AddPropXMLTag = Nothing
        Me.UcEturanFileName.AddPropXMLTagJapanese = Nothing
        Me.UcEturanFileName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcEturanFileName.BackColor = System.Drawing.Color.Transparent
        Me.UcEturanFileName.currentNode = Nothing
        Me.UcEturanFileName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcEturanFileName.Location = New System.Drawing.Point(3, 3)
        Me.UcEturanFileName.Name = "UcEturanFileName"
        Me.UcEturanFileName.Size = New System.Drawing.Size(524, 20)
        Me.UcEturanFileName.TabIndex = 33
        '
        'UcText2
        '
        Me.UcText2.AddPropControlNo = "11"
        Me.UcText2.AddPropDependentValue = Nothing
        Me.UcText2.AddPropInitializeValue = Nothing
        Me.UcText2.AddPropInput = False
        Me.UcText2.AddPropLabelCaption = "サンプル図の説明"
        Me.UcText2.AddPropLabelWidth = 170
        Me.UcText2.AddPropMultiLine = True
        Me.UcText2.AddPropMustPictureVisible = False
        Me.UcText2.AddPropXMLDescription = Nothing
        Me.UcText2.AddPropXMLDoc = Nothing
        Me.UcText2.AddPropXMLGroupNo = 0
        Me.UcText2.AddPropXMLGroupTag = Nothing
        Me.UcText2.AddPropXMLTag = Nothing
        Me.UcText2.AddPropXMLTagJapanese = Nothing
        Me.UcText2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcText2.BackColor = System.Drawing.Color.Transparent
        Me.UcText2.currentNode = Nothing
        Me.UcText2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcText2.Location = New System.Drawing.Point(3, 29)
        Me.UcText2.Name = "UcText2"
        Me.UcText2.Size = New System.Drawing.Size(524, 75)
        Me.UcText2.TabIndex = 34
        '
        'uc概要_概要の図示_パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UcComboBox1)
        Me.Controls.Add(Me.UcEturanFileName)
        Me.Controls.Add(Me.UcText2)
        Me.Name = "uc概要_概要の図示_パネル"
        Me.Size = New System.Drawing.Size(540, 170)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcComboBox1 As ucComboBox
    Friend WithEvents UcEturanFileName As ucText
    Friend WithEvents UcText2 As ucText

End Class
