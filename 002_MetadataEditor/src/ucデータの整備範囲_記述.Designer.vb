<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータの整備範囲_記述
    Inherits MetadataEditor.ucCommon

    'ユーザー コントロールが、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.ucSeibiHani = New ucText()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ucSeibiHani)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 203)
        Me.Panel1.TabIndex = 3
        '
        'ucSeibiHani
        '
        Me.ucSeibiHani.AddPropControlNo = "50"
        Me.ucSeibiHani.AddPropDependentValue = Nothing
        Me.ucSeibiHani.AddPropInitializeValue = Nothing
        Me.ucSeibiHani.AddPropInput = False
        Me.ucSeibiHani.AddPropLabelCaption = "整備範囲（自由記述）"
        Me.ucSeibiHani.AddPropMultiLine = True
        Me.ucSeibiHani.AddPropXMLDescription = Nothing
        Me.ucSeibiHani.AddPropXMLDoc = Nothing
        Me.ucSeibiHani.AddPropXMLGroupNo = 0
        Me.ucSeibiHani.AddPropXMLGroupTag = Nothing
        Me.ucSeibiHani.AddPropXMLTag = Nothing
        Me.ucSeibiHani.AddPropXMLTagJapanese = Nothing
        Me.ucSeibiHani.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucSeibiHani.BackColor = System.Drawing.Color.Transparent
        Me.ucSeibiHani.currentNode = Nothing
        Me.ucSeibiHani.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSeibiHani.Location = New System.Drawing.Point(12, 6)
        Me.ucSeibiHani.Name = "ucSeibiHani"
        Me.ucSeibiHani.Size = New System.Drawing.Size(983, 85)
        Me.ucSeibiHani.TabIndex = 2
        '
        'ucデータの整備範囲_記述
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータの整備範囲_記述"
        Me.Size = New System.Drawing.Size(1015, 254)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ucSeibiHani As ucText
End Class
