<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータ品質情報_整備範囲の緯度経度
    Inherits ucCommon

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
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1 = New MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度_パネル()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 400)
        Me.Panel1.TabIndex = 5
        '
        'Ucデータの整備範囲_整備範囲の緯度経度_パネル1
        '
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.AddPropXMLGroupNo = 0
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.AddPropXMLGroupTag = Nothing
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.Location = New System.Drawing.Point(0, 21)
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.Name = "Ucデータの整備範囲_整備範囲の緯度経度_パネル1"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.Size = New System.Drawing.Size(600, 379)
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCopy)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 21)
        Me.Panel2.TabIndex = 1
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
        'ucデータ品質情報_整備範囲の緯度経度
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.MinimumSize = New System.Drawing.Size(600, 450)
        Me.Name = "ucデータ品質情報_整備範囲の緯度経度"
        Me.Size = New System.Drawing.Size(600, 451)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Ucデータの整備範囲_整備範囲の緯度経度_パネル1 As MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度_パネル
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCopy As System.Windows.Forms.Button

End Class
