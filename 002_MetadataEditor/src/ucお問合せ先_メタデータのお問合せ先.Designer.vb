<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucお問合せ先_メタデータのお問合せ先
    Inherits MetadataEditor.ucCommon

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1 = New MetadataEditor.ucお問合せ先_メタデータのお問合せ先_パネル()
        Me.SuspendLayout()
        '
        'Ucお問合せ先_メタデータのお問合せ先_パネル1
        '
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.AddPropXMLGroupNo = 1
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.AddPropXMLGroupTag = Nothing
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.BackColor = System.Drawing.Color.Transparent
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.Location = New System.Drawing.Point(0, 51)
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.Name = "Ucお問合せ先_メタデータのお問合せ先_パネル1"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.Size = New System.Drawing.Size(592, 399)
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.TabIndex = 28
        '
        'ucお問合せ先_メタデータのお問合せ先
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Ucお問合せ先_メタデータのお問合せ先_パネル1)
        Me.MinimumSize = New System.Drawing.Size(570, 450)
        Me.Name = "ucお問合せ先_メタデータのお問合せ先"
        Me.Size = New System.Drawing.Size(592, 450)
        Me.Controls.SetChildIndex(Me.Ucお問合せ先_メタデータのお問合せ先_パネル1, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Ucお問合せ先_メタデータのお問合せ先_パネル1 As ucお問合せ先_メタデータのお問合せ先_パネル
End Class
