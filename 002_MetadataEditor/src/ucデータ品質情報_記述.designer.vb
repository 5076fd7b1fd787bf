<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータ品質情報_記述
    Inherits MetadataEditor.ucCommon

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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.ucSeibiHani = New MetadataEditor.ucText()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ucSeibiHani)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(542, 190)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCopy)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(542, 21)
        Me.Panel2.TabIndex = 3
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(0, 0)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(219, 21)
        Me.btnCopy.TabIndex = 0
        Me.btnCopy.Text = "データ整備範囲の情報からコピー"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'ucSeibiHani
        '
        Me.ucSeibiHani.AddPropControlNo = "134"
        Me.ucSeibiHani.AddPropDependentValue = Nothing
        Me.ucSeibiHani.AddPropInitializeValue = Nothing
        Me.ucSeibiHani.AddPropInput = False
        Me.ucSeibiHani.AddPropLabelCaption = "整備範囲に関する情報"
        Me.ucSeibiHani.AddPropLabelWidth = 150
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
        Me.ucSeibiHani.Location = New System.Drawing.Point(4, 27)
        Me.ucSeibiHani.Name = "ucSeibiHani"
        Me.ucSeibiHani.Size = New System.Drawing.Size(510, 99)
        Me.ucSeibiHani.TabIndex = 2
        '
        'ucデータ品質情報_記述
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータ品質情報_記述"
        Me.Size = New System.Drawing.Size(542, 241)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ucSeibiHani As ucText
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCopy As System.Windows.Forms.Button
End Class
