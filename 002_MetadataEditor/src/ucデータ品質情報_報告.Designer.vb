<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータ品質情報_報告
    Inherits MetadataEditor.ucCommon

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル1 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル2 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル3 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル4 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル5 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル6 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル7 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル8 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル9 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル10 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル11 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル12 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル13 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル14 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Ucデータ品質情報_報告_パネル15 = New MetadataEditor.ucデータ品質情報_報告_パネル()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(650, 439)
        Me.TabControl1.TabIndex = 28
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Ucデータ品質情報_報告_パネル1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(642, 413)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル1
        '
        Me.Ucデータ品質情報_報告_パネル1.AddPropXMLGroupNo = 1
        Me.Ucデータ品質情報_報告_パネル1.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル1.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル1.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル1.Name = "Ucデータ品質情報_報告_パネル1"
        Me.Ucデータ品質情報_報告_パネル1.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Ucデータ品質情報_報告_パネル2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(642, 413)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル2
        '
        Me.Ucデータ品質情報_報告_パネル2.AddPropXMLGroupNo = 2
        Me.Ucデータ品質情報_報告_パネル2.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル2.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル2.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル2.Name = "Ucデータ品質情報_報告_パネル2"
        Me.Ucデータ品質情報_報告_パネル2.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Ucデータ品質情報_報告_パネル3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(642, 413)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル3
        '
        Me.Ucデータ品質情報_報告_パネル3.AddPropXMLGroupNo = 3
        Me.Ucデータ品質情報_報告_パネル3.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル3.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル3.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル3.Name = "Ucデータ品質情報_報告_パネル3"
        Me.Ucデータ品質情報_報告_パネル3.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル3.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Ucデータ品質情報_報告_パネル4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(642, 413)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル4
        '
        Me.Ucデータ品質情報_報告_パネル4.AddPropXMLGroupNo = 4
        Me.Ucデータ品質情報_報告_パネル4.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル4.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル4.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル4.Name = "Ucデータ品質情報_報告_パネル4"
        Me.Ucデータ品質情報_報告_パネル4.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル4.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Ucデータ品質情報_報告_パネル5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(642, 413)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル5
        '
        Me.Ucデータ品質情報_報告_パネル5.AddPropXMLGroupNo = 5
        Me.Ucデータ品質情報_報告_パネル5.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル5.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル5.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル5.Name = "Ucデータ品質情報_報告_パネル5"
        Me.Ucデータ品質情報_報告_パネル5.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル5.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Ucデータ品質情報_報告_パネル6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(642, 413)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル6
        '
        Me.Ucデータ品質情報_報告_パネル6.AddPropXMLGroupNo = 6
        Me.Ucデータ品質情報_報告_パネル6.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル6.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル6.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル6.Name = "Ucデータ品質情報_報告_パネル6"
        Me.Ucデータ品質情報_報告_パネル6.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル6.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Ucデータ品質情報_報告_パネル7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(642, 413)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル7
        '
        Me.Ucデータ品質情報_報告_パネル7.AddPropXMLGroupNo = 7
        Me.Ucデータ品質情報_報告_パネル7.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル7.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル7.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル7.Name = "Ucデータ品質情報_報告_パネル7"
        Me.Ucデータ品質情報_報告_パネル7.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル7.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Ucデータ品質情報_報告_パネル8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(642, 413)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル8
        '
        Me.Ucデータ品質情報_報告_パネル8.AddPropXMLGroupNo = 8
        Me.Ucデータ品質情報_報告_パネル8.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル8.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル8.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル8.Name = "Ucデータ品質情報_報告_パネル8"
        Me.Ucデータ品質情報_報告_パネル8.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル8.TabIndex = 1
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Ucデータ品質情報_報告_パネル9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(642, 413)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル9
        '
        Me.Ucデータ品質情報_報告_パネル9.AddPropXMLGroupNo = 9
        Me.Ucデータ品質情報_報告_パネル9.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル9.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル9.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル9.Name = "Ucデータ品質情報_報告_パネル9"
        Me.Ucデータ品質情報_報告_パネル9.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル9.TabIndex = 1
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Ucデータ品質情報_報告_パネル10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(642, 413)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル10
        '
        Me.Ucデータ品質情報_報告_パネル10.AddPropXMLGroupNo = 10
        Me.Ucデータ品質情報_報告_パネル10.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル10.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル10.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル10.Name = "Ucデータ品質情報_報告_パネル10"
        Me.Ucデータ品質情報_報告_パネル10.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル10.TabIndex = 1
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Ucデータ品質情報_報告_パネル11)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(642, 413)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル11
        '
        Me.Ucデータ品質情報_報告_パネル11.AddPropXMLGroupNo = 11
        Me.Ucデータ品質情報_報告_パネル11.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル11.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル11.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル11.Name = "Ucデータ品質情報_報告_パネル11"
        Me.Ucデータ品質情報_報告_パネル11.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル11.TabIndex = 1
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Ucデータ品質情報_報告_パネル12)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(642, 413)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル12
        '
        Me.Ucデータ品質情報_報告_パネル12.AddPropXMLGroupNo = 12
        Me.Ucデータ品質情報_報告_パネル12.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル12.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル12.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル12.Name = "Ucデータ品質情報_報告_パネル12"
        Me.Ucデータ品質情報_報告_パネル12.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル12.TabIndex = 1
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Ucデータ品質情報_報告_パネル13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(642, 413)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル13
        '
        Me.Ucデータ品質情報_報告_パネル13.AddPropXMLGroupNo = 13
        Me.Ucデータ品質情報_報告_パネル13.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル13.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル13.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル13.Name = "Ucデータ品質情報_報告_パネル13"
        Me.Ucデータ品質情報_報告_パネル13.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル13.TabIndex = 1
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Ucデータ品質情報_報告_パネル14)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(642, 413)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル14
        '
        Me.Ucデータ品質情報_報告_パネル14.AddPropXMLGroupNo = 14
        Me.Ucデータ品質情報_報告_パネル14.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル14.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル14.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル14.Name = "Ucデータ品質情報_報告_パネル14"
        Me.Ucデータ品質情報_報告_パネル14.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル14.TabIndex = 1
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Ucデータ品質情報_報告_パネル15)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(642, 413)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Ucデータ品質情報_報告_パネル15
        '
        Me.Ucデータ品質情報_報告_パネル15.AddPropXMLGroupNo = 15
        Me.Ucデータ品質情報_報告_パネル15.AddPropXMLGroupTag = Nothing
        Me.Ucデータ品質情報_報告_パネル15.BackColor = System.Drawing.Color.Transparent
        Me.Ucデータ品質情報_報告_パネル15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucデータ品質情報_報告_パネル15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ucデータ品質情報_報告_パネル15.Location = New System.Drawing.Point(3, 3)
        Me.Ucデータ品質情報_報告_パネル15.Name = "Ucデータ品質情報_報告_パネル15"
        Me.Ucデータ品質情報_報告_パネル15.Size = New System.Drawing.Size(636, 407)
        Me.Ucデータ品質情報_報告_パネル15.TabIndex = 1
        '
        'ucデータ品質情報_報告
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TabControl1)
        Me.MinimumSize = New System.Drawing.Size(590, 490)
        Me.Name = "ucデータ品質情報_報告"
        Me.Size = New System.Drawing.Size(650, 490)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル1 As ucデータ品質情報_報告_パネル
    Friend WithEvents Ucデータ品質情報_報告_パネル2 As ucデータ品質情報_報告_パネル
    Friend WithEvents Ucデータ品質情報_報告_パネル3 As ucデータ品質情報_報告_パネル
    Friend WithEvents Ucデータ品質情報_報告_パネル4 As ucデータ品質情報_報告_パネル
    Friend WithEvents Ucデータ品質情報_報告_パネル5 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル6 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル7 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル8 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル9 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル10 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル11 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル12 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル13 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル14 As ucデータ品質情報_報告_パネル
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents Ucデータ品質情報_報告_パネル15 As ucデータ品質情報_報告_パネル
End Class
