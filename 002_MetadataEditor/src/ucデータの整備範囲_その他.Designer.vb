<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータの整備範囲_その他
    Inherits MetadataEditor.ucCommonSelectPanel

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkSuichoku = New System.Windows.Forms.CheckBox()
        Me.chkTime = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkMokuteki = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkSuichoku)
        Me.Panel1.Controls.Add(Me.chkTime)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.chkMokuteki)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 261)
        Me.Panel1.TabIndex = 3
        '
        'chkSuichoku
        '
        Me.chkSuichoku.AutoSize = True
        Me.chkSuichoku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSuichoku.Location = New System.Drawing.Point(20, 144)
        Me.chkSuichoku.Name = "chkSuichoku"
        Me.chkSuichoku.Size = New System.Drawing.Size(78, 17)
        Me.chkSuichoku.TabIndex = 14
        Me.chkSuichoku.Text = "垂直要素"
        Me.chkSuichoku.UseVisualStyleBackColor = True
        '
        'chkTime
        '
        Me.chkTime.AutoSize = True
        Me.chkTime.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkTime.Location = New System.Drawing.Point(20, 109)
        Me.chkTime.Name = "chkTime"
        Me.chkTime.Size = New System.Drawing.Size(78, 17)
        Me.chkTime.TabIndex = 13
        Me.chkTime.Text = "時間要素"
        Me.chkTime.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(413, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "以下の項目は、データの整備範囲のうち入力しなくても構わない項目です。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(431, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "入力する場合には、必要な項目にチェックを入れてから「次へ」進んでください。"
        '
        'chkMokuteki
        '
        Me.chkMokuteki.AutoSize = True
        Me.chkMokuteki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkMokuteki.Location = New System.Drawing.Point(20, 74)
        Me.chkMokuteki.Name = "chkMokuteki"
        Me.chkMokuteki.Size = New System.Drawing.Size(152, 17)
        Me.chkMokuteki.TabIndex = 11
        Me.chkMokuteki.Text = "整備範囲に関する情報"
        Me.chkMokuteki.UseVisualStyleBackColor = True
        '
        'ucデータの整備範囲_その他
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータの整備範囲_その他"
        Me.Size = New System.Drawing.Size(1015, 312)
        Me.VisibleLabelCpation2 = False
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkSuichoku As System.Windows.Forms.CheckBox
    Friend WithEvents chkTime As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkMokuteki As System.Windows.Forms.CheckBox

End Class
