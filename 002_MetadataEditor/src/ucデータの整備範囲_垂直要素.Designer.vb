<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータの整備範囲_垂直要素
    Inherits MetadataEditor.ucCommon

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
        Me.Ucデータの整備範囲_垂直要素_パネル1 = New MetadataEditor.ucデータの整備範囲_垂直要素_パネル()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Ucデータの整備範囲_垂直要素_パネル1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 370)
        Me.Panel1.TabIndex = 33
        '
        'Ucデータの整備範囲_垂直要素_パネル1
        '
        Me.Ucデータの整備範囲_垂直要素_パネル1.AddPropXMLGroupNo = 0
        Me.Ucデータの整備範囲_垂直要素_パネル1.AddPropXMLGroupTag = Nothing
        Me.Ucデータの整備範囲_垂直要素_パネル1.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータの整備範囲_垂直要素_パネル1.Location = New System.Drawing.Point(4, 6)
        Me.Ucデータの整備範囲_垂直要素_パネル1.Name = "Ucデータの整備範囲_垂直要素_パネル1"
        Me.Ucデータの整備範囲_垂直要素_パネル1.Size = New System.Drawing.Size(492, 347)
        Me.Ucデータの整備範囲_垂直要素_パネル1.TabIndex = 0
        '
        'ucデータの整備範囲_垂直要素
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータの整備範囲_垂直要素"
        Me.Size = New System.Drawing.Size(1015, 421)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Ucデータの整備範囲_垂直要素_パネル1 As MetadataEditor.ucデータの整備範囲_垂直要素_パネル

End Class
