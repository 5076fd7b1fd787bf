<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class uc配布情報_書式
    Inherits ucCommon

    'ユーザー コントロールはコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Uc配布情報_書式_パネル1 = New MetadataEditor.uc配布情報_書式_パネル()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Uc配布情報_書式_パネル2 = New MetadataEditor.uc配布情報_書式_パネル()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Uc配布情報_書式_パネル3 = New MetadataEditor.uc配布情報_書式_パネル()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Uc配布情報_書式_パネル4 = New MetadataEditor.uc配布情報_書式_パネル()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Uc配布情報_書式_パネル5 = New MetadataEditor.uc配布情報_書式_パネル()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(598, 439)
        Me.TabControl1.TabIndex = 28
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Uc配布情報_書式_パネル1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(590, 413)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Uc配布情報_書式_パネル1
        '
        Me.Uc配布情報_書式_パネル1.AddPropXMLGroupNo = 1
        Me.Uc配布情報_書式_パネル1.AddPropXMLGroupTag = Nothing
        Me.Uc配布情報_書式_パネル1.BackColor = System.Drawing.Color.Transparent
        Me.Uc配布情報_書式_パネル1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc配布情報_書式_パネル1.Location = New System.Drawing.Point(3, 3)
        Me.Uc配布情報_書式_パネル1.Name = "Uc配布情報_書式_パネル1"
        Me.Uc配布情報_書式_パネル1.Size = New System.Drawing.Size(584, 407)
        Me.Uc配布情報_書式_パネル1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Uc配布情報_書式_パネル2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(590, 418)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Uc配布情報_書式_パネル2
        '
        Me.Uc配布情報_書式_パネル2.AddPropXMLGroupNo = 2
        Me.Uc配布情報_書式_パネル2.AddPropXMLGroupTag = Nothing
        Me.Uc配布情報_書式_パネル2.BackColor = System.Drawing.Color.Transparent
        Me.Uc配布情報_書式_パネル2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc配布情報_書式_パネル2.Location = New System.Drawing.Point(3, 3)
        Me.Uc配布情報_書式_パネル2.Name = "Uc配布情報_書式_パネル2"
        Me.Uc配布情報_書式_パネル2.Size = New System.Drawing.Size(584, 412)
        Me.Uc配布情報_書式_パネル2.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Uc配布情報_書式_パネル3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(590, 418)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Uc配布情報_書式_パネル3
        '
        Me.Uc配布情報_書式_パネル3.AddPropXMLGroupNo = 3
        Me.Uc配布情報_書式_パネル3.AddPropXMLGroupTag = Nothing
        Me.Uc配布情報_書式_パネル3.BackColor = System.Drawing.Color.Transparent
        Me.Uc配布情報_書式_パネル3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc配布情報_書式_パネル3.Location = New System.Drawing.Point(3, 3)
        Me.Uc配布情報_書式_パネル3.Name = "Uc配布情報_書式_パネル3"
        Me.Uc配布情報_書式_パネル3.Size = New System.Drawing.Size(584, 412)
        Me.Uc配布情報_書式_パネル3.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Uc配布情報_書式_パネル4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(590, 418)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Uc配布情報_書式_パネル4
        '
        Me.Uc配布情報_書式_パネル4.AddPropXMLGroupNo = 4
        Me.Uc配布情報_書式_パネル4.AddPropXMLGroupTag = Nothing
        Me.Uc配布情報_書式_パネル4.BackColor = System.Drawing.Color.Transparent
        Me.Uc配布情報_書式_パネル4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc配布情報_書式_パネル4.Location = New System.Drawing.Point(3, 3)
        Me.Uc配布情報_書式_パネル4.Name = "Uc配布情報_書式_パネル4"
        Me.Uc配布情報_書式_パネル4.Size = New System.Drawing.Size(584, 412)
        Me.Uc配布情報_書式_パネル4.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Uc配布情報_書式_パネル5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(590, 418)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Uc配布情報_書式_パネル5
        '
        Me.Uc配布情報_書式_パネル5.AddPropXMLGroupNo = 5
        Me.Uc配布情報_書式_パネル5.AddPropXMLGroupTag = Nothing
        Me.Uc配布情報_書式_パネル5.BackColor = System.Drawing.Color.Transparent
        Me.Uc配布情報_書式_パネル5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc配布情報_書式_パネル5.Location = New System.Drawing.Point(3, 3)
        Me.Uc配布情報_書式_パネル5.Name = "Uc配布情報_書式_パネル5"
        Me.Uc配布情報_書式_パネル5.Size = New System.Drawing.Size(584, 412)
        Me.Uc配布情報_書式_パネル5.TabIndex = 1
        '
        'uc配布情報_書式
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "uc配布情報_書式"
        Me.Size = New System.Drawing.Size(598, 490)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Uc配布情報_書式_パネル1 As uc配布情報_書式_パネル
    Friend WithEvents Uc配布情報_書式_パネル2 As uc配布情報_書式_パネル
    Friend WithEvents Uc配布情報_書式_パネル3 As uc配布情報_書式_パネル
    Friend WithEvents Uc配布情報_書式_パネル4 As uc配布情報_書式_パネル
    Friend WithEvents Uc配布情報_書式_パネル5 As uc配布情報_書式_パネル
End Class
