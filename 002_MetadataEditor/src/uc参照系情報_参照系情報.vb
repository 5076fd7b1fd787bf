'''-------------------------------------------------------------------------------------------------
''' <summary>参照系情報_参照系情報クラス(コントロール)の処理を記述したクラスファイル</summary>
'''-------------------------------------------------------------------------------------------------
Public Class uc参照系情報_参照系情報
    ''' <summary>参照系情報_参照系情報タイトル名称</summary>
    Public Const CNST_TITLE As String = "参照系情報"
    ''' <summary>参照系情報_参照系情報分類名称</summary>
    Public Const CNST_BUNRUI As String = "データの座標参照系"
    ''' <summary>
    ''' Sets the heading and category captions from the constants before building the common
    ''' child-control list, so that list is built after InitializeComponent has created the designer
    ''' controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        createChildControlCommonList()
    End Sub

    ''' <summary>
    ''' Fills this control's sub-panels 1 to 5 from the data-coverage latitude/longitude section.
    ''' Distinct coordinate-system texts go into each panel's ucZahyokei combo, and distinct ucTitle
    ''' texts go into each panel's ucSansyokei combo.
    ''' </summary>
    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        ' Looks up the source section by its key in formPanels. Both collectors below read its
        ' five sub-panels, suffixed 1 to 5.
        Dim targetCommon As ucCommon = formPanels.Panels("データの整備範囲_整備範囲の緯度経度")
        Dim zahyokeiValue As IDictionary(Of String, String) = getZahyokeiValueList(targetCommon)
        Dim konkyoHOREIValue As IDictionary(Of String, String) = getKonkyoHoreiList(targetCommon)
        Dim controlPrefix As String = "Uc参照系情報_参照系情報_パネル"
        ' The counter picks the target panel by suffix, so the n-th distinct value goes to panel
        ' n. For example, the values A and B set panels 1 and 2 and leave panels 3 to 5 unchanged.
        Dim i As Integer = 0
        For Each idx As String In zahyokeiValue.Values
            i += 1
            CType(CType(Me.getChildControl(controlPrefix & i.ToString), ucPanelCommon).getChildControl("ucZahyokei"), ucComboBox).cmbCombo.Text = idx
            ' Stops after the fifth value, because only suffixes 1 to 5 are addressed. Any further
            ' distinct values are dropped.
            If i >= 5 Then
                Exit For
            End If
        Next

        ' Resets the counter so the second list also starts writing at panel 1.
        i = 0
        For Each idx As String In konkyoHOREIValue.Values
            i += 1
            CType(CType(Me.getChildControl(controlPrefix & i.ToString), ucPanelCommon).getChildControl("ucSansyokei"), ucComboBox).cmbCombo.Text = idx
            If i >= 5 Then
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' データの整備範囲の許容法令を取得する
    ''' </summary>
    ''' <param name="targetCommon">データの整備範囲を含むパネル</param>
    ''' <returns>データの整備範囲の許容法令のタプル</returns>
    Private Function getKonkyoHoreiList(ByRef targetcommon As ucCommon) As IDictionary(Of String, String)
        Dim targetYosyoName As String = "Ucデータの整備範囲_整備範囲の緯度経度_パネル"
        Dim myDictionary As IDictionary(Of String, String) = New Dictionary(Of String, String)
        ' Merges each sub-panel's set into one dictionary, skipping keys already present. A value
        ' found in several panels is therefore written only once.
        For panelIdx As Integer = 1 To 5
            Dim panelCommon = CType(targetcommon.getChildControl(targetYosyoName & panelIdx.ToString), ucPanelCommon)
            Dim panelKonkyoList As IDictionary(Of String, String) = getPanelKonkyoHoreiList(panelCommon)
            For Each tmpstr As String In panelKonkyoList.Keys
                If Not myDictionary.ContainsKey(tmpstr) Then
                    myDictionary.Add(tmpstr, tmpstr)
                End If
            Next
        Next
        Return myDictionary
    End Function
    ''' <summary>
    ''' データの座標系を取得する処理
    ''' </summary>
    ''' <param name="targetCommon">検索対象のucParentCommon</param>
    ''' <returns>座標系のタプル</returns>
    Private Function getZahyokeiValueList(ByRef targetCommon As ucCommon) As IDictionary(Of String, String)
        Dim targetYosyoName = "Ucデータの整備範囲_整備範囲の緯度経度_パネル"
        Dim myDictionary As IDictionary(Of String, String) = New Dictionary(Of String, String)
        ' Same merge as the method above, but over each sub-panel's coordinate-system combos.
        For panelIdx As Integer = 1 To 5
            Dim panelCommon = CType(targetCommon.getChildControl(targetYosyoName & panelIdx.ToString), ucPanelCommon)
            Dim panelZahyokei As IDictionary(Of String, String) = getPanelZahyokeiValueList(panelCommon)
            For Each tmpstr As String In panelZahyokei.Keys
                If Not myDictionary.ContainsKey(tmpstr) Then
                    myDictionary.Add(tmpstr, tmpstr)
                End If
            Next
        Next
        Return myDictionary
    End Function
    ''' <summary>
    ''' データの整備範囲の許容法令を取得する
    ''' </summary>
    ''' <param name="panelCommon">データの整備範囲</param>
    ''' <returns>データの整備範囲の許容法令のタプル</returns>
    Private Function getPanelKonkyoHoreiList(ByRef panelCommon As ucPanelCommon) As IDictionary(Of String, String)
        ' Reads the combos ucTitle1 to ucTitle3 of the given sub-panel.
        Dim controlPrefixConkyohorei = "ucTitle"
        Dim myDictionary As IDictionary(Of String, String) = New Dictionary(Of String, String)
        Dim tmp As String
        For sysSabunIdx As Integer = 1 To 3
            tmp = CType(panelCommon.getChildControl(controlPrefixConkyohorei & sysSabunIdx.ToString), ucComboBox).cmbCombo.Text
            ' Blank combos are skipped, so a panel with all three empty yields an empty
            ' dictionary. Key and value hold the same text, and the dictionary serves only as a
            ' de-duplicated set. For example, A, blank, A gives one entry, A.
            If tmp <> "" Then
                If Not myDictionary.ContainsKey(tmp) Then
                    myDictionary.Add(tmp, tmp)
                End If
            End If
        Next
        Return myDictionary
    End Function
    ''' <summary>
    ''' データの座標系を取得する
    ''' </summary>
    ''' <param name="panelCommon">データの整備範囲</param>
    ''' <returns>座標系のタプル</returns>
    Private Function getPanelZahyokeiValueList(ByRef panelCommon As ucPanelCommon) As IDictionary(Of String, String)
        ' Same scan as the method above, but over the combos UcZahyokei1 to UcZahyokei3.
        Dim controlPrefixZahyokei = "UcZahyokei"
        Dim myDictionary As IDictionary(Of String, String) = New Dictionary(Of String, String)
        Dim tmp As String
        For sysSabunIdx As Integer = 1 To 3
            tmp = CType(panelCommon.getChildControl(controlPrefixZahyokei & sysSabunIdx.ToString), ucComboBox).cmbCombo.Text
            If tmp <> "" Then
                If Not myDictionary.ContainsKey(tmp) Then
                    myDictionary.Add(tmp, tmp)
                End If
            End If
        Next
        Return myDictionary
    End Function
End Class
