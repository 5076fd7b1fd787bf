<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータの整備範囲_垂直要素_パネル
    Inherits ucPanelCommon

    'UserControl は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ucKeisokuTani = New MetadataEditor.ucComboBox()
        Me.ucTanisyurui = New MetadataEditor.ucComboBox()
        Me.ucTitle = New MetadataEditor.ucComboBox()
        Me.ucTakasa = New MetadataEditor.ucComboBox()
        Me.ucSaitei = New MetadataEditor.ucNumberText()
        Me.ucSaiko = New MetadataEditor.ucNumberText()
        Me.UcDate1 = New MetadataEditor.ucDate()
        Me.ucDateType = New MetadataEditor.ucComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UcSelect1 = New MetadataEditor.ucSelect()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ucKeisokuTani
        '
        Me.ucKeisokuTani.AddPropCodeList = Nothing
        Me.ucKeisokuTani.AddPropControlNo = "55"
        Me.ucKeisokuTani.AddPropDependentParentValue = Nothing
        Me.ucKeisokuTani.AddPropDependentValue = Nothing
        Me.ucKeisokuTani.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucKeisokuTani.AddPropInitializeValue = Nothing
        Me.ucKeisokuTani.AddPropInput = False
        Me.ucKeisokuTani.AddPropLabelCaption = "計測単位"
        Me.ucKeisokuTani.AddPropLabelWidth = 150
        Me.ucKeisokuTani.AddPropXMLDescription = Nothing
        Me.ucKeisokuTani.AddPropXMLDoc = Nothing
        Me.ucKeisokuTani.AddPropXMLGroupNo = 0
        Me.ucKeisokuTani.AddPropXMLGroupTag = Nothing
        Me.ucKeisokuTani.AddPropXMLTag = Nothing
        Me.ucKeisokuTani.AddPropXMLTagJapanese = Nothing
        Me.ucKeisokuTani.BackColor = System.Drawing.Color.Transparent
        Me.ucKeisokuTani.currentNode = Nothing
        Me.ucKeisokuTani.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucKeisokuTani.Location = New System.Drawing.Point(3, 61)
        Me.ucKeisokuTani.Name = "ucKeisokuTani"
        Me.ucKeisokuTani.Size = New System.Drawing.Size(451, 21)
        Me.ucKeisokuTani.TabIndex = 2
        '
        'ucTanisyurui
        '
        Me.ucTanisyurui.AddPropCodeList = Nothing
        Me.ucTanisyurui.AddPropControlNo = "56"
        Me.ucTanisyurui.AddPropDependentParentValue = Nothing
        Me.ucTanisyurui.AddPropDependentValue = Nothing
        Me.ucTanisyurui.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucTanisyurui.AddPropInitializeValue = Nothing
        Me.ucTanisyurui.AddPropInput = False
        Me.ucTanisyurui.AddPropLabelCaption = "単位種類"
        Me.ucTanisyurui.AddPropLabelWidth = 170
        Me.ucTanisyurui.AddPropMustPictureVisible = False
        Me.ucTanisyurui.AddPropXMLDescription = Nothing
        Me.ucTanisyurui.AddPropXMLDoc = Nothing
        Me.ucTanisyurui.AddPropXMLGroupNo = 0
        Me.ucTanisyurui.AddPropXMLGroupTag = Nothing
        Me.ucTanisyurui.AddPropXMLTag = Nothing
        Me.ucTanisyurui.AddPropXMLTagJapanese = Nothing
        Me.ucTanisyurui.BackColor = System.Drawing.Color.Transparent
        Me.ucTanisyurui.currentNode = Nothing
        Me.ucTanisyurui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTanisyurui.Location = New System.Drawing.Point(3, 88)
        Me.ucTanisyurui.Name = "ucTanisyurui"
        Me.ucTanisyurui.Size = New System.Drawing.Size(451, 21)
        Me.ucTanisyurui.TabIndex = 3
        '
        'ucTitle
        '
        Me.ucTitle.AddPropCodeList = Nothing
        Me.ucTitle.AddPropControlNo = "57"
        Me.ucTitle.AddPropDependentParentValue = Nothing
        Me.ucTitle.AddPropDependentValue = Nothing
        Me.ucTitle.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucTitle.AddPropInitializeValue = Nothing
        Me.ucTitle.AddPropInput = False
        Me.ucTitle.AddPropLabelCaption = "名称"
        Me.ucTitle.AddPropLabelWidth = 160
        Me.ucTitle.AddPropMustPictureVisible = False
        Me.ucTitle.AddPropXMLDescription = Nothing
        Me.ucTitle.AddPropXMLDoc = Nothing
        Me.ucTitle.AddPropXMLGroupNo = 0
        Me.ucTitle.AddPropXMLGroupTag = Nothing
        Me.ucTitle.AddPropXMLTag = Nothing
        Me.ucTitle.AddPropXMLTagJapanese = Nothing
        Me.ucTitle.BackColor = System.Drawing.Color.Transparent
        Me.ucTitle.currentNode = Nothing
        Me.ucTitle.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTitle.Location = New System.Drawing.Point(6, 11)
        Me.ucTitle.Name = "ucTitle"
        Me.ucTitle.Size = New System.Drawing.Size(441, 25)
        Me.ucTitle.TabIndex = 5
        '
        'ucTakasa
        '
        Me.ucTakasa.AddPropCodeList = Nothing
        Me.ucTakasa.AddPropControlNo = "60"
        Me.ucTakasa.AddPropDependentParentValue = Nothing
        Me.ucTakasa.AddPropDependentValue = Nothing
        Me.ucTakasa.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucTakasa.AddPropInitializeValue = Nothing
        Me.ucTakasa.AddPropInput = False
        Me.ucTakasa.AddPropLabelCaption = "高さの基準"
        Me.ucTakasa.AddPropLabelWidth = 150
        Me.ucTakasa.AddPropXMLDescription = Nothing
        Me.ucTakasa.AddPropXMLDoc = Nothing
        Me.ucTakasa.AddPropXMLGroupNo = 0
        Me.ucTakasa.AddPropXMLGroupTag = Nothing
        Me.ucTakasa.AddPropXMLTag = Nothing
        Me.ucTakasa.AddPropXMLTagJapanese = Nothing
        Me.ucTakasa.BackColor = System.Drawing.Color.Transparent
        Me.ucTakasa.currentNode = Nothing
        Me.ucTakasa.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTakasa.Location = New System.Drawing.Point(3, 118)
        Me.ucTakasa.Name = "ucTakasa"
        Me.ucTakasa.Size = New System.Drawing.Size(451, 24)
        Me.ucTakasa.TabIndex = 4
        '
        'ucSaitei
        '
        Me.ucSaitei.AddPropControlNo = "53"
        Me.ucSaitei.AddPropDependentValue = Nothing
        Me.ucSaitei.AddPropInitializeValue = Nothing
        Me.ucSaitei.AddPropInput = False
        Me.ucSaitei.AddPropLabelCaption = "最も低い標高値"
        Me.ucSaitei.AddPropLabelWidth = 150
        Me.ucSaitei.AddPropMaxValue = 2147483647.0R
        Me.ucSaitei.AddPropMinValue = -2147483648.0R
        Me.ucSaitei.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucSaitei.AddPropXMLDescription = Nothing
        Me.ucSaitei.AddPropXMLDoc = Nothing
        Me.ucSaitei.AddPropXMLGroupNo = 0
        Me.ucSaitei.AddPropXMLGroupTag = Nothing
        Me.ucSaitei.AddPropXMLTag = Nothing
        Me.ucSaitei.AddPropXMLTagJapanese = Nothing
        Me.ucSaitei.BackColor = System.Drawing.Color.Transparent
        Me.ucSaitei.currentNode = Nothing
        Me.ucSaitei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSaitei.Location = New System.Drawing.Point(3, 3)
        Me.ucSaitei.Name = "ucSaitei"
        Me.ucSaitei.Size = New System.Drawing.Size(451, 23)
        Me.ucSaitei.TabIndex = 0
        '
        'ucSaiko
        '
        Me.ucSaiko.AddPropControlNo = "54"
        Me.ucSaiko.AddPropDependentValue = Nothing
        Me.ucSaiko.AddPropInitializeValue = Nothing
        Me.ucSaiko.AddPropInput = False
        Me.ucSaiko.AddPropLabelCaption = "最も高い標高値"
        Me.ucSaiko.AddPropLabelWidth = 150
        Me.ucSaiko.AddPropMaxValue = 2147483647.0R
        Me.ucSaiko.AddPropMinValue = -2147483648.0R
        Me.ucSaiko.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucSaiko.AddPropXMLDescription = Nothing
        Me.ucSaiko.AddPropXMLDoc = Nothing
        Me.ucSaiko.AddPropXMLGroupNo = 0
        Me.ucSaiko.AddPropXMLGroupTag = Nothing
        Me.ucSaiko.AddPropXMLTag = Nothing
        Me.ucSaiko.AddPropXMLTagJapanese = Nothing
        Me.ucSaiko.BackColor = System.Drawing.Color.Transparent
        Me.ucSaiko.currentNode = Nothing
        Me.ucSaiko.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSaiko.Location = New System.Drawing.Point(3, 31)
        Me.ucSaiko.Name = "ucSaiko"
        Me.ucSaiko.Size = New System.Drawing.Size(451, 24)
        Me.ucSaiko.TabIndex = 1
        '
        'UcDate1
        '
        Me.UcDate1.AddPropControlNo = "58"
        Me.UcDate1.AddPropDependentParentValue = Nothing
        Me.UcDate1.AddPropDependentValue = Nothing
        Me.UcDate1.AddPropInitializeValue = Nothing
        Me.UcDate1.AddPropInput = False
        Me.UcDate1.AddPropLabelCaption = "制定日"
        Me.UcDate1.AddPropLabelWidth = 160
        Me.UcDate1.AddPropMustPictureVisible = False
        Me.UcDate1.AddPropXMLDescription = Nothing
        Me.UcDate1.AddPropXMLDoc = Nothing
        Me.UcDate1.AddPropXMLGroupNo = 0
        Me.UcDate1.AddPropXMLGroupTag = Nothing
        Me.UcDate1.AddPropXMLTag = Nothing
        Me.UcDate1.AddPropXMLTagJapanese = Nothing
        Me.UcDate1.BackColor = System.Drawing.Color.Transparent
        Me.UcDate1.currentNode = Nothing
        Me.UcDate1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcDate1.Location = New System.Drawing.Point(6, 42)
        Me.UcDate1.Name = "UcDate1"
        Me.UcDate1.Size = New System.Drawing.Size(300, 22)
        Me.UcDate1.TabIndex = 6
        '
        'ucDateType
        '
        Me.ucDateType.AddPropCodeList = Nothing
        Me.ucDateType.AddPropControlNo = "59"
        Me.ucDateType.AddPropDependentParentValue = Nothing
        Me.ucDateType.AddPropDependentValue = Nothing
        Me.ucDateType.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucDateType.AddPropInitializeValue = Nothing
        Me.ucDateType.AddPropInput = False
        Me.ucDateType.AddPropLabelCaption = "日付を示すコード"
        Me.ucDateType.AddPropLabelWidth = 1
        Me.ucDateType.AddPropMustPictureVisible = False
        Me.ucDateType.AddPropXMLDescription = Nothing
        Me.ucDateType.AddPropXMLDoc = Nothing
        Me.ucDateType.AddPropXMLGroupNo = 0
        Me.ucDateType.AddPropXMLGroupTag = Nothing
        Me.ucDateType.AddPropXMLTag = Nothing
        Me.ucDateType.AddPropXMLTagJapanese = Nothing
        Me.ucDateType.BackColor = System.Drawing.Color.Transparent
        Me.ucDateType.currentNode = Nothing
        Me.ucDateType.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDateType.Location = New System.Drawing.Point(309, 42)
        Me.ucDateType.Name = "ucDateType"
        Me.ucDateType.Size = New System.Drawing.Size(138, 29)
        Me.ucDateType.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ucTitle)
        Me.GroupBox1.Controls.Add(Me.ucDateType)
        Me.GroupBox1.Controls.Add(Me.UcDate1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 77)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "高さの基準の根拠"
        '
        'UcSelect1
        '
        Me.UcSelect1.AddPropControlNo = Nothing
        Me.UcSelect1.AddPropDependentValue = Nothing
        Me.UcSelect1.AddPropInitializeValue = Nothing
        Me.UcSelect1.AddPropInput = False
        Me.UcSelect1.AddPropIsAnd = False
        Me.UcSelect1.AddPropIsXOR = True
        Me.UcSelect1.AddPropLabelCaption = "高さの基準の根拠法令"
        Me.UcSelect1.AddPropSelectControls = "57,58,59"
        Me.UcSelect1.AddPropXMLDescription = Nothing
        Me.UcSelect1.AddPropXMLDoc = Nothing
        Me.UcSelect1.AddPropXMLGroupNo = 0
        Me.UcSelect1.AddPropXMLGroupTag = Nothing
        Me.UcSelect1.AddPropXMLTag = Nothing
        Me.UcSelect1.AddPropXMLTagJapanese = Nothing
        Me.UcSelect1.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect1.currentNode = Nothing
        Me.UcSelect1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect1.Location = New System.Drawing.Point(-2, 140)
        Me.UcSelect1.Name = "UcSelect1"
        Me.UcSelect1.Size = New System.Drawing.Size(14, 14)
        Me.UcSelect1.TabIndex = 8
        Me.UcSelect1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(9, 226)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(460, 76)
        Me.DataGridView1.TabIndex = 9
        '
        'Column1
        '
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "高さの基準"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.HeaderText = "根拠"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ucデータの整備範囲_垂直要素_パネル
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.UcSelect1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ucSaiko)
        Me.Controls.Add(Me.ucSaitei)
        Me.Controls.Add(Me.ucTakasa)
        Me.Controls.Add(Me.ucTanisyurui)
        Me.Controls.Add(Me.ucKeisokuTani)
        Me.Name = "ucデータの整備範囲_垂直要素_パネル"
        Me.Size = New System.Drawing.Size(483, 344)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ucKeisokuTani As ucComboBox
    Friend WithEvents ucTanisyurui As ucComboBox
    Friend WithEvents ucTitle As ucComboBox
    Friend WithEvents ucTakasa As ucComboBox
    Friend WithEvents ucSaitei As ucNumberText
    Friend WithEvents ucSaiko As ucNumberText
    Friend WithEvents UcDate1 As ucDate
    Friend WithEvents ucDateType As ucComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelect1 As ucSelect
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
