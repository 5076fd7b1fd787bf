<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class uc概要_利用制限_パネル
    Inherits MetadataEditor.ucPanelCommon

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.UcText1 = New MetadataEditor.ucText()
        Me.SuspendLayout()
        '
        'UcText1
        '
        Me.UcText1.AddPropControlNo = "15"
        Me.UcText1.AddPropDependentValue = Nothing
        Me.UcText1.AddPropInitializeValue = Nothing
        Me.UcText1.AddPropInput = False
        Me.UcText1.AddPropLabelCaption = "データの利用制限"
        Me.UcText1.AddPropLabelWidth = 150
        Me.UcText1.AddPropMultiLine = True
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
        Me.UcText1.Location = New System.Drawing.Point(3, 3)
        Me.UcText1.Name = "UcText1"
        Me.UcText1.Size = New System.Drawing.Size(422, 181)
        Me.UcText1.TabIndex = 0
        '
        'uc概要_利用制限_パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcText1)
        Me.Name = "uc概要_利用制限_パネル"
        Me.Size = New System.Drawing.Size(453, 384)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UcText1 As ucText

End Class
