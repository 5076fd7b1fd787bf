<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータの整備範囲_整備範囲の緯度経度_パネル
    Inherits MetadataEditor.ucPanelCommon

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucデータの整備範囲_整備範囲の緯度経度_パネル))
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.No = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.X = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Y = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UcCity1 = New MetadataEditor.ucCity()
        Me.ucDateType4 = New MetadataEditor.ucComboBox()
        Me.UcDate4 = New MetadataEditor.ucDate()
        Me.ucHaninai4 = New MetadataEditor.ucComboBox()
        Me.ucDateType1 = New MetadataEditor.ucComboBox()
        Me.ucDate1 = New MetadataEditor.ucDate()
        Me.ucTitle1 = New MetadataEditor.ucComboBox()
        Me.UcZahyokei1 = New MetadataEditor.ucComboBox()
        Me.UcPolygon = New MetadataEditor.ucPolygon()
        Me.ucHaninai1 = New MetadataEditor.ucComboBox()
        Me.UcSelectZahyo2 = New MetadataEditor.ucSelect()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnLink2 = New System.Windows.Forms.Button()
        Me.ucYMax = New MetadataEditor.ucNumberText()
        Me.ucYMin = New MetadataEditor.ucNumberText()
        Me.ucXMax = New MetadataEditor.ucNumberText()
        Me.ucXMin = New MetadataEditor.ucNumberText()
        Me.ucDateType3 = New MetadataEditor.ucComboBox()
        Me.ucDate3 = New MetadataEditor.ucDate()
        Me.ucTitle3 = New MetadataEditor.ucComboBox()
        Me.UcZahyokei3 = New MetadataEditor.ucComboBox()
        Me.ucHaninai3 = New MetadataEditor.ucComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ucSelectZahyo = New MetadataEditor.ucSelect()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDoFunByo = New System.Windows.Forms.Button()
        Me.btnLink = New System.Windows.Forms.Button()
        Me.ucNorth = New MetadataEditor.ucNumberText()
        Me.ucSouth = New MetadataEditor.ucNumberText()
        Me.ucWest = New MetadataEditor.ucNumberText()
        Me.ucEast = New MetadataEditor.ucNumberText()
        Me.ucDateType2 = New MetadataEditor.ucComboBox()
        Me.ucDate2 = New MetadataEditor.ucDate()
        Me.ucTitle2 = New MetadataEditor.ucComboBox()
        Me.UcZahyokei2 = New MetadataEditor.ucComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ucHaninai2 = New MetadataEditor.ucComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsb緯度経度 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsb平面直角 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsb市町村 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsb境界ポリゴン = New System.Windows.Forms.ToolStripButton()
        Me.pnl緯度経度 = New System.Windows.Forms.Panel()
        Me.UcSelectHorei1 = New MetadataEditor.ucSelect()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.pnl平面直角 = New System.Windows.Forms.Panel()
        Me.UcSelectHorei2 = New MetadataEditor.ucSelect()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.pnl市町村 = New System.Windows.Forms.Panel()
        Me.UcChiriMeiSelect = New MetadataEditor.ucSelect()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.UcTitle4 = New MetadataEditor.ucText()
        Me.pnl境界ポリゴン = New System.Windows.Forms.Panel()
        Me.UcSelectHorei3 = New MetadataEditor.ucSelect()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnl緯度経度.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnl平面直角.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pnl市町村.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnl境界ポリゴン.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(31, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(357, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "境界の多角形を定義する点の集合を入力してください。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(394, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 24)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "点の入力"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(223, 384)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(151, 23)
        Me.TextBox14.TabIndex = 16
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(31, 387)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 16)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "座標参照系"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(223, 354)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(165, 24)
        Me.ComboBox5.TabIndex = 14
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(31, 354)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(186, 16)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "範囲内にデータが含まれるか"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.No, Me.X, Me.Y})
        Me.ListView1.Location = New System.Drawing.Point(34, 44)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(477, 289)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'No
        '
        Me.No.Text = "No"
        Me.No.Width = 67
        '
        'X
        '
        Me.X.Text = "X"
        Me.X.Width = 198
        '
        'Y
        '
        Me.Y.Text = "Y"
        Me.Y.Width = 175
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 16)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(509, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "「緯度経度」と「平面直角」と「市町村名」と「境界ポリゴン」の何れか最低一つを入力または選択し" & _
    "て下さい。"
        '
        'UcCity1
        '
        Me.UcCity1.AddPropCodeList = Nothing
        Me.UcCity1.AddPropControlNo = "48"
        Me.UcCity1.AddPropDependentValue = Nothing
        Me.UcCity1.AddPropInitializeValue = Nothing
        Me.UcCity1.AddPropInput = False
        Me.UcCity1.AddPropLabelCaption = "市町村名"
        Me.UcCity1.AddPropLabelWidth = 200
        Me.UcCity1.AddPropXMLDescription = Nothing
        Me.UcCity1.AddPropXMLDoc = Nothing
        Me.UcCity1.AddPropXMLGroupNo = 0
        Me.UcCity1.AddPropXMLGroupTag = Nothing
        Me.UcCity1.AddPropXMLTag = Nothing
        Me.UcCity1.AddPropXMLTagJapanese = Nothing
        Me.UcCity1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcCity1.BackColor = System.Drawing.Color.Transparent
        Me.UcCity1.currentNode = Nothing
        Me.UcCity1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcCity1.Location = New System.Drawing.Point(5, 5)
        Me.UcCity1.Name = "UcCity1"
        Me.UcCity1.Size = New System.Drawing.Size(508, 24)
        Me.UcCity1.TabIndex = 1
        '
        'ucDateType4
        '
        Me.ucDateType4.AddPropCodeList = Nothing
        Me.ucDateType4.AddPropControlNo = "47"
        Me.ucDateType4.AddPropDependentParentValue = Nothing
        Me.ucDateType4.AddPropDependentValue = Nothing
        Me.ucDateType4.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucDateType4.AddPropInitializeValue = Nothing
        Me.ucDateType4.AddPropInput = False
        Me.ucDateType4.AddPropLabelCaption = Nothing
        Me.ucDateType4.AddPropLabelWidth = 1
        Me.ucDateType4.AddPropMustPictureVisible = False
        Me.ucDateType4.AddPropXMLDescription = Nothing
        Me.ucDateType4.AddPropXMLDoc = Nothing
        Me.ucDateType4.AddPropXMLGroupNo = 0
        Me.ucDateType4.AddPropXMLGroupTag = Nothing
        Me.ucDateType4.AddPropXMLTag = Nothing
        Me.ucDateType4.AddPropXMLTagJapanese = Nothing
        Me.ucDateType4.BackColor = System.Drawing.Color.Transparent
        Me.ucDateType4.currentNode = Nothing
        Me.ucDateType4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDateType4.Location = New System.Drawing.Point(330, 38)
        Me.ucDateType4.Name = "ucDateType4"
        Me.ucDateType4.Size = New System.Drawing.Size(137, 26)
        Me.ucDateType4.TabIndex = 3
        '
        'UcDate4
        '
        Me.UcDate4.AddPropControlNo = "46"
        Me.UcDate4.AddPropDependentParentValue = Nothing
        Me.UcDate4.AddPropDependentValue = Nothing
        Me.UcDate4.AddPropInitializeValue = Nothing
        Me.UcDate4.AddPropInput = False
        Me.UcDate4.AddPropLabelCaption = "日付"
        Me.UcDate4.AddPropLabelWidth = 180
        Me.UcDate4.AddPropMustPictureVisible = False
        Me.UcDate4.AddPropXMLDescription = Nothing
        Me.UcDate4.AddPropXMLDoc = Nothing
        Me.UcDate4.AddPropXMLGroupNo = 0
        Me.UcDate4.AddPropXMLGroupTag = Nothing
        Me.UcDate4.AddPropXMLTag = Nothing
        Me.UcDate4.AddPropXMLTagJapanese = Nothing
        Me.UcDate4.BackColor = System.Drawing.Color.Transparent
        Me.UcDate4.currentNode = Nothing
        Me.UcDate4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcDate4.Location = New System.Drawing.Point(10, 38)
        Me.UcDate4.Name = "UcDate4"
        Me.UcDate4.Size = New System.Drawing.Size(314, 21)
        Me.UcDate4.TabIndex = 2
        '
        'ucHaninai4
        '
        Me.ucHaninai4.AddPropCodeList = Nothing
        Me.ucHaninai4.AddPropControlNo = "49"
        Me.ucHaninai4.AddPropDependentParentValue = Nothing
        Me.ucHaninai4.AddPropDependentValue = Nothing
        Me.ucHaninai4.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucHaninai4.AddPropInitializeValue = Nothing
        Me.ucHaninai4.AddPropInput = False
        Me.ucHaninai4.AddPropLabelCaption = "範囲内にデータが含まれるか"
        Me.ucHaninai4.AddPropLabelWidth = 220
        Me.ucHaninai4.AddPropMustPictureVisible = False
        Me.ucHaninai4.AddPropXMLDescription = Nothing
        Me.ucHaninai4.AddPropXMLDoc = Nothing
        Me.ucHaninai4.AddPropXMLGroupNo = 0
        Me.ucHaninai4.AddPropXMLGroupTag = Nothing
        Me.ucHaninai4.AddPropXMLTag = Nothing
        Me.ucHaninai4.AddPropXMLTagJapanese = Nothing
        Me.ucHaninai4.BackColor = System.Drawing.Color.Transparent
        Me.ucHaninai4.currentNode = Nothing
        Me.ucHaninai4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucHaninai4.Location = New System.Drawing.Point(5, 102)
        Me.ucHaninai4.Name = "ucHaninai4"
        Me.ucHaninai4.Size = New System.Drawing.Size(356, 21)
        Me.ucHaninai4.TabIndex = 5
        '
        'ucDateType1
        '
        Me.ucDateType1.AddPropCodeList = Nothing
        Me.ucDateType1.AddPropControlNo = "24"
        Me.ucDateType1.AddPropDependentParentValue = Nothing
        Me.ucDateType1.AddPropDependentValue = Nothing
        Me.ucDateType1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucDateType1.AddPropInitializeValue = Nothing
        Me.ucDateType1.AddPropInput = False
        Me.ucDateType1.AddPropLabelCaption = Nothing
        Me.ucDateType1.AddPropLabelWidth = 1
        Me.ucDateType1.AddPropMustPictureVisible = False
        Me.ucDateType1.AddPropXMLDescription = Nothing
        Me.ucDateType1.AddPropXMLDoc = Nothing
        Me.ucDateType1.AddPropXMLGroupNo = 0
        Me.ucDateType1.AddPropXMLGroupTag = Nothing
        Me.ucDateType1.AddPropXMLTag = Nothing
        Me.ucDateType1.AddPropXMLTagJapanese = Nothing
        Me.ucDateType1.BackColor = System.Drawing.Color.Transparent
        Me.ucDateType1.currentNode = Nothing
        Me.ucDateType1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDateType1.Location = New System.Drawing.Point(334, 38)
        Me.ucDateType1.Name = "ucDateType1"
        Me.ucDateType1.Size = New System.Drawing.Size(137, 26)
        Me.ucDateType1.TabIndex = 4
        '
        'ucDate1
        '
        Me.ucDate1.AddPropControlNo = "23"
        Me.ucDate1.AddPropDependentParentValue = Nothing
        Me.ucDate1.AddPropDependentValue = Nothing
        Me.ucDate1.AddPropInitializeValue = Nothing
        Me.ucDate1.AddPropInput = False
        Me.ucDate1.AddPropLabelCaption = "制定日"
        Me.ucDate1.AddPropLabelWidth = 180
        Me.ucDate1.AddPropMustPictureVisible = False
        Me.ucDate1.AddPropXMLDescription = Nothing
        Me.ucDate1.AddPropXMLDoc = Nothing
        Me.ucDate1.AddPropXMLGroupNo = 0
        Me.ucDate1.AddPropXMLGroupTag = Nothing
        Me.ucDate1.AddPropXMLTag = Nothing
        Me.ucDate1.AddPropXMLTagJapanese = Nothing
        Me.ucDate1.BackColor = System.Drawing.Color.Transparent
        Me.ucDate1.currentNode = Nothing
        Me.ucDate1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDate1.Location = New System.Drawing.Point(10, 38)
        Me.ucDate1.Name = "ucDate1"
        Me.ucDate1.Size = New System.Drawing.Size(318, 21)
        Me.ucDate1.TabIndex = 3
        '
        'ucTitle1
        '
        Me.ucTitle1.AddPropCodeList = Nothing
        Me.ucTitle1.AddPropControlNo = "22"
        Me.ucTitle1.AddPropDependentParentValue = Nothing
        Me.ucTitle1.AddPropDependentValue = Nothing
        Me.ucTitle1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucTitle1.AddPropInitializeValue = Nothing
        Me.ucTitle1.AddPropInput = False
        Me.ucTitle1.AddPropLabelCaption = "名称"
        Me.ucTitle1.AddPropLabelWidth = 180
        Me.ucTitle1.AddPropMustPictureVisible = False
        Me.ucTitle1.AddPropXMLDescription = Nothing
        Me.ucTitle1.AddPropXMLDoc = Nothing
        Me.ucTitle1.AddPropXMLGroupNo = 0
        Me.ucTitle1.AddPropXMLGroupTag = Nothing
        Me.ucTitle1.AddPropXMLTag = Nothing
        Me.ucTitle1.AddPropXMLTagJapanese = Nothing
        Me.ucTitle1.BackColor = System.Drawing.Color.Transparent
        Me.ucTitle1.currentNode = Nothing
        Me.ucTitle1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTitle1.Location = New System.Drawing.Point(10, 12)
        Me.ucTitle1.Name = "ucTitle1"
        Me.ucTitle1.Size = New System.Drawing.Size(540, 23)
        Me.ucTitle1.TabIndex = 2
        '
        'UcZahyokei1
        '
        Me.UcZahyokei1.AddPropCodeList = Nothing
        Me.UcZahyokei1.AddPropControlNo = "25"
        Me.UcZahyokei1.AddPropDependentParentValue = Nothing
        Me.UcZahyokei1.AddPropDependentValue = Nothing
        Me.UcZahyokei1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcZahyokei1.AddPropInitializeValue = Nothing
        Me.UcZahyokei1.AddPropInput = False
        Me.UcZahyokei1.AddPropLabelCaption = "境界ポリゴンの座標系"
        Me.UcZahyokei1.AddPropLabelWidth = 160
        Me.UcZahyokei1.AddPropXMLDescription = Nothing
        Me.UcZahyokei1.AddPropXMLDoc = Nothing
        Me.UcZahyokei1.AddPropXMLGroupNo = 0
        Me.UcZahyokei1.AddPropXMLGroupTag = Nothing
        Me.UcZahyokei1.AddPropXMLTag = Nothing
        Me.UcZahyokei1.AddPropXMLTagJapanese = Nothing
        Me.UcZahyokei1.BackColor = System.Drawing.Color.Transparent
        Me.UcZahyokei1.currentNode = Nothing
        Me.UcZahyokei1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcZahyokei1.Location = New System.Drawing.Point(21, 203)
        Me.UcZahyokei1.Name = "UcZahyokei1"
        Me.UcZahyokei1.Size = New System.Drawing.Size(540, 25)
        Me.UcZahyokei1.TabIndex = 1
        '
        'UcPolygon
        '
        Me.UcPolygon.AddPropControlNo = "21"
        Me.UcPolygon.AddPropDependentValue = Nothing
        Me.UcPolygon.AddPropInitializeValue = Nothing
        Me.UcPolygon.AddPropInput = False
        Me.UcPolygon.AddPropLabelCaption = "領域線の各頂点"
        Me.UcPolygon.AddPropXMLDescription = Nothing
        Me.UcPolygon.AddPropXMLDoc = Nothing
        Me.UcPolygon.AddPropXMLGroupNo = 0
        Me.UcPolygon.AddPropXMLGroupTag = Nothing
        Me.UcPolygon.AddPropXMLTag = Nothing
        Me.UcPolygon.AddPropXMLTagJapanese = Nothing
        Me.UcPolygon.BackColor = System.Drawing.Color.Transparent
        Me.UcPolygon.currentNode = Nothing
        Me.UcPolygon.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcPolygon.Location = New System.Drawing.Point(11, 5)
        Me.UcPolygon.Name = "UcPolygon"
        Me.UcPolygon.RowDatasX = CType(resources.GetObject("UcPolygon.RowDatasX"), System.Collections.Generic.IDictionary(Of Integer, String))
        Me.UcPolygon.RowDatasy = CType(resources.GetObject("UcPolygon.RowDatasy"), System.Collections.Generic.IDictionary(Of Integer, String))
        Me.UcPolygon.Size = New System.Drawing.Size(442, 192)
        Me.UcPolygon.TabIndex = 0
        '
        'ucHaninai1
        '
        Me.ucHaninai1.AddPropCodeList = Nothing
        Me.ucHaninai1.AddPropControlNo = "26"
        Me.ucHaninai1.AddPropDependentParentValue = Nothing
        Me.ucHaninai1.AddPropDependentValue = Nothing
        Me.ucHaninai1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucHaninai1.AddPropInitializeValue = Nothing
        Me.ucHaninai1.AddPropInput = False
        Me.ucHaninai1.AddPropLabelCaption = "範囲内にデータが含まれるか"
        Me.ucHaninai1.AddPropLabelWidth = 180
        Me.ucHaninai1.AddPropMustPictureVisible = False
        Me.ucHaninai1.AddPropXMLDescription = Nothing
        Me.ucHaninai1.AddPropXMLDoc = Nothing
        Me.ucHaninai1.AddPropXMLGroupNo = 0
        Me.ucHaninai1.AddPropXMLGroupTag = Nothing
        Me.ucHaninai1.AddPropXMLTag = Nothing
        Me.ucHaninai1.AddPropXMLTagJapanese = Nothing
        Me.ucHaninai1.BackColor = System.Drawing.Color.Transparent
        Me.ucHaninai1.currentNode = Nothing
        Me.ucHaninai1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucHaninai1.Location = New System.Drawing.Point(13, 293)
        Me.ucHaninai1.Name = "ucHaninai1"
        Me.ucHaninai1.Size = New System.Drawing.Size(352, 21)
        Me.ucHaninai1.TabIndex = 5
        '
        'UcSelectZahyo2
        '
        Me.UcSelectZahyo2.AddPropControlNo = "2101"
        Me.UcSelectZahyo2.AddPropDependentValue = Nothing
        Me.UcSelectZahyo2.AddPropEnabeld = False
        Me.UcSelectZahyo2.AddPropInitializeValue = Nothing
        Me.UcSelectZahyo2.AddPropInput = False
        Me.UcSelectZahyo2.AddPropIsAnd = True
        Me.UcSelectZahyo2.AddPropLabelCaption = "平面直角の座標"
        Me.UcSelectZahyo2.AddPropSelectControls = "36,37,38,39"
        Me.UcSelectZahyo2.AddPropXMLDescription = Nothing
        Me.UcSelectZahyo2.AddPropXMLDoc = Nothing
        Me.UcSelectZahyo2.AddPropXMLGroupNo = 0
        Me.UcSelectZahyo2.AddPropXMLGroupTag = Nothing
        Me.UcSelectZahyo2.AddPropXMLTag = Nothing
        Me.UcSelectZahyo2.AddPropXMLTagJapanese = Nothing
        Me.UcSelectZahyo2.BackColor = System.Drawing.Color.Transparent
        Me.UcSelectZahyo2.currentNode = Nothing
        Me.UcSelectZahyo2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelectZahyo2.Location = New System.Drawing.Point(5, 20)
        Me.UcSelectZahyo2.Name = "UcSelectZahyo2"
        Me.UcSelectZahyo2.Size = New System.Drawing.Size(15, 19)
        Me.UcSelectZahyo2.TabIndex = 13
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnLink2)
        Me.GroupBox2.Controls.Add(Me.ucYMax)
        Me.GroupBox2.Controls.Add(Me.ucYMin)
        Me.GroupBox2.Controls.Add(Me.ucXMax)
        Me.GroupBox2.Controls.Add(Me.ucXMin)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(548, 87)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "座標"
        '
        'btnLink2
        '
        Me.btnLink2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLink2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLink2.Location = New System.Drawing.Point(380, 60)
        Me.btnLink2.Name = "btnLink2"
        Me.btnLink2.Size = New System.Drawing.Size(257, 25)
        Me.btnLink2.TabIndex = 47
        Me.btnLink2.Text = "測量成果電子納品境界座標入力支援サービスへ"
        Me.btnLink2.UseVisualStyleBackColor = True
        '
        'ucYMax
        '
        Me.ucYMax.AddPropControlNo = "39"
        Me.ucYMax.AddPropDependentValue = Nothing
        Me.ucYMax.AddPropInitializeValue = Nothing
        Me.ucYMax.AddPropInput = False
        Me.ucYMax.AddPropLabelCaption = "北側境界座標"
        Me.ucYMax.AddPropLabelWidth = 90
        Me.ucYMax.AddPropMaxValue = 2.147483647E+09R
        Me.ucYMax.AddPropMinValue = -2.147483648E+09R
        Me.ucYMax.AddPropMustPictureVisible = False
        Me.ucYMax.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucYMax.AddPropXMLDescription = Nothing
        Me.ucYMax.AddPropXMLDoc = Nothing
        Me.ucYMax.AddPropXMLGroupNo = 0
        Me.ucYMax.AddPropXMLGroupTag = Nothing
        Me.ucYMax.AddPropXMLTag = Nothing
        Me.ucYMax.AddPropXMLTagJapanese = Nothing
        Me.ucYMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ucYMax.BackColor = System.Drawing.Color.Transparent
        Me.ucYMax.currentNode = Nothing
        Me.ucYMax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucYMax.Location = New System.Drawing.Point(149, 9)
        Me.ucYMax.Name = "ucYMax"
        Me.ucYMax.Size = New System.Drawing.Size(224, 20)
        Me.ucYMax.TabIndex = 3
        '
        'ucYMin
        '
        Me.ucYMin.AddPropControlNo = "38"
        Me.ucYMin.AddPropDependentValue = Nothing
        Me.ucYMin.AddPropInitializeValue = Nothing
        Me.ucYMin.AddPropInput = False
        Me.ucYMin.AddPropLabelCaption = "南側境界座標"
        Me.ucYMin.AddPropLabelWidth = 90
        Me.ucYMin.AddPropMaxValue = 2.147483647E+09R
        Me.ucYMin.AddPropMinValue = -2.147483648E+09R
        Me.ucYMin.AddPropMustPictureVisible = False
        Me.ucYMin.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucYMin.AddPropXMLDescription = Nothing
        Me.ucYMin.AddPropXMLDoc = Nothing
        Me.ucYMin.AddPropXMLGroupNo = 0
        Me.ucYMin.AddPropXMLGroupTag = Nothing
        Me.ucYMin.AddPropXMLTag = Nothing
        Me.ucYMin.AddPropXMLTagJapanese = Nothing
        Me.ucYMin.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ucYMin.BackColor = System.Drawing.Color.Transparent
        Me.ucYMin.currentNode = Nothing
        Me.ucYMin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucYMin.Location = New System.Drawing.Point(149, 63)
        Me.ucYMin.Name = "ucYMin"
        Me.ucYMin.Size = New System.Drawing.Size(224, 20)
        Me.ucYMin.TabIndex = 2
        '
        'ucXMax
        '
        Me.ucXMax.AddPropControlNo = "37"
        Me.ucXMax.AddPropDependentValue = Nothing
        Me.ucXMax.AddPropInitializeValue = Nothing
        Me.ucXMax.AddPropInput = False
        Me.ucXMax.AddPropLabelCaption = "東側境界座標"
        Me.ucXMax.AddPropLabelWidth = 90
        Me.ucXMax.AddPropMaxValue = 2.147483647E+09R
        Me.ucXMax.AddPropMinValue = -2.147483648E+09R
        Me.ucXMax.AddPropMustPictureVisible = False
        Me.ucXMax.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucXMax.AddPropXMLDescription = Nothing
        Me.ucXMax.AddPropXMLDoc = Nothing
        Me.ucXMax.AddPropXMLGroupNo = 0
        Me.ucXMax.AddPropXMLGroupTag = Nothing
        Me.ucXMax.AddPropXMLTag = Nothing
        Me.ucXMax.AddPropXMLTagJapanese = Nothing
        Me.ucXMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucXMax.BackColor = System.Drawing.Color.Transparent
        Me.ucXMax.currentNode = Nothing
        Me.ucXMax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucXMax.Location = New System.Drawing.Point(313, 35)
        Me.ucXMax.Name = "ucXMax"
        Me.ucXMax.Size = New System.Drawing.Size(224, 20)
        Me.ucXMax.TabIndex = 1
        '
        'ucXMin
        '
        Me.ucXMin.AddPropControlNo = "36"
        Me.ucXMin.AddPropDependentValue = Nothing
        Me.ucXMin.AddPropInitializeValue = Nothing
        Me.ucXMin.AddPropInput = False
        Me.ucXMin.AddPropLabelCaption = "西側境界座標"
        Me.ucXMin.AddPropLabelWidth = 90
        Me.ucXMin.AddPropMaxValue = 2.147483647E+09R
        Me.ucXMin.AddPropMinValue = -2.147483648E+09R
        Me.ucXMin.AddPropMustPictureVisible = False
        Me.ucXMin.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucXMin.AddPropXMLDescription = Nothing
        Me.ucXMin.AddPropXMLDoc = Nothing
        Me.ucXMin.AddPropXMLGroupNo = 0
        Me.ucXMin.AddPropXMLGroupTag = Nothing
        Me.ucXMin.AddPropXMLTag = Nothing
        Me.ucXMin.AddPropXMLTagJapanese = Nothing
        Me.ucXMin.BackColor = System.Drawing.Color.Transparent
        Me.ucXMin.currentNode = Nothing
        Me.ucXMin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucXMin.Location = New System.Drawing.Point(8, 35)
        Me.ucXMin.Name = "ucXMin"
        Me.ucXMin.Size = New System.Drawing.Size(224, 20)
        Me.ucXMin.TabIndex = 0
        '
        'ucDateType3
        '
        Me.ucDateType3.AddPropCodeList = Nothing
        Me.ucDateType3.AddPropControlNo = "42"
        Me.ucDateType3.AddPropDependentParentValue = Nothing
        Me.ucDateType3.AddPropDependentValue = Nothing
        Me.ucDateType3.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucDateType3.AddPropInitializeValue = Nothing
        Me.ucDateType3.AddPropInput = False
        Me.ucDateType3.AddPropLabelCaption = Nothing
        Me.ucDateType3.AddPropLabelWidth = 1
        Me.ucDateType3.AddPropMustPictureVisible = False
        Me.ucDateType3.AddPropXMLDescription = Nothing
        Me.ucDateType3.AddPropXMLDoc = Nothing
        Me.ucDateType3.AddPropXMLGroupNo = 0
        Me.ucDateType3.AddPropXMLGroupTag = Nothing
        Me.ucDateType3.AddPropXMLTag = Nothing
        Me.ucDateType3.AddPropXMLTagJapanese = Nothing
        Me.ucDateType3.BackColor = System.Drawing.Color.Transparent
        Me.ucDateType3.currentNode = Nothing
        Me.ucDateType3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDateType3.Location = New System.Drawing.Point(329, 37)
        Me.ucDateType3.Name = "ucDateType3"
        Me.ucDateType3.Size = New System.Drawing.Size(137, 26)
        Me.ucDateType3.TabIndex = 7
        '
        'ucDate3
        '
        Me.ucDate3.AddPropControlNo = "41"
        Me.ucDate3.AddPropDependentParentValue = Nothing
        Me.ucDate3.AddPropDependentValue = Nothing
        Me.ucDate3.AddPropInitializeValue = Nothing
        Me.ucDate3.AddPropInput = False
        Me.ucDate3.AddPropLabelCaption = "制定日"
        Me.ucDate3.AddPropLabelWidth = 180
        Me.ucDate3.AddPropMustPictureVisible = False
        Me.ucDate3.AddPropXMLDescription = Nothing
        Me.ucDate3.AddPropXMLDoc = Nothing
        Me.ucDate3.AddPropXMLGroupNo = 0
        Me.ucDate3.AddPropXMLGroupTag = Nothing
        Me.ucDate3.AddPropXMLTag = Nothing
        Me.ucDate3.AddPropXMLTagJapanese = Nothing
        Me.ucDate3.BackColor = System.Drawing.Color.Transparent
        Me.ucDate3.currentNode = Nothing
        Me.ucDate3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDate3.Location = New System.Drawing.Point(4, 37)
        Me.ucDate3.Name = "ucDate3"
        Me.ucDate3.Size = New System.Drawing.Size(318, 21)
        Me.ucDate3.TabIndex = 6
        '
        'ucTitle3
        '
        Me.ucTitle3.AddPropCodeList = Nothing
        Me.ucTitle3.AddPropControlNo = "40"
        Me.ucTitle3.AddPropDependentParentValue = Nothing
        Me.ucTitle3.AddPropDependentValue = Nothing
        Me.ucTitle3.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucTitle3.AddPropInitializeValue = Nothing
        Me.ucTitle3.AddPropInput = False
        Me.ucTitle3.AddPropLabelCaption = "名称"
        Me.ucTitle3.AddPropLabelWidth = 180
        Me.ucTitle3.AddPropMustPictureVisible = False
        Me.ucTitle3.AddPropXMLDescription = Nothing
        Me.ucTitle3.AddPropXMLDoc = Nothing
        Me.ucTitle3.AddPropXMLGroupNo = 0
        Me.ucTitle3.AddPropXMLGroupTag = Nothing
        Me.ucTitle3.AddPropXMLTag = Nothing
        Me.ucTitle3.AddPropXMLTagJapanese = Nothing
        Me.ucTitle3.BackColor = System.Drawing.Color.Transparent
        Me.ucTitle3.currentNode = Nothing
        Me.ucTitle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTitle3.Location = New System.Drawing.Point(4, 12)
        Me.ucTitle3.Name = "ucTitle3"
        Me.ucTitle3.Size = New System.Drawing.Size(540, 23)
        Me.ucTitle3.TabIndex = 5
        '
        'UcZahyokei3
        '
        Me.UcZahyokei3.AddPropCodeList = Nothing
        Me.UcZahyokei3.AddPropControlNo = "43"
        Me.UcZahyokei3.AddPropDependentParentValue = Nothing
        Me.UcZahyokei3.AddPropDependentValue = Nothing
        Me.UcZahyokei3.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcZahyokei3.AddPropInitializeValue = Nothing
        Me.UcZahyokei3.AddPropInput = False
        Me.UcZahyokei3.AddPropLabelCaption = "平面直角の座標系"
        Me.UcZahyokei3.AddPropLabelWidth = 160
        Me.UcZahyokei3.AddPropXMLDescription = Nothing
        Me.UcZahyokei3.AddPropXMLDoc = Nothing
        Me.UcZahyokei3.AddPropXMLGroupNo = 0
        Me.UcZahyokei3.AddPropXMLGroupTag = Nothing
        Me.UcZahyokei3.AddPropXMLTag = Nothing
        Me.UcZahyokei3.AddPropXMLTagJapanese = Nothing
        Me.UcZahyokei3.BackColor = System.Drawing.Color.Transparent
        Me.UcZahyokei3.currentNode = Nothing
        Me.UcZahyokei3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcZahyokei3.Location = New System.Drawing.Point(17, 113)
        Me.UcZahyokei3.Name = "UcZahyokei3"
        Me.UcZahyokei3.Size = New System.Drawing.Size(540, 25)
        Me.UcZahyokei3.TabIndex = 4
        '
        'ucHaninai3
        '
        Me.ucHaninai3.AddPropCodeList = Nothing
        Me.ucHaninai3.AddPropControlNo = "44"
        Me.ucHaninai3.AddPropDependentParentValue = Nothing
        Me.ucHaninai3.AddPropDependentValue = Nothing
        Me.ucHaninai3.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucHaninai3.AddPropInitializeValue = Nothing
        Me.ucHaninai3.AddPropInput = False
        Me.ucHaninai3.AddPropLabelCaption = "範囲内にデータが含まれるか"
        Me.ucHaninai3.AddPropLabelWidth = 180
        Me.ucHaninai3.AddPropMustPictureVisible = False
        Me.ucHaninai3.AddPropXMLDescription = Nothing
        Me.ucHaninai3.AddPropXMLDoc = Nothing
        Me.ucHaninai3.AddPropXMLGroupNo = 0
        Me.ucHaninai3.AddPropXMLGroupTag = Nothing
        Me.ucHaninai3.AddPropXMLTag = Nothing
        Me.ucHaninai3.AddPropXMLTagJapanese = Nothing
        Me.ucHaninai3.BackColor = System.Drawing.Color.Transparent
        Me.ucHaninai3.currentNode = Nothing
        Me.ucHaninai3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucHaninai3.Location = New System.Drawing.Point(17, 201)
        Me.ucHaninai3.Name = "ucHaninai3"
        Me.ucHaninai3.Size = New System.Drawing.Size(352, 21)
        Me.ucHaninai3.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(246, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "平面直角座標系の座標を入力してください。"
        '
        'ucSelectZahyo
        '
        Me.ucSelectZahyo.AddPropControlNo = "2100"
        Me.ucSelectZahyo.AddPropDependentValue = Nothing
        Me.ucSelectZahyo.AddPropEnabeld = False
        Me.ucSelectZahyo.AddPropInitializeValue = Nothing
        Me.ucSelectZahyo.AddPropInput = False
        Me.ucSelectZahyo.AddPropIsAnd = True
        Me.ucSelectZahyo.AddPropLabelCaption = "緯度経度の座標"
        Me.ucSelectZahyo.AddPropSelectControls = "27,28,29,30"
        Me.ucSelectZahyo.AddPropXMLDescription = Nothing
        Me.ucSelectZahyo.AddPropXMLDoc = Nothing
        Me.ucSelectZahyo.AddPropXMLGroupNo = 0
        Me.ucSelectZahyo.AddPropXMLGroupTag = Nothing
        Me.ucSelectZahyo.AddPropXMLTag = Nothing
        Me.ucSelectZahyo.AddPropXMLTagJapanese = Nothing
        Me.ucSelectZahyo.BackColor = System.Drawing.Color.Transparent
        Me.ucSelectZahyo.currentNode = Nothing
        Me.ucSelectZahyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSelectZahyo.Location = New System.Drawing.Point(4, 20)
        Me.ucSelectZahyo.Name = "ucSelectZahyo"
        Me.ucSelectZahyo.Size = New System.Drawing.Size(15, 19)
        Me.ucSelectZahyo.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnDoFunByo)
        Me.GroupBox1.Controls.Add(Me.btnLink)
        Me.GroupBox1.Controls.Add(Me.ucNorth)
        Me.GroupBox1.Controls.Add(Me.ucSouth)
        Me.GroupBox1.Controls.Add(Me.ucWest)
        Me.GroupBox1.Controls.Add(Me.ucEast)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(548, 105)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "座標"
        '
        'btnDoFunByo
        '
        Me.btnDoFunByo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDoFunByo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDoFunByo.Location = New System.Drawing.Point(380, 55)
        Me.btnDoFunByo.Name = "btnDoFunByo"
        Me.btnDoFunByo.Size = New System.Drawing.Size(258, 23)
        Me.btnDoFunByo.TabIndex = 9
        Me.btnDoFunByo.Text = "緯度経度を度分秒形式で入力する"
        Me.btnDoFunByo.UseVisualStyleBackColor = True
        '
        'btnLink
        '
        Me.btnLink.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLink.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLink.Location = New System.Drawing.Point(380, 79)
        Me.btnLink.Name = "btnLink"
        Me.btnLink.Size = New System.Drawing.Size(258, 23)
        Me.btnLink.TabIndex = 8
        Me.btnLink.Text = "測量成果電子納品境界座標入力支援サービスへ"
        Me.btnLink.UseVisualStyleBackColor = True
        '
        'ucNorth
        '
        Me.ucNorth.AddPropControlNo = "30"
        Me.ucNorth.AddPropDependentValue = Nothing
        Me.ucNorth.AddPropInitializeValue = Nothing
        Me.ucNorth.AddPropInput = False
        Me.ucNorth.AddPropLabelCaption = "北側境界緯度"
        Me.ucNorth.AddPropLabelWidth = 90
        Me.ucNorth.AddPropMaxValue = 90.0R
        Me.ucNorth.AddPropMinValue = -90.0R
        Me.ucNorth.AddPropMustPictureVisible = False
        Me.ucNorth.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucNorth.AddPropXMLDescription = Nothing
        Me.ucNorth.AddPropXMLDoc = Nothing
        Me.ucNorth.AddPropXMLGroupNo = 0
        Me.ucNorth.AddPropXMLGroupTag = Nothing
        Me.ucNorth.AddPropXMLTag = Nothing
        Me.ucNorth.AddPropXMLTagJapanese = Nothing
        Me.ucNorth.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ucNorth.BackColor = System.Drawing.Color.Transparent
        Me.ucNorth.currentNode = Nothing
        Me.ucNorth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucNorth.Location = New System.Drawing.Point(150, 9)
        Me.ucNorth.Name = "ucNorth"
        Me.ucNorth.Size = New System.Drawing.Size(224, 20)
        Me.ucNorth.TabIndex = 6
        '
        'ucSouth
        '
        Me.ucSouth.AddPropControlNo = "29"
        Me.ucSouth.AddPropDependentValue = Nothing
        Me.ucSouth.AddPropInitializeValue = Nothing
        Me.ucSouth.AddPropInput = False
        Me.ucSouth.AddPropLabelCaption = "南側境界緯度"
        Me.ucSouth.AddPropLabelWidth = 90
        Me.ucSouth.AddPropMaxValue = 90.0R
        Me.ucSouth.AddPropMinValue = -90.0R
        Me.ucSouth.AddPropMustPictureVisible = False
        Me.ucSouth.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucSouth.AddPropXMLDescription = Nothing
        Me.ucSouth.AddPropXMLDoc = Nothing
        Me.ucSouth.AddPropXMLGroupNo = 0
        Me.ucSouth.AddPropXMLGroupTag = Nothing
        Me.ucSouth.AddPropXMLTag = Nothing
        Me.ucSouth.AddPropXMLTagJapanese = Nothing
        Me.ucSouth.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ucSouth.BackColor = System.Drawing.Color.Transparent
        Me.ucSouth.currentNode = Nothing
        Me.ucSouth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSouth.Location = New System.Drawing.Point(150, 63)
        Me.ucSouth.Name = "ucSouth"
        Me.ucSouth.Size = New System.Drawing.Size(224, 20)
        Me.ucSouth.TabIndex = 4
        '
        'ucWest
        '
        Me.ucWest.AddPropControlNo = "27"
        Me.ucWest.AddPropDependentValue = Nothing
        Me.ucWest.AddPropInitializeValue = Nothing
        Me.ucWest.AddPropInput = False
        Me.ucWest.AddPropLabelCaption = "西側境界経度"
        Me.ucWest.AddPropLabelWidth = 90
        Me.ucWest.AddPropMaxValue = 180.0R
        Me.ucWest.AddPropMinValue = -180.0R
        Me.ucWest.AddPropMustPictureVisible = False
        Me.ucWest.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucWest.AddPropXMLDescription = Nothing
        Me.ucWest.AddPropXMLDoc = Nothing
        Me.ucWest.AddPropXMLGroupNo = 0
        Me.ucWest.AddPropXMLGroupTag = Nothing
        Me.ucWest.AddPropXMLTag = Nothing
        Me.ucWest.AddPropXMLTagJapanese = Nothing
        Me.ucWest.BackColor = System.Drawing.Color.Transparent
        Me.ucWest.currentNode = Nothing
        Me.ucWest.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucWest.Location = New System.Drawing.Point(8, 35)
        Me.ucWest.Name = "ucWest"
        Me.ucWest.Size = New System.Drawing.Size(224, 20)
        Me.ucWest.TabIndex = 0
        '
        'ucEast
        '
        Me.ucEast.AddPropControlNo = "28"
        Me.ucEast.AddPropDependentValue = Nothing
        Me.ucEast.AddPropInitializeValue = Nothing
        Me.ucEast.AddPropInput = False
        Me.ucEast.AddPropLabelCaption = "東側境界経度"
        Me.ucEast.AddPropLabelWidth = 90
        Me.ucEast.AddPropMaxValue = 180.0R
        Me.ucEast.AddPropMinValue = -180.0R
        Me.ucEast.AddPropMustPictureVisible = False
        Me.ucEast.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucEast.AddPropXMLDescription = Nothing
        Me.ucEast.AddPropXMLDoc = Nothing
        Me.ucEast.AddPropXMLGroupNo = 0
        Me.ucEast.AddPropXMLGroupTag = Nothing
        Me.ucEast.AddPropXMLTag = Nothing
        Me.ucEast.AddPropXMLTagJapanese = Nothing
        Me.ucEast.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucEast.BackColor = System.Drawing.Color.Transparent
        Me.ucEast.currentNode = Nothing
        Me.ucEast.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucEast.Location = New System.Drawing.Point(315, 35)
        Me.ucEast.Name = "ucEast"
        Me.ucEast.Size = New System.Drawing.Size(224, 20)
        Me.ucEast.TabIndex = 2
        '
        'ucDateType2
        '
        Me.ucDateType2.AddPropCodeList = Nothing
        Me.ucDateType2.AddPropControlNo = "33"
        Me.ucDateType2.AddPropDependentParentValue = Nothing
        Me.ucDateType2.AddPropDependentValue = Nothing
        Me.ucDateType2.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucDateType2.AddPropInitializeValue = Nothing
        Me.ucDateType2.AddPropInput = False
        Me.ucDateType2.AddPropLabelCaption = Nothing
        Me.ucDateType2.AddPropLabelWidth = 1
        Me.ucDateType2.AddPropMustPictureVisible = False
        Me.ucDateType2.AddPropXMLDescription = Nothing
        Me.ucDateType2.AddPropXMLDoc = Nothing
        Me.ucDateType2.AddPropXMLGroupNo = 0
        Me.ucDateType2.AddPropXMLGroupTag = Nothing
        Me.ucDateType2.AddPropXMLTag = Nothing
        Me.ucDateType2.AddPropXMLTagJapanese = Nothing
        Me.ucDateType2.BackColor = System.Drawing.Color.Transparent
        Me.ucDateType2.currentNode = Nothing
        Me.ucDateType2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDateType2.Location = New System.Drawing.Point(328, 37)
        Me.ucDateType2.Name = "ucDateType2"
        Me.ucDateType2.Size = New System.Drawing.Size(137, 26)
        Me.ucDateType2.TabIndex = 7
        '
        'ucDate2
        '
        Me.ucDate2.AddPropControlNo = "32"
        Me.ucDate2.AddPropDependentParentValue = Nothing
        Me.ucDate2.AddPropDependentValue = Nothing
        Me.ucDate2.AddPropInitializeValue = Nothing
        Me.ucDate2.AddPropInput = False
        Me.ucDate2.AddPropLabelCaption = "制定日"
        Me.ucDate2.AddPropLabelWidth = 180
        Me.ucDate2.AddPropMustPictureVisible = False
        Me.ucDate2.AddPropXMLDescription = Nothing
        Me.ucDate2.AddPropXMLDoc = Nothing
        Me.ucDate2.AddPropXMLGroupNo = 0
        Me.ucDate2.AddPropXMLGroupTag = Nothing
        Me.ucDate2.AddPropXMLTag = Nothing
        Me.ucDate2.AddPropXMLTagJapanese = Nothing
        Me.ucDate2.BackColor = System.Drawing.Color.Transparent
        Me.ucDate2.currentNode = Nothing
        Me.ucDate2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDate2.Location = New System.Drawing.Point(4, 37)
        Me.ucDate2.Name = "ucDate2"
        Me.ucDate2.Size = New System.Drawing.Size(318, 21)
        Me.ucDate2.TabIndex = 6
        '
        'ucTitle2
        '
        Me.ucTitle2.AddPropCodeList = Nothing
        Me.ucTitle2.AddPropControlNo = "31"
        Me.ucTitle2.AddPropDependentParentValue = Nothing
        Me.ucTitle2.AddPropDependentValue = Nothing
        Me.ucTitle2.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucTitle2.AddPropInitializeValue = Nothing
        Me.ucTitle2.AddPropInput = False
        Me.ucTitle2.AddPropLabelCaption = "名称"
        Me.ucTitle2.AddPropLabelWidth = 180
        Me.ucTitle2.AddPropMustPictureVisible = False
        Me.ucTitle2.AddPropXMLDescription = Nothing
        Me.ucTitle2.AddPropXMLDoc = Nothing
        Me.ucTitle2.AddPropXMLGroupNo = 0
        Me.ucTitle2.AddPropXMLGroupTag = Nothing
        Me.ucTitle2.AddPropXMLTag = Nothing
        Me.ucTitle2.AddPropXMLTagJapanese = Nothing
        Me.ucTitle2.BackColor = System.Drawing.Color.Transparent
        Me.ucTitle2.currentNode = Nothing
        Me.ucTitle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTitle2.Location = New System.Drawing.Point(4, 12)
        Me.ucTitle2.Name = "ucTitle2"
        Me.ucTitle2.Size = New System.Drawing.Size(540, 23)
        Me.ucTitle2.TabIndex = 5
        '
        'UcZahyokei2
        '
        Me.UcZahyokei2.AddPropCodeList = Nothing
        Me.UcZahyokei2.AddPropControlNo = "34"
        Me.UcZahyokei2.AddPropDependentParentValue = Nothing
        Me.UcZahyokei2.AddPropDependentValue = Nothing
        Me.UcZahyokei2.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcZahyokei2.AddPropInitializeValue = Nothing
        Me.UcZahyokei2.AddPropInput = False
        Me.UcZahyokei2.AddPropLabelCaption = "緯度経度の座標系"
        Me.UcZahyokei2.AddPropLabelWidth = 160
        Me.UcZahyokei2.AddPropXMLDescription = Nothing
        Me.UcZahyokei2.AddPropXMLDoc = Nothing
        Me.UcZahyokei2.AddPropXMLGroupNo = 0
        Me.UcZahyokei2.AddPropXMLGroupTag = Nothing
        Me.UcZahyokei2.AddPropXMLTag = Nothing
        Me.UcZahyokei2.AddPropXMLTagJapanese = Nothing
        Me.UcZahyokei2.BackColor = System.Drawing.Color.Transparent
        Me.UcZahyokei2.currentNode = Nothing
        Me.UcZahyokei2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcZahyokei2.Location = New System.Drawing.Point(17, 131)
        Me.UcZahyokei2.Name = "UcZahyokei2"
        Me.UcZahyokei2.Size = New System.Drawing.Size(540, 25)
        Me.UcZahyokei2.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(197, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "緯度経度の座標を入力してください。"
        '
        'ucHaninai2
        '
        Me.ucHaninai2.AddPropCodeList = Nothing
        Me.ucHaninai2.AddPropControlNo = "35"
        Me.ucHaninai2.AddPropDependentParentValue = Nothing
        Me.ucHaninai2.AddPropDependentValue = Nothing
        Me.ucHaninai2.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucHaninai2.AddPropInitializeValue = Nothing
        Me.ucHaninai2.AddPropInput = False
        Me.ucHaninai2.AddPropLabelCaption = "範囲内にデータが含まれるか"
        Me.ucHaninai2.AddPropLabelWidth = 180
        Me.ucHaninai2.AddPropMustPictureVisible = False
        Me.ucHaninai2.AddPropXMLDescription = Nothing
        Me.ucHaninai2.AddPropXMLDoc = Nothing
        Me.ucHaninai2.AddPropXMLGroupNo = 0
        Me.ucHaninai2.AddPropXMLGroupTag = Nothing
        Me.ucHaninai2.AddPropXMLTag = Nothing
        Me.ucHaninai2.AddPropXMLTagJapanese = Nothing
        Me.ucHaninai2.BackColor = System.Drawing.Color.Transparent
        Me.ucHaninai2.currentNode = Nothing
        Me.ucHaninai2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucHaninai2.Location = New System.Drawing.Point(17, 220)
        Me.ucHaninai2.Name = "ucHaninai2"
        Me.ucHaninai2.Size = New System.Drawing.Size(352, 21)
        Me.ucHaninai2.TabIndex = 8
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsb緯度経度, Me.ToolStripSeparator1, Me.tsb平面直角, Me.ToolStripSeparator2, Me.tsb市町村, Me.ToolStripSeparator3, Me.tsb境界ポリゴン})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 16)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(592, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsb緯度経度
        '
        Me.tsb緯度経度.CheckOnClick = True
        Me.tsb緯度経度.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb緯度経度.Image = CType(resources.GetObject("tsb緯度経度.Image"), System.Drawing.Image)
        Me.tsb緯度経度.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb緯度経度.Name = "tsb緯度経度"
        Me.tsb緯度経度.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.tsb緯度経度.Size = New System.Drawing.Size(57, 22)
        Me.tsb緯度経度.Text = "緯度経度"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsb平面直角
        '
        Me.tsb平面直角.CheckOnClick = True
        Me.tsb平面直角.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb平面直角.Image = CType(resources.GetObject("tsb平面直角.Image"), System.Drawing.Image)
        Me.tsb平面直角.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb平面直角.Name = "tsb平面直角"
        Me.tsb平面直角.Size = New System.Drawing.Size(57, 22)
        Me.tsb平面直角.Text = "平面直角"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsb市町村
        '
        Me.tsb市町村.CheckOnClick = True
        Me.tsb市町村.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb市町村.Image = CType(resources.GetObject("tsb市町村.Image"), System.Drawing.Image)
        Me.tsb市町村.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb市町村.Name = "tsb市町村"
        Me.tsb市町村.Size = New System.Drawing.Size(57, 22)
        Me.tsb市町村.Text = "市町村名"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsb境界ポリゴン
        '
        Me.tsb境界ポリゴン.CheckOnClick = True
        Me.tsb境界ポリゴン.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb境界ポリゴン.Image = CType(resources.GetObject("tsb境界ポリゴン.Image"), System.Drawing.Image)
        Me.tsb境界ポリゴン.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb境界ポリゴン.Name = "tsb境界ポリゴン"
        Me.tsb境界ポリゴン.Size = New System.Drawing.Size(68, 22)
        Me.tsb境界ポリゴン.Text = "境界ポリゴン"
        '
        'pnl緯度経度
        '
        Me.pnl緯度経度.Controls.Add(Me.UcSelectHorei1)
        Me.pnl緯度経度.Controls.Add(Me.GroupBox4)
        Me.pnl緯度経度.Controls.Add(Me.ucSelectZahyo)
        Me.pnl緯度経度.Controls.Add(Me.Label10)
        Me.pnl緯度経度.Controls.Add(Me.GroupBox1)
        Me.pnl緯度経度.Controls.Add(Me.ucHaninai2)
        Me.pnl緯度経度.Controls.Add(Me.UcZahyokei2)
        Me.pnl緯度経度.Location = New System.Drawing.Point(3, 3)
        Me.pnl緯度経度.Name = "pnl緯度経度"
        Me.pnl緯度経度.Size = New System.Drawing.Size(592, 116)
        Me.pnl緯度経度.TabIndex = 9
        Me.pnl緯度経度.Visible = False
        '
        'UcSelectHorei1
        '
        Me.UcSelectHorei1.AddPropControlNo = Nothing
        Me.UcSelectHorei1.AddPropDependentValue = Nothing
        Me.UcSelectHorei1.AddPropInitializeValue = Nothing
        Me.UcSelectHorei1.AddPropInput = False
        Me.UcSelectHorei1.AddPropIsAnd = False
        Me.UcSelectHorei1.AddPropIsXOR = True
        Me.UcSelectHorei1.AddPropLabelCaption = "座標系の根拠法令（緯度経度）"
        Me.UcSelectHorei1.AddPropSelectControls = "31,32,33"
        Me.UcSelectHorei1.AddPropXMLDescription = Nothing
        Me.UcSelectHorei1.AddPropXMLDoc = Nothing
        Me.UcSelectHorei1.AddPropXMLGroupNo = 0
        Me.UcSelectHorei1.AddPropXMLGroupTag = Nothing
        Me.UcSelectHorei1.AddPropXMLTag = Nothing
        Me.UcSelectHorei1.AddPropXMLTagJapanese = Nothing
        Me.UcSelectHorei1.BackColor = System.Drawing.Color.Transparent
        Me.UcSelectHorei1.currentNode = Nothing
        Me.UcSelectHorei1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelectHorei1.Location = New System.Drawing.Point(3, 164)
        Me.UcSelectHorei1.Name = "UcSelectHorei1"
        Me.UcSelectHorei1.Size = New System.Drawing.Size(15, 15)
        Me.UcSelectHorei1.TabIndex = 8
        Me.UcSelectHorei1.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ucTitle2)
        Me.GroupBox4.Controls.Add(Me.ucDate2)
        Me.GroupBox4.Controls.Add(Me.ucDateType2)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 152)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(556, 62)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "座標系の根拠法令"
        '
        'pnl平面直角
        '
        Me.pnl平面直角.Controls.Add(Me.UcSelectHorei2)
        Me.pnl平面直角.Controls.Add(Me.GroupBox5)
        Me.pnl平面直角.Controls.Add(Me.UcSelectZahyo2)
        Me.pnl平面直角.Controls.Add(Me.Label19)
        Me.pnl平面直角.Controls.Add(Me.GroupBox2)
        Me.pnl平面直角.Controls.Add(Me.ucHaninai3)
        Me.pnl平面直角.Controls.Add(Me.UcZahyokei3)
        Me.pnl平面直角.Location = New System.Drawing.Point(3, 125)
        Me.pnl平面直角.Name = "pnl平面直角"
        Me.pnl平面直角.Size = New System.Drawing.Size(592, 107)
        Me.pnl平面直角.TabIndex = 10
        Me.pnl平面直角.Visible = False
        '
        'UcSelectHorei2
        '
        Me.UcSelectHorei2.AddPropControlNo = Nothing
        Me.UcSelectHorei2.AddPropDependentValue = Nothing
        Me.UcSelectHorei2.AddPropInitializeValue = Nothing
        Me.UcSelectHorei2.AddPropInput = False
        Me.UcSelectHorei2.AddPropIsAnd = False
        Me.UcSelectHorei2.AddPropIsXOR = True
        Me.UcSelectHorei2.AddPropLabelCaption = "座標系の法令根拠(平面直角)"
        Me.UcSelectHorei2.AddPropSelectControls = "40,41,42"
        Me.UcSelectHorei2.AddPropXMLDescription = Nothing
        Me.UcSelectHorei2.AddPropXMLDoc = Nothing
        Me.UcSelectHorei2.AddPropXMLGroupNo = 0
        Me.UcSelectHorei2.AddPropXMLGroupTag = Nothing
        Me.UcSelectHorei2.AddPropXMLTag = Nothing
        Me.UcSelectHorei2.AddPropXMLTagJapanese = Nothing
        Me.UcSelectHorei2.BackColor = System.Drawing.Color.Transparent
        Me.UcSelectHorei2.currentNode = Nothing
        Me.UcSelectHorei2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelectHorei2.Location = New System.Drawing.Point(4, 132)
        Me.UcSelectHorei2.Name = "UcSelectHorei2"
        Me.UcSelectHorei2.Size = New System.Drawing.Size(15, 15)
        Me.UcSelectHorei2.TabIndex = 8
        Me.UcSelectHorei2.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ucDateType3)
        Me.GroupBox5.Controls.Add(Me.ucTitle3)
        Me.GroupBox5.Controls.Add(Me.ucDate3)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 135)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(553, 61)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "座標系の根拠法令"
        '
        'pnl市町村
        '
        Me.pnl市町村.Controls.Add(Me.UcChiriMeiSelect)
        Me.pnl市町村.Controls.Add(Me.GroupBox3)
        Me.pnl市町村.Controls.Add(Me.UcCity1)
        Me.pnl市町村.Controls.Add(Me.ucHaninai4)
        Me.pnl市町村.Location = New System.Drawing.Point(3, 238)
        Me.pnl市町村.Name = "pnl市町村"
        Me.pnl市町村.Size = New System.Drawing.Size(587, 107)
        Me.pnl市町村.TabIndex = 11
        Me.pnl市町村.Visible = False
        '
        'UcChiriMeiSelect
        '
        Me.UcChiriMeiSelect.AddPropControlNo = Nothing
        Me.UcChiriMeiSelect.AddPropDependentValue = Nothing
        Me.UcChiriMeiSelect.AddPropInitializeValue = Nothing
        Me.UcChiriMeiSelect.AddPropInput = False
        Me.UcChiriMeiSelect.AddPropIsAnd = True
        Me.UcChiriMeiSelect.AddPropIsXOR = True
        Me.UcChiriMeiSelect.AddPropLabelCaption = "地理的記述に使った地名集"
        Me.UcChiriMeiSelect.AddPropSelectControls = "45,46,47"
        Me.UcChiriMeiSelect.AddPropXMLDescription = Nothing
        Me.UcChiriMeiSelect.AddPropXMLDoc = Nothing
        Me.UcChiriMeiSelect.AddPropXMLGroupNo = 0
        Me.UcChiriMeiSelect.AddPropXMLGroupTag = Nothing
        Me.UcChiriMeiSelect.AddPropXMLTag = Nothing
        Me.UcChiriMeiSelect.AddPropXMLTagJapanese = Nothing
        Me.UcChiriMeiSelect.BackColor = System.Drawing.Color.Transparent
        Me.UcChiriMeiSelect.currentNode = Nothing
        Me.UcChiriMeiSelect.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcChiriMeiSelect.Location = New System.Drawing.Point(2, 24)
        Me.UcChiriMeiSelect.Name = "UcChiriMeiSelect"
        Me.UcChiriMeiSelect.Size = New System.Drawing.Size(15, 15)
        Me.UcChiriMeiSelect.TabIndex = 5
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.UcTitle4)
        Me.GroupBox3.Controls.Add(Me.ucDateType4)
        Me.GroupBox3.Controls.Add(Me.UcDate4)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 26)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(556, 67)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "地理的記述に使った地名集"
        '
        'UcTitle4
        '
        Me.UcTitle4.AddPropControlNo = "45"
        Me.UcTitle4.AddPropDependentValue = Nothing
        Me.UcTitle4.AddPropInitializeValue = Nothing
        Me.UcTitle4.AddPropInput = False
        Me.UcTitle4.AddPropLabelCaption = "名称"
        Me.UcTitle4.AddPropLabelWidth = 180
        Me.UcTitle4.AddPropMustPictureVisible = False
        Me.UcTitle4.AddPropXMLDescription = Nothing
        Me.UcTitle4.AddPropXMLDoc = Nothing
        Me.UcTitle4.AddPropXMLGroupNo = 0
        Me.UcTitle4.AddPropXMLGroupTag = Nothing
        Me.UcTitle4.AddPropXMLTag = Nothing
        Me.UcTitle4.AddPropXMLTagJapanese = Nothing
        Me.UcTitle4.BackColor = System.Drawing.Color.Transparent
        Me.UcTitle4.currentNode = Nothing
        Me.UcTitle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcTitle4.Location = New System.Drawing.Point(10, 13)
        Me.UcTitle4.Name = "UcTitle4"
        Me.UcTitle4.Size = New System.Drawing.Size(536, 25)
        Me.UcTitle4.TabIndex = 1
        '
        'pnl境界ポリゴン
        '
        Me.pnl境界ポリゴン.Controls.Add(Me.UcSelectHorei3)
        Me.pnl境界ポリゴン.Controls.Add(Me.GroupBox6)
        Me.pnl境界ポリゴン.Controls.Add(Me.UcPolygon)
        Me.pnl境界ポリゴン.Controls.Add(Me.ucHaninai1)
        Me.pnl境界ポリゴン.Controls.Add(Me.UcZahyokei1)
        Me.pnl境界ポリゴン.Location = New System.Drawing.Point(2, 351)
        Me.pnl境界ポリゴン.Name = "pnl境界ポリゴン"
        Me.pnl境界ポリゴン.Size = New System.Drawing.Size(586, 116)
        Me.pnl境界ポリゴン.TabIndex = 10
        Me.pnl境界ポリゴン.Visible = False
        '
        'UcSelectHorei3
        '
        Me.UcSelectHorei3.AddPropControlNo = Nothing
        Me.UcSelectHorei3.AddPropDependentValue = Nothing
        Me.UcSelectHorei3.AddPropInitializeValue = Nothing
        Me.UcSelectHorei3.AddPropInput = False
        Me.UcSelectHorei3.AddPropIsAnd = False
        Me.UcSelectHorei3.AddPropIsXOR = True
        Me.UcSelectHorei3.AddPropLabelCaption = "座標系の根拠法令(境界ポリゴン)"
        Me.UcSelectHorei3.AddPropSelectControls = "22,23,24"
        Me.UcSelectHorei3.AddPropXMLDescription = Nothing
        Me.UcSelectHorei3.AddPropXMLDoc = Nothing
        Me.UcSelectHorei3.AddPropXMLGroupNo = 0
        Me.UcSelectHorei3.AddPropXMLGroupTag = Nothing
        Me.UcSelectHorei3.AddPropXMLTag = Nothing
        Me.UcSelectHorei3.AddPropXMLTagJapanese = Nothing
        Me.UcSelectHorei3.BackColor = System.Drawing.Color.Transparent
        Me.UcSelectHorei3.currentNode = Nothing
        Me.UcSelectHorei3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelectHorei3.Location = New System.Drawing.Point(4, 222)
        Me.UcSelectHorei3.Name = "UcSelectHorei3"
        Me.UcSelectHorei3.Size = New System.Drawing.Size(15, 15)
        Me.UcSelectHorei3.TabIndex = 5
        Me.UcSelectHorei3.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ucDateType1)
        Me.GroupBox6.Controls.Add(Me.ucDate1)
        Me.GroupBox6.Controls.Add(Me.ucTitle1)
        Me.GroupBox6.Location = New System.Drawing.Point(11, 224)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(556, 62)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "座標系の根拠法令"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.pnl緯度経度)
        Me.Panel2.Controls.Add(Me.pnl市町村)
        Me.Panel2.Controls.Add(Me.pnl境界ポリゴン)
        Me.Panel2.Controls.Add(Me.pnl平面直角)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(592, 470)
        Me.Panel2.TabIndex = 12
        '
        'ucデータの整備範囲_整備範囲の緯度経度_パネル
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータの整備範囲_整備範囲の緯度経度_パネル"
        Me.Size = New System.Drawing.Size(592, 511)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnl緯度経度.ResumeLayout(False)
        Me.pnl緯度経度.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.pnl平面直角.ResumeLayout(False)
        Me.pnl平面直角.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.pnl市町村.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.pnl境界ポリゴン.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents No As System.Windows.Forms.ColumnHeader
    Friend WithEvents X As System.Windows.Forms.ColumnHeader
    Friend WithEvents Y As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ucTitle1 As MetadataEditor.ucComboBox
    Friend WithEvents UcZahyokei1 As MetadataEditor.ucComboBox
    Friend WithEvents UcPolygon As MetadataEditor.ucPolygon
    Friend WithEvents ucHaninai1 As MetadataEditor.ucComboBox
    Friend WithEvents ucTitle2 As MetadataEditor.ucComboBox
    Friend WithEvents UcZahyokei2 As MetadataEditor.ucComboBox
    Friend WithEvents ucEast As MetadataEditor.ucNumberText
    Friend WithEvents ucWest As MetadataEditor.ucNumberText
    Friend WithEvents ucSouth As MetadataEditor.ucNumberText
    Friend WithEvents ucNorth As MetadataEditor.ucNumberText
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ucHaninai2 As MetadataEditor.ucComboBox
    Friend WithEvents ucTitle3 As MetadataEditor.ucComboBox
    Friend WithEvents UcZahyokei3 As MetadataEditor.ucComboBox
    Friend WithEvents ucXMin As MetadataEditor.ucNumberText
    Friend WithEvents ucXMax As MetadataEditor.ucNumberText
    Friend WithEvents ucYMin As MetadataEditor.ucNumberText
    Friend WithEvents ucYMax As MetadataEditor.ucNumberText
    Friend WithEvents ucHaninai3 As MetadataEditor.ucComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ucHaninai4 As MetadataEditor.ucComboBox
    Friend WithEvents ucDateType1 As MetadataEditor.ucComboBox
    Friend WithEvents ucDate1 As MetadataEditor.ucDate
    Friend WithEvents ucDateType2 As MetadataEditor.ucComboBox
    Friend WithEvents ucDate2 As MetadataEditor.ucDate
    Friend WithEvents ucDateType3 As MetadataEditor.ucComboBox
    Friend WithEvents ucDate3 As MetadataEditor.ucDate
    Friend WithEvents ucDateType4 As MetadataEditor.ucComboBox
    Friend WithEvents UcDate4 As MetadataEditor.ucDate
    Friend WithEvents UcCity1 As MetadataEditor.ucCity
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ucSelectZahyo As MetadataEditor.ucSelect
    Friend WithEvents UcSelectZahyo2 As MetadataEditor.ucSelect
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsb緯度経度 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb平面直角 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb市町村 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb境界ポリゴン As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnl緯度経度 As System.Windows.Forms.Panel
    Friend WithEvents pnl平面直角 As System.Windows.Forms.Panel
    Friend WithEvents pnl市町村 As System.Windows.Forms.Panel
    Friend WithEvents pnl境界ポリゴン As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents UcChiriMeiSelect As MetadataEditor.ucSelect
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelectHorei1 As MetadataEditor.ucSelect
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelectHorei2 As MetadataEditor.ucSelect
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelectHorei3 As MetadataEditor.ucSelect
    Friend WithEvents btnLink As System.Windows.Forms.Button
    Friend WithEvents btnLink2 As System.Windows.Forms.Button
    Friend WithEvents UcTitle4 As MetadataEditor.ucText
    Friend WithEvents btnDoFunByo As System.Windows.Forms.Button

End Class
