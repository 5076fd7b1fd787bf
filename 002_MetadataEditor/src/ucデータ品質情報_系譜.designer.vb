<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucデータ品質情報_系譜
    Inherits MetadataEditor.ucCommon

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UcText1 = New MetadataEditor.ucText()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.UcText1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(582, 166)
        Me.Panel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(334, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "報告が入力されている場合は、入力する必要はありません。"
        '
        'UcText1
        '
        Me.UcText1.AddPropControlNo = "156"
        Me.UcText1.AddPropDependentValue = Nothing
        Me.UcText1.AddPropInitializeValue = Nothing
        Me.UcText1.AddPropInput = False
        Me.UcText1.AddPropLabelCaption = "測量に使用した元データの概要等"
        Me.UcText1.AddPropLabelWidth = 200
        Me.UcText1.AddPropMultiLine = True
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
        Me.UcText1.Location = New System.Drawing.Point(12, 24)
        Me.UcText1.Name = "UcText1"
        Me.UcText1.Size = New System.Drawing.Size(554, 104)
        Me.UcText1.TabIndex = 36
        '
        'ucデータ品質情報_系譜
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータ品質情報_系譜"
        Me.Size = New System.Drawing.Size(582, 217)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents UcText1 As ucText
    Friend WithEvents Label1 As Label
End Class
