<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_主題分類
    Inherits ucCommon

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc概要_主題分類))
        Me.UcClbDataBunrui = New MetadataEditor.ucCheckedListBox()
        Me.SuspendLayout()
        '
        'UcClbDataBunrui
        '
        Me.UcClbDataBunrui.AddPropCodeList = Nothing
        Me.UcClbDataBunrui.AddPropControlNo = "7"
        Me.UcClbDataBunrui.AddPropDependentValue = Nothing
        Me.UcClbDataBunrui.AddPropFixValueList = CType(resources.GetObject("UcClbDataBunrui.AddPropFixValueList"), System.Collections.Generic.IList(Of String))
        Me.UcClbDataBunrui.AddPropInitializeValue = Nothing
        Me.UcClbDataBunrui.AddPropInput = False
        Me.UcClbDataBunrui.AddPropLabelCaption = "データ分類"
        Me.UcClbDataBunrui.AddPropLabelWidth = 150
        Me.UcClbDataBunrui.AddPropXMLDescription = Nothing
        Me.UcClbDataBunrui.AddPropXMLDoc = Nothing
        Me.UcClbDataBunrui.AddPropXMLGroupNo = 0
        Me.UcClbDataBunrui.AddPropXMLGroupTag = Nothing
        Me.UcClbDataBunrui.AddPropXMLTag = Nothing
        Me.UcClbDataBunrui.AddPropXMLTagJapanese = Nothing
        Me.UcClbDataBunrui.BackColor = System.Drawing.Color.Transparent
        Me.UcClbDataBunrui.currentNode = Nothing
        Me.UcClbDataBunrui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcClbDataBunrui.Location = New System.Drawing.Point(12, 57)
        Me.UcClbDataBunrui.Name = "UcClbDataBunrui"
        Me.UcClbDataBunrui.Size = New System.Drawing.Size(541, 296)
        Me.UcClbDataBunrui.TabIndex = 28
        '
        'uc概要_主題分類
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UcClbDataBunrui)
        Me.Name = "uc概要_主題分類"
        Me.Size = New System.Drawing.Size(1015, 360)
        Me.Controls.SetChildIndex(Me.UcClbDataBunrui, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UcClbDataBunrui As ucCheckedListBox
End Class
