<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータ品質情報_レベル
    Inherits ucCommon

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        Me.Panel1.Size = New System.Drawing.Size(538, 118)
        Me.Panel1.TabIndex = 3
        '
        'UcText1
        '
        Me.UcText1.AddPropControlNo = "104"
        Me.UcText1.AddPropDependentValue = Nothing
        Me.UcText1.AddPropInitializeValue = Nothing
        Me.UcText1.AddPropInput = False
        Me.UcText1.AddPropLabelCaption = "適用範囲の名称"
        Me.UcText1.AddPropLabelWidth = 206
        Me.UcText1.AddPropMustPictureVisible = False
        Me.UcText1.AddPropXMLDescription = Nothing
        Me.UcText1.AddPropXMLDoc = Nothing
        Me.UcText1.AddPropXMLGroupNo = 0
        Me.UcText1.AddPropXMLGroupTag = Nothing
        Me.UcText1.AddPropXMLTag = Nothing
        Me.UcText1.AddPropXMLTagJapanese = Nothing
        Me.UcText1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcText1.BackColor = System.Drawing.Color.Transparent
        Me.UcText1.currentNode = Nothing
        Me.UcText1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcText1.Location = New System.Drawing.Point(12, 33)
        Me.UcText1.Name = "UcText1"
        Me.UcText1.Size = New System.Drawing.Size(511, 23)
        Me.UcText1.TabIndex = 37
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "103"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "品質情報の適用範囲"
        Me.UcComboBox1.AddPropLabelWidth = 186
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = 0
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
        Me.UcComboBox1.Size = New System.Drawing.Size(511, 21)
        Me.UcComboBox1.TabIndex = 36
        '
        'ucデータ品質情報_レベル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータ品質情報_レベル"
        Me.Size = New System.Drawing.Size(538, 169)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UcComboBox1 As ucComboBox
    Friend WithEvents UcText1 As ucText
End Class
