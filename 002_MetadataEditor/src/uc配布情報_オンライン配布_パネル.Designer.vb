<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc配布情報_オンライン配布_パネル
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UcText2 = New MetadataEditor.ucText()
        Me.UcText1 = New MetadataEditor.ucText()
        Me.SuspendLayout()
        '
        'UcText2
        '
        Me.UcText2.AddPropControlNo = "100"
        Me.UcText2.AddPropDependentValue = Nothing
        Me.UcText2.AddPropInitializeValue = Nothing
        Me.UcText2.AddPropInput = False
        Me.UcText2.AddPropLabelCaption = "URLの内容"
        Me.UcText2.AddPropLabelWidth = 120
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
        Me.UcText2.Location = New System.Drawing.Point(3, 32)
        Me.UcText2.Name = "UcText2"
        Me.UcText2.Size = New System.Drawing.Size(638, 23)
        Me.UcText2.TabIndex = 3
        '
        'UcText1
        '
        Me.UcText1.AddPropControlNo = "99"
        Me.UcText1.AddPropDependentValue = Nothing
        Me.UcText1.AddPropInitializeValue = Nothing
        Me.UcText1.AddPropInput = False
        Me.UcText1.AddPropLabelCaption = "URL"
        Me.UcText1.AddPropLabelWidth = 100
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
        Me.UcText1.Location = New System.Drawing.Point(3, 3)
        Me.UcText1.Name = "UcText1"
        Me.UcText1.Size = New System.Drawing.Size(638, 23)
        Me.UcText1.TabIndex = 2
        '
        'uc配布情報_オンライン配布_パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UcText2)
        Me.Controls.Add(Me.UcText1)
        Me.Name = "uc配布情報_オンライン配布_パネル"
        Me.Size = New System.Drawing.Size(663, 105)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcText2 As ucText
    Friend WithEvents UcText1 As ucText

End Class
