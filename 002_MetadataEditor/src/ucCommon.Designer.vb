<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCommon
    Inherits System.Windows.Forms.UserControl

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
        Me.pnlCommonCaption = New System.Windows.Forms.Panel()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.lblCaption = New System.Windows.Forms.Label()
        Me.lblCaption2 = New System.Windows.Forms.Label()
        Me.pnlCommonCaption2 = New System.Windows.Forms.Panel()
        Me.pnlCommonCaption.SuspendLayout()
        Me.pnlCommonCaption2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCommonCaption
        '
        Me.pnlCommonCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlCommonCaption.Controls.Add(Me.lblCount)
        Me.pnlCommonCaption.Controls.Add(Me.lblCaption)
        Me.pnlCommonCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCommonCaption.Location = New System.Drawing.Point(0, 0)
        Me.pnlCommonCaption.Name = "pnlCommonCaption"
        Me.pnlCommonCaption.Size = New System.Drawing.Size(1015, 35)
        Me.pnlCommonCaption.TabIndex = 2
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.AutoSize = True
        Me.lblCount.BackColor = System.Drawing.Color.White
        Me.lblCount.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCount.Location = New System.Drawing.Point(940, 12)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(40, 16)
        Me.lblCount.TabIndex = 3
        Me.lblCount.Text = "1/10"
        '
        'lblCaption
        '
        Me.lblCaption.BackColor = System.Drawing.Color.White
        Me.lblCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCaption.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(0, 0)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(1015, 35)
        Me.lblCaption.TabIndex = 0
        Me.lblCaption.Text = "ここにキャプションを"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCaption2
        '
        Me.lblCaption2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaption2.Location = New System.Drawing.Point(9, 0)
        Me.lblCaption2.Name = "lblCaption2"
        Me.lblCaption2.Size = New System.Drawing.Size(380, 16)
        Me.lblCaption2.TabIndex = 26
        Me.lblCaption2.Text = "オレンジのアイコンが付いた項目は必ず入力または選択して下さい。"
        '
        'pnlCommonCaption2
        '
        Me.pnlCommonCaption2.Controls.Add(Me.lblCaption2)
        Me.pnlCommonCaption2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCommonCaption2.Location = New System.Drawing.Point(0, 35)
        Me.pnlCommonCaption2.Name = "pnlCommonCaption2"
        Me.pnlCommonCaption2.Size = New System.Drawing.Size(1015, 16)
        Me.pnlCommonCaption2.TabIndex = 27
        '
        'ucCommon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.pnlCommonCaption2)
        Me.Controls.Add(Me.pnlCommonCaption)
        Me.MinimumSize = New System.Drawing.Size(570, 300)
        Me.Name = "ucCommon"
        Me.Size = New System.Drawing.Size(1015, 450)
        Me.pnlCommonCaption.ResumeLayout(False)
        Me.pnlCommonCaption.PerformLayout()
        Me.pnlCommonCaption2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlCommonCaption As Panel
    Friend WithEvents lblCaption As Label
    Friend WithEvents lblCount As Label
    Friend WithEvents lblCaption2 As Label
    Friend WithEvents pnlCommonCaption2 As Panel
End Class
