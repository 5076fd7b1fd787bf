<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータの整備範囲_時間要素_パネル
    Inherits ucPanelCommon

    'ユーザー コントロールがコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'ｳｨﾝﾄﾞｳ ﾌｫｰﾑ ﾃﾞｻﾞｲﾅｰで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはｳｨﾝﾄﾞｳ ﾌｫｰﾑ ﾃﾞｻﾞｲﾅｰで必要です。
    'ｳｨﾝﾄﾞｳ ﾌｫｰﾑ ﾃﾞｻﾞｲﾅｰを使用して修正できます。  
    'ｺｰﾄﾞ ｴﾃﾞｨﾀーを使って修正しないでください｡
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbSingle = New System.Windows.Forms.RadioButton()
        Me.rbRange = New System.Windows.Forms.RadioButton()
        Me.ucStart = New MetadataEditor.ucDate()
        Me.ucEnd = New MetadataEditor.ucDate()
        Me.UcSelect1 = New MetadataEditor.ucSelect()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbSingle
        '
        Me.rbSingle.AutoSize = True
        Me.rbSingle.Checked = True
        Me.rbSingle.Location = New System.Drawing.Point(353, 38)
        Me.rbSingle.Name = "rbSingle"
        Me.rbSingle.Size = New System.Drawing.Size(90, 17)
        Me.rbSingle.TabIndex = 47
        Me.rbSingle.TabStop = True
        Me.rbSingle.Text = "単一の日付"
        Me.rbSingle.UseVisualStyleBackColor = True
        Me.rbSingle.Visible = False
        '
        'rbRange
        '
        Me.rbRange.AutoSize = True
        Me.rbRange.Location = New System.Drawing.Point(353, 71)
        Me.rbRange.Name = "rbRange"
        Me.rbRange.Size = New System.Drawing.Size(51, 17)
        Me.rbRange.TabIndex = 48
        Me.rbRange.TabStop = True
        Me.rbRange.Text = "期間"
        Me.rbRange.UseVisualStyleBackColor = True
        Me.rbRange.Visible = False
        '
        'ucStart
        '
        Me.ucStart.AddPropControlNo = Nothing
        Me.ucStart.AddPropDependentParentValue = Nothing
        Me.ucStart.AddPropDependentValue = Nothing
        Me.ucStart.AddPropInitializeValue = Nothing
        Me.ucStart.AddPropInput = False
        Me.ucStart.AddPropLabelCaption = "開始日"
        Me.ucStart.AddPropLabelWidth = 100
        Me.ucStart.AddPropMustPictureVisible = False
        Me.ucStart.AddPropXMLDescription = Nothing
        Me.ucStart.AddPropXMLDoc = Nothing
        Me.ucStart.AddPropXMLGroupNo = 0
        Me.ucStart.AddPropXMLGroupTag = Nothing
        Me.ucStart.AddPropXMLTag = Nothing
        Me.ucStart.AddPropXMLTagJapanese = Nothing
        Me.ucStart.BackColor = System.Drawing.Color.Transparent
        Me.ucStart.currentNode = Nothing
        Me.ucStart.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucStart.Location = New System.Drawing.Point(16, 38)
        Me.ucStart.Name = "ucStart"
        Me.ucStart.Size = New System.Drawing.Size(238, 23)
        Me.ucStart.TabIndex = 49
        '
        'ucEnd
        '
        Me.ucEnd.AddPropControlNo = Nothing
        Me.ucEnd.AddPropDependentParentValue = Nothing
        Me.ucEnd.AddPropDependentValue = Nothing
        Me.ucEnd.AddPropInitializeValue = Nothing
        Me.ucEnd.AddPropInput = False
        Me.ucEnd.AddPropLabelCaption = "終了日"
        Me.ucEnd.AddPropLabelWidth = 100
        Me.ucEnd.AddPropMustPictureVisible = False
        Me.ucEnd.AddPropXMLDescription = Nothing
        Me.ucEnd.AddPropXMLDoc = Nothing
        Me.ucEnd.AddPropXMLGroupNo = 0
        Me.ucEnd.AddPropXMLGroupTag = Nothing
        Me.ucEnd.AddPropXMLTag = Nothing
        Me.ucEnd.AddPropXMLTagJapanese = Nothing
        Me.ucEnd.BackColor = System.Drawing.Color.Transparent
        Me.ucEnd.currentNode = Nothing
        Me.ucEnd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucEnd.Location = New System.Drawing.Point(16, 67)
        Me.ucEnd.Name = "ucEnd"
        Me.ucEnd.Size = New System.Drawing.Size(238, 23)
        Me.ucEnd.TabIndex = 50
        '
        'UcSelect1
        '
        Me.UcSelect1.AddPropControlNo = Nothing
        Me.UcSelect1.AddPropDependentValue = Nothing
        Me.UcSelect1.AddPropEnabeld = False
        Me.UcSelect1.AddPropInitializeValue = Nothing
        Me.UcSelect1.AddPropInput = False
        Me.UcSelect1.AddPropIsAnd = True
        Me.UcSelect1.AddPropLabelCaption = "データが収集された期間"
        Me.UcSelect1.AddPropSelectControls = "ucStart,ucEnd"
        Me.UcSelect1.AddPropXMLDescription = Nothing
        Me.UcSelect1.AddPropXMLDoc = Nothing
        Me.UcSelect1.AddPropXMLGroupNo = 0
        Me.UcSelect1.AddPropXMLGroupTag = Nothing
        Me.UcSelect1.AddPropXMLTag = Nothing
        Me.UcSelect1.AddPropXMLTagJapanese = Nothing
        Me.UcSelect1.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect1.currentNode = Nothing
        Me.UcSelect1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect1.Location = New System.Drawing.Point(6, 6)
        Me.UcSelect1.Name = "UcSelect1"
        Me.UcSelect1.Size = New System.Drawing.Size(19, 17)
        Me.UcSelect1.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ucEnd)
        Me.GroupBox1.Controls.Add(Me.ucStart)
        Me.GroupBox1.Controls.Add(Me.rbRange)
        Me.GroupBox1.Controls.Add(Me.rbSingle)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(540, 120)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "データが収集された期間"
        '
        'ucデータの整備範囲_時間要素_パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UcSelect1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ucデータの整備範囲_時間要素_パネル"
        Me.Size = New System.Drawing.Size(598, 298)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbSingle As System.Windows.Forms.RadioButton
    Friend WithEvents rbRange As System.Windows.Forms.RadioButton
    Friend WithEvents ucStart As MetadataEditor.ucDate
    Friend WithEvents ucEnd As MetadataEditor.ucDate
    Friend WithEvents UcSelect1 As MetadataEditor.ucSelect
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
