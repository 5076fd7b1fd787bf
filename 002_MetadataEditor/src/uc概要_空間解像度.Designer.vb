<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_空間解像度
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc概要_空間解像度))
      Me.Panel1 = New System.Windows.Forms.Panel()
      Me.ucSyurui = New MetadataEditor.ucComboBox()
      Me.ucTani = New MetadataEditor.ucComboBox()
      Me.UcSelect1 = New MetadataEditor.ucSelect()
      Me.GroupBox1 = New System.Windows.Forms.GroupBox()
      Me.ucKaizodo = New MetadataEditor.ucNumberText()
      Me.ucBunbo = New MetadataEditor.ucNumberText()
      Me.UcCheckedListBox1 = New MetadataEditor.ucCheckedListBox()
      Me.Panel1.SuspendLayout()
      Me.GroupBox1.SuspendLayout()
      Me.SuspendLayout()
      '
      'Panel1
      '
      Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.Panel1.Controls.Add(Me.ucSyurui)
      Me.Panel1.Controls.Add(Me.ucTani)
      Me.Panel1.Controls.Add(Me.UcSelect1)
      Me.Panel1.Controls.Add(Me.GroupBox1)
      Me.Panel1.Controls.Add(Me.UcCheckedListBox1)
      Me.Panel1.Location = New System.Drawing.Point(0, 51)
      Me.Panel1.Name = "Panel1"
      Me.Panel1.Size = New System.Drawing.Size(570, 246)
      Me.Panel1.TabIndex = 3
      '
      'ucSyurui
      '
      Me.ucSyurui.AddPropCodeList = Nothing
      Me.ucSyurui.AddPropControlNo = "20"
      Me.ucSyurui.AddPropDependentParentValue = Nothing
      Me.ucSyurui.AddPropDependentValue = Nothing
      Me.ucSyurui.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
      Me.ucSyurui.AddPropEnabeld = False
      Me.ucSyurui.AddPropInitializeValue = Nothing
      Me.ucSyurui.AddPropInput = False
      Me.ucSyurui.AddPropLabelCaption = "距離種類"
      Me.ucSyurui.AddPropMustPictureVisible = False
      Me.ucSyurui.AddPropXMLDescription = Nothing
      Me.ucSyurui.AddPropXMLDoc = Nothing
      Me.ucSyurui.AddPropXMLGroupNo = 0
      Me.ucSyurui.AddPropXMLGroupTag = Nothing
      Me.ucSyurui.AddPropXMLTag = Nothing
      Me.ucSyurui.AddPropXMLTagJapanese = Nothing
      Me.ucSyurui.BackColor = System.Drawing.Color.Transparent
      Me.ucSyurui.currentNode = Nothing
      Me.ucSyurui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.ucSyurui.Location = New System.Drawing.Point(66, 236)
      Me.ucSyurui.Name = "ucSyurui"
      Me.ucSyurui.Size = New System.Drawing.Size(280, 25)
      Me.ucSyurui.TabIndex = 45
      Me.ucSyurui.Visible = False
      '
      'ucTani
      '
      Me.ucTani.AddPropCodeList = Nothing
      Me.ucTani.AddPropControlNo = "19"
      Me.ucTani.AddPropDependentParentValue = Nothing
      Me.ucTani.AddPropDependentValue = Nothing
      Me.ucTani.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.ucTani.AddPropEnabeld = False
      Me.ucTani.AddPropInitializeValue = Nothing
      Me.ucTani.AddPropInput = False
      Me.ucTani.AddPropLabelCaption = "距離単位"
      Me.ucTani.AddPropMustPictureVisible = False
      Me.ucTani.AddPropXMLDescription = Nothing
      Me.ucTani.AddPropXMLDoc = Nothing
      Me.ucTani.AddPropXMLGroupNo = 0
      Me.ucTani.AddPropXMLGroupTag = Nothing
      Me.ucTani.AddPropXMLTag = Nothing
      Me.ucTani.AddPropXMLTagJapanese = Nothing
      Me.ucTani.BackColor = System.Drawing.Color.Transparent
      Me.ucTani.currentNode = Nothing
      Me.ucTani.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.ucTani.Location = New System.Drawing.Point(66, 205)
      Me.ucTani.Name = "ucTani"
      Me.ucTani.Size = New System.Drawing.Size(280, 25)
      Me.ucTani.TabIndex = 44
      Me.ucTani.Visible = False
      '
      'UcSelect1
      '
      Me.UcSelect1.AddPropControlNo = "2003"
      Me.UcSelect1.AddPropDependentValue = Nothing
      Me.UcSelect1.AddPropEnabeld = False
      Me.UcSelect1.AddPropInitializeValue = Nothing
      Me.UcSelect1.AddPropInput = False
      Me.UcSelect1.AddPropIsAnd = False
      Me.UcSelect1.AddPropLabelCaption = "縮尺の分母または解像度"
      Me.UcSelect1.AddPropSelectControls = "17,18"
      Me.UcSelect1.AddPropXMLDescription = Nothing
      Me.UcSelect1.AddPropXMLDoc = Nothing
      Me.UcSelect1.AddPropXMLGroupNo = 0
      Me.UcSelect1.AddPropXMLGroupTag = Nothing
      Me.UcSelect1.AddPropXMLTag = Nothing
      Me.UcSelect1.AddPropXMLTagJapanese = Nothing
      Me.UcSelect1.BackColor = System.Drawing.Color.Transparent
      Me.UcSelect1.currentNode = Nothing
      Me.UcSelect1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.UcSelect1.Location = New System.Drawing.Point(1, 126)
      Me.UcSelect1.Name = "UcSelect1"
      Me.UcSelect1.Size = New System.Drawing.Size(19, 17)
      Me.UcSelect1.TabIndex = 43
      '
      'GroupBox1
      '
      Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.GroupBox1.Controls.Add(Me.ucKaizodo)
      Me.GroupBox1.Controls.Add(Me.ucBunbo)
      Me.GroupBox1.Location = New System.Drawing.Point(12, 129)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(523, 76)
      Me.GroupBox1.TabIndex = 1
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "いずれか一つ入力してください"
      '
      'ucKaizodo
      '
      Me.ucKaizodo.AddPropControlNo = "18"
      Me.ucKaizodo.AddPropDependentValue = Nothing
      Me.ucKaizodo.AddPropInitializeValue = Nothing
      Me.ucKaizodo.AddPropInput = False
      Me.ucKaizodo.AddPropLabelCaption = "解像度（ｍ）"
      Me.ucKaizodo.AddPropLabelWidth = 150
      Me.ucKaizodo.AddPropMaxValue = 2.147483647E+09R
      Me.ucKaizodo.AddPropMinValue = -2.147483648E+09R
      Me.ucKaizodo.AddPropMustPictureVisible = False
      Me.ucKaizodo.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
      Me.ucKaizodo.AddPropXMLDescription = Nothing
      Me.ucKaizodo.AddPropXMLDoc = Nothing
      Me.ucKaizodo.AddPropXMLGroupNo = 0
      Me.ucKaizodo.AddPropXMLGroupTag = Nothing
      Me.ucKaizodo.AddPropXMLTag = Nothing
      Me.ucKaizodo.AddPropXMLTagJapanese = Nothing
      Me.ucKaizodo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.ucKaizodo.BackColor = System.Drawing.Color.Transparent
      Me.ucKaizodo.currentNode = Nothing
      Me.ucKaizodo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.ucKaizodo.Location = New System.Drawing.Point(6, 46)
      Me.ucKaizodo.Name = "ucKaizodo"
      Me.ucKaizodo.Size = New System.Drawing.Size(444, 24)
      Me.ucKaizodo.TabIndex = 46
      '
      'ucBunbo
      '
      Me.ucBunbo.AddPropControlNo = "17"
      Me.ucBunbo.AddPropDependentValue = Nothing
      Me.ucBunbo.AddPropInitializeValue = Nothing
      Me.ucBunbo.AddPropInput = False
      Me.ucBunbo.AddPropLabelCaption = "縮尺の分母"
      Me.ucBunbo.AddPropLabelWidth = 150
      Me.ucBunbo.AddPropMaxValue = 2.147483647E+09R
      Me.ucBunbo.AddPropMinValue = 1.0R
      Me.ucBunbo.AddPropMustPictureVisible = False
      Me.ucBunbo.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmInteger
      Me.ucBunbo.AddPropXMLDescription = Nothing
      Me.ucBunbo.AddPropXMLDoc = Nothing
      Me.ucBunbo.AddPropXMLGroupNo = 0
      Me.ucBunbo.AddPropXMLGroupTag = Nothing
      Me.ucBunbo.AddPropXMLTag = Nothing
      Me.ucBunbo.AddPropXMLTagJapanese = Nothing
      Me.ucBunbo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.ucBunbo.BackColor = System.Drawing.Color.Transparent
      Me.ucBunbo.currentNode = Nothing
      Me.ucBunbo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.ucBunbo.Location = New System.Drawing.Point(6, 19)
      Me.ucBunbo.Name = "ucBunbo"
      Me.ucBunbo.Size = New System.Drawing.Size(444, 22)
      Me.ucBunbo.TabIndex = 2
      '
      'UcCheckedListBox1
      '
      Me.UcCheckedListBox1.AddPropCodeList = Nothing
      Me.UcCheckedListBox1.AddPropControlNo = "16"
      Me.UcCheckedListBox1.AddPropDependentValue = Nothing
      Me.UcCheckedListBox1.AddPropFixValueList = CType(resources.GetObject("UcCheckedListBox1.AddPropFixValueList"), System.Collections.Generic.IList(Of String))
      Me.UcCheckedListBox1.AddPropInitializeValue = Nothing
      Me.UcCheckedListBox1.AddPropInput = False
      Me.UcCheckedListBox1.AddPropLabelCaption = "データの形式"
      Me.UcCheckedListBox1.AddPropLabelWidth = 150
      Me.UcCheckedListBox1.AddPropMustPictureVisible = False
      Me.UcCheckedListBox1.AddPropXMLDescription = Nothing
      Me.UcCheckedListBox1.AddPropXMLDoc = Nothing
      Me.UcCheckedListBox1.AddPropXMLGroupNo = 0
      Me.UcCheckedListBox1.AddPropXMLGroupTag = Nothing
      Me.UcCheckedListBox1.AddPropXMLTag = Nothing
      Me.UcCheckedListBox1.AddPropXMLTagJapanese = Nothing
      Me.UcCheckedListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.UcCheckedListBox1.BackColor = System.Drawing.Color.Transparent
      Me.UcCheckedListBox1.currentNode = Nothing
      Me.UcCheckedListBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.UcCheckedListBox1.Location = New System.Drawing.Point(12, 6)
      Me.UcCheckedListBox1.Name = "UcCheckedListBox1"
      Me.UcCheckedListBox1.Size = New System.Drawing.Size(523, 105)
      Me.UcCheckedListBox1.TabIndex = 0
      '
      'uc概要_空間解像度
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
      Me.BackColor = System.Drawing.Color.Transparent
      Me.Controls.Add(Me.Panel1)
      Me.Name = "uc概要_空間解像度"
      Me.Size = New System.Drawing.Size(570, 300)
      Me.Controls.SetChildIndex(Me.Panel1, 0)
      Me.Panel1.ResumeLayout(False)
      Me.GroupBox1.ResumeLayout(False)
      Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents UcCheckedListBox1 As MetadataEditor.ucCheckedListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelect1 As MetadataEditor.ucSelect
    Friend WithEvents ucTani As MetadataEditor.ucComboBox
    Friend WithEvents ucSyurui As MetadataEditor.ucComboBox
    Friend WithEvents ucBunbo As MetadataEditor.ucNumberText
  Friend WithEvents ucKaizodo As ucNumberText
End Class
