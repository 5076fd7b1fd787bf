''' <summary>
''' Switches among four stacked panels with a toolstrip. Checking one button unchecks the others and
''' makes only its own panel visible. Load docks every panel to fill the control and checks tsb緯度経度,
''' so that panel shows first. A dialog button writes values from frmDoFunByoInput into ucEast,
''' ucWest, ucNorth and ucSouth, wrapping each change in recordClass start and end calls.
''' setValidateGroup builds one validate group from each panel's controls, wires its EntryChange to
''' OnEntryChange and adds it to validateGroupList.
''' </summary>
Public Class ucデータの整備範囲_整備範囲の緯度経度_パネル

    ''' <summary>
    ''' Holds the sender while ToolStripButton_CheckedChanged is changing check states, and is
    ''' Nothing at all other times.
    ''' </summary>
    Dim _clickedButton As ToolStripButton

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub ToolStripButton_CheckedChanged(sender As Object, e As EventArgs) Handles tsb境界ポリゴン.CheckedChanged, tsb市町村.CheckedChanged, tsb平面直角.CheckedChanged, tsb緯度経度.CheckedChanged
        ' The CheckState changes below raise CheckedChanged again for each button whose state
        ' changes. Those nested calls see _clickedButton set and do nothing, so the handler does
        ' its work only once per user change.
        If _clickedButton Is Nothing Then
            _clickedButton = CType(sender, ToolStripButton)
            ' Every button is unchecked first, including the sender. If the event came from the
            ' sender being unchecked, it is still checked again below, so the sender ends checked
            ' in either case.
            For Each btn As ToolStripItem In ToolStrip1.Items
                If TypeOf btn Is ToolStripButton Then
                    CType(btn, ToolStripButton).CheckState = CheckState.Unchecked
                End If
            Next
            _clickedButton.CheckState = CheckState.Checked
            If _clickedButton Is tsb緯度経度 Then
                pnl緯度経度.Visible = True
                pnl平面直角.Visible = False
                pnl市町村.Visible = False
                pnl境界ポリゴン.Visible = False
            ElseIf _clickedButton Is tsb平面直角 Then
                pnl緯度経度.Visible = False
                pnl平面直角.Visible = True
                pnl市町村.Visible = False
                pnl境界ポリゴン.Visible = False
            ElseIf _clickedButton Is tsb市町村 Then
                pnl緯度経度.Visible = False
                pnl平面直角.Visible = False
                pnl市町村.Visible = True
                pnl境界ポリゴン.Visible = False
            ElseIf _clickedButton Is tsb境界ポリゴン Then
                pnl緯度経度.Visible = False
                pnl平面直角.Visible = False
                pnl市町村.Visible = False
                pnl境界ポリゴン.Visible = True
            End If
            _clickedButton = Nothing
        End If
    End Sub

    Private Sub ucデータの整備範囲_整備範囲の緯度経度_パネル_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Docking all four panels to Fill stacks them over the same area, so the Visible flags
        ' alone decide which one shows.
        pnl緯度経度.Dock = DockStyle.Fill
        pnl平面直角.Dock = DockStyle.Fill
        pnl市町村.Dock = DockStyle.Fill
        pnl境界ポリゴン.Dock = DockStyle.Fill
        ' If this changes the button's state, it raises CheckedChanged, and the handler shows
        ' pnl緯度経度 and hides the other three.
        tsb緯度経度.CheckState = CheckState.Checked
    End Sub

    Private Sub btnLink_Click(sender As Object, e As EventArgs) Handles btnLink.Click
        ' Both link buttons open the same page through the shell's default handler for the
        ' address.
        System.Diagnostics.Process.Start("http://psgsv2.gsi.go.jp/koukyou/rect/index.html")
    End Sub

    Private Sub btnLink2_Click(sender As Object, e As EventArgs) Handles btnLink2.Click
        System.Diagnostics.Process.Start("http://psgsv2.gsi.go.jp/koukyou/rect/index.html")
    End Sub


    Private Sub btnDoFunByo_Click(sender As Object, e As EventArgs) Handles btnDoFunByo.Click
        Dim tFrm As New frmDoFunByoInput
        ' The dialog is seeded with the current text of the four boxes, passed in east, west,
        ' north, south order.
        tFrm.Initialize(Me.ucEast.txtText.Text, ucWest.txtText.Text, ucNorth.txtText.Text, ucSouth.txtText.Text)
        If tFrm.ShowDialog = DialogResult.OK Then
            ' A value of CNST_NG_VALUE is skipped, so that box keeps its current text.
            If tFrm.Do_E <> ucDoFunByo.CNST_NG_VALUE Then
                ' setStartValue before and setEndValue after bracket the text change, so
                ' recordClass sees the control both before and after it. When recordClass is
                ' Nothing both calls are skipped and the text is still set.
                If ucEast.recordClass IsNot Nothing Then ucEast.recordClass.setStartValue(CType(ucEast, Control))
                ucEast.txtText.Text = tFrm.Do_E.ToString
                If ucEast.recordClass IsNot Nothing Then ucEast.recordClass.setEndValue(CType(ucEast, Control))
            End If
            If tFrm.Do_W <> ucDoFunByo.CNST_NG_VALUE Then
                If ucWest.recordClass IsNot Nothing Then ucWest.recordClass.setStartValue(CType(ucWest, Control))
                ucWest.txtText.Text = tFrm.Do_W.ToString
                If ucWest.recordClass IsNot Nothing Then ucWest.recordClass.setEndValue(CType(ucWest, Control))
            End If
            If tFrm.Do_N <> ucDoFunByo.CNST_NG_VALUE Then
                If ucNorth.recordClass IsNot Nothing Then ucNorth.recordClass.setStartValue(CType(ucNorth, Control))
                ucNorth.txtText.Text = tFrm.Do_N.ToString
                If ucNorth.recordClass IsNot Nothing Then ucNorth.recordClass.setEndValue(CType(ucNorth, Control))
            End If
            If tFrm.Do_S <> ucDoFunByo.CNST_NG_VALUE Then
                If ucSouth.recordClass IsNot Nothing Then ucSouth.recordClass.setStartValue(CType(ucSouth, Control))
                ucSouth.txtText.Text = tFrm.Do_S.ToString
                If ucSouth.recordClass IsNot Nothing Then ucSouth.recordClass.setEndValue(CType(ucSouth, Control))
            End If
        End If
    End Sub

    ''' <summary>ラジオボタングループを作る</summary>
    ''' <remarks>各パネルの中にあるラジオボタン群をグルーピングした
    ''' Designer上ではグルーピングできないので，コードでグルーピングする
    ''' Panelコントロールではグルーピングできないので，各パネルに含まれる
    ''' ラジオボタン類全てを特別にグルーピングする必要がある
    ''' </remarks>
    Public Overrides Sub setValidateGroup()
        ' Adds one group per panel to validateGroupList, from pnl緯度経度 first to pnl境界ポリゴン last.
        setPanelValidateGroup(pnl緯度経度)
        setPanelValidateGroup(pnl平面直角)
        setPanelValidateGroup(pnl市町村)
        setPanelValidateGroup(pnl境界ポリゴン)
    End Sub

    Private Sub setPanelValidateGroup(ByRef targetPanel As Panel)
        ' The group is built from the panel's Controls collection. Its EntryChange is routed to
        ' OnEntryChange, and isForceValidate is turned off for it.
        Dim tValidateGroup As validateGroup = getValidateGroup(targetPanel.Controls)
        tValidateGroup.isForceValidate = False
        If tValidateGroup IsNot Nothing Then AddHandler tValidateGroup.EntryChange, AddressOf OnEntryChange
        validateGroupList.Add(tValidateGroup)
    End Sub

End Class
