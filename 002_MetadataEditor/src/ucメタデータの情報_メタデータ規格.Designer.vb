<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucメタデータの情報_メタデータ規格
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ucMetaVersion = New MetadataEditor.ucText()
        Me.ucMetaKeiski = New MetadataEditor.ucText()
        Me.ucFileName = New MetadataEditor.ucText()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ucMetaVersion)
        Me.Panel1.Controls.Add(Me.ucMetaKeiski)
        Me.Panel1.Controls.Add(Me.ucFileName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(572, 249)
        Me.Panel1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(107, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "(助言番号)"
        '
        'ucMetaVersion
        '
        Me.ucMetaVersion.AddPropControlNo = "159"
        Me.ucMetaVersion.AddPropDependentValue = Nothing
        Me.ucMetaVersion.AddPropInitializeValue = Nothing
        Me.ucMetaVersion.AddPropInput = False
        Me.ucMetaVersion.AddPropLabelCaption = "メタデータ形式のバージョン"
        Me.ucMetaVersion.AddPropLabelWidth = 176
        Me.ucMetaVersion.AddPropMustPictureVisible = False
        Me.ucMetaVersion.AddPropXMLDescription = Nothing
        Me.ucMetaVersion.AddPropXMLDoc = Nothing
        Me.ucMetaVersion.AddPropXMLGroupNo = 0
        Me.ucMetaVersion.AddPropXMLGroupTag = Nothing
        Me.ucMetaVersion.AddPropXMLTag = Nothing
        Me.ucMetaVersion.AddPropXMLTagJapanese = Nothing
        Me.ucMetaVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucMetaVersion.BackColor = System.Drawing.Color.Transparent
        Me.ucMetaVersion.currentNode = Nothing
        Me.ucMetaVersion.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucMetaVersion.Location = New System.Drawing.Point(12, 56)
        Me.ucMetaVersion.Name = "ucMetaVersion"
        Me.ucMetaVersion.Size = New System.Drawing.Size(472, 23)
        Me.ucMetaVersion.TabIndex = 39
        '
        'ucMetaKeiski
        '
        Me.ucMetaKeiski.AddPropControlNo = "158"
        Me.ucMetaKeiski.AddPropDependentValue = Nothing
        Me.ucMetaKeiski.AddPropInitializeValue = Nothing
        Me.ucMetaKeiski.AddPropInput = False
        Me.ucMetaKeiski.AddPropLabelCaption = "メタデータ形式"
        Me.ucMetaKeiski.AddPropLabelWidth = 176
        Me.ucMetaKeiski.AddPropMustPictureVisible = False
        Me.ucMetaKeiski.AddPropXMLDescription = Nothing
        Me.ucMetaKeiski.AddPropXMLDoc = Nothing
        Me.ucMetaKeiski.AddPropXMLGroupNo = 0
        Me.ucMetaKeiski.AddPropXMLGroupTag = Nothing
        Me.ucMetaKeiski.AddPropXMLTag = Nothing
        Me.ucMetaKeiski.AddPropXMLTagJapanese = Nothing
        Me.ucMetaKeiski.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucMetaKeiski.BackColor = System.Drawing.Color.Transparent
        Me.ucMetaKeiski.currentNode = Nothing
        Me.ucMetaKeiski.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucMetaKeiski.Location = New System.Drawing.Point(12, 31)
        Me.ucMetaKeiski.Name = "ucMetaKeiski"
        Me.ucMetaKeiski.Size = New System.Drawing.Size(472, 23)
        Me.ucMetaKeiski.TabIndex = 38
        '
        'ucFileName
        '
        Me.ucFileName.AddPropControlNo = "157"
        Me.ucFileName.AddPropDependentValue = Nothing
        Me.ucFileName.AddPropInitializeValue = Nothing
        Me.ucFileName.AddPropInput = False
        Me.ucFileName.AddPropLabelCaption = "メタデータ名"
        Me.ucFileName.AddPropLabelWidth = 176
        Me.ucFileName.AddPropMustPictureVisible = False
        Me.ucFileName.AddPropXMLDescription = Nothing
        Me.ucFileName.AddPropXMLDoc = Nothing
        Me.ucFileName.AddPropXMLGroupNo = 0
        Me.ucFileName.AddPropXMLGroupTag = Nothing
        Me.ucFileName.AddPropXMLTag = Nothing
        Me.ucFileName.AddPropXMLTagJapanese = Nothing
        Me.ucFileName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucFileName.BackColor = System.Drawing.Color.Transparent
        Me.ucFileName.currentNode = Nothing
        Me.ucFileName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucFileName.Location = New System.Drawing.Point(12, 6)
        Me.ucFileName.Name = "ucFileName"
        Me.ucFileName.Size = New System.Drawing.Size(472, 23)
        Me.ucFileName.TabIndex = 37
        '
        'ucメタデータの情報_メタデータ規格
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucメタデータの情報_メタデータ規格"
        Me.Size = New System.Drawing.Size(572, 300)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ucMetaVersion As ucText
    Friend WithEvents ucMetaKeiski As ucText
    Friend WithEvents ucFileName As ucText
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
