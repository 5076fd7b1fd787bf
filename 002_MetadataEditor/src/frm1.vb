' Main editing window: it owns an XML document object, an undo/redo record and a set of input
' panels, and shows one panel at a time inside pnlPanel. Load builds the initializer and document
' first, then the record, the fixed top-level tree nodes and the panels, and finally hands the
' panels back to the document, so later handlers can assume all of these exist. In simple mode
' only the default panel is shown. Checking tsbMode builds the advanced panels once and reveals
' the tree and the navigation buttons, and from then on selecting a tree node swaps in the panel
' with the same key. Public handlers that take panel event arguments add or remove child nodes,
' change node images and show help text, while new, open, import and save resync the panels with
' the document and clear the undo history.
Imports System.ComponentModel

Public Class frm1
    ''' <summary>
    ''' XmlドキュメントへのXml情報を保存する
    ''' </summary>
    Private _xmlDoc As clsXmlDocment
    ''' <summary>
    ''' フォーム上のコントロールの値を保存する
    ''' </summary>
    Private _clsRecord As clsRecord
    ''' <summary>
    ''' フォームにコントロールを保存する
    ''' </summary>
    Public _panels As clsFormPanels
    ''' <summary>
    ''' ツリーノードを操作する前に選択されていたノードを保存
    ''' </summary>
    Private _selectNode As TreeNode
    ''' <summary>
    ''' 入力中のXmlを作成する前に入力補助のコントロールを作成するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _initializer As clsPanelsInitializer

    ''' <summary>
    ''' 各パネルの要求に応じてパネルを追加/追加削除するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub addingPanges(ByVal sender As Object, ByVal e As AddingPanelArgs)
        Try
            Dim orgNodes() As TreeNode = Nothing
            Dim Nodes() As TreeNode = Nothing

            ' Each entry carries its panel page, the key of the parent node and its own node key.
            ' The parent is searched across the whole tree, but the child only among the parent's
            ' direct children, so an existing node with the same key is removed before the
            ' optional re-add and at most one such node stays under that parent.
            For Each item As AddingPanel In e.AddingPanels.Values
                Dim targetCommon As ucCommon = Me._panels.Panels(item.page.myName)
                ' A page name with no panel ends the whole loop, so entries that follow it in the
                ' dictionary are not processed either.
                If targetCommon Is Nothing Then Exit For
                ' With True, Find searches every level of the tree, and only the first match is
                ' used as the parent.
                orgNodes = Me.tvNodes.Nodes.Find(item.parentPage, True)

                If IsNothing(orgNodes) = False Then
                    'すでにAddingPanelと同じノードの名前がある場合は削除する
                    Nodes = orgNodes(0).Nodes.Find(item.Name, False)
                    If IsNothing(Nodes) = False AndAlso Nodes.GetLength(0) <> 0 Then
                        Nodes(0).Remove()
                        ' A removed node leaves its panel disabled; only the add branch below
                        ' enables it again, so an entry with isAdding False ends with no node and
                        ' a disabled panel.
                        targetCommon.ControlEnabled = False
                    End If
                    If item.isAdding = True Then
                        'AddingPanelが子コントロールをもっていて、すべてエントリーされている場合
                        If targetCommon.isAllEntry = entryChildEventArgs.enmEntryChange.AllEntry Then
                            ' The image index follows the panel's entry state, the same mapping
                            ' SetTreeNodeImage uses: 2 when every entry is filled, 1 when a
                            ' required child is still empty, and 0 for any other state.
                            orgNodes(0).Nodes.Add(item.Name, item.page.titleValue, 2, 2)
                            'すべての必須項目が入力されていない場合
                        ElseIf targetCommon.isAllEntry = entryChildEventArgs.enmEntryChange.NotEntryChildExists Then
                            orgNodes(0).Nodes.Add(item.Name, item.page.titleValue, 1, 1)
                        Else
                            orgNodes(0).Nodes.Add(item.Name, item.page.titleValue, 0, 0)
                        End If
                        targetCommon.ControlEnabled = True
                    End If

                End If
            Next item

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' 子パネルにフォーカスが移るときに説明文メッセージをテキストボックスに表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub focusMessage(ByVal sender As Object, ByVal e As selectMessageEventArgs)
        ' Both boxes are overwritten on every focus change, so a panel with empty text clears what
        ' the previous panel showed.
        Me.txtDescription.Text = e.Description
        Me.txtTags.Text = e.Tags
    End Sub
    Public Sub EntryChangeMessage(ByVal sender As Object, ByVal e As entryChildEventArgs)
        Try
            Dim targetNode As TreeNodeCollection = tvNodes.Nodes
            ' The sender must be a ucCommon, and any other type throws here and is reported in the
            ' message box. The search starts at the root collection and works down.
            Dim targetCommon As ucCommon = CType(sender, ucCommon)
            SetTreeNodeImage(targetNode, targetCommon, e.isEntry)
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' 詳細モードの表示/非表示の変更
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ChangeMode(ByVal isKani As Boolean)
        Try
            If isKani = True Then
                ' The selection is remembered before switching to simple mode so that
                ' tsbTreeView_VisibleChanged can restore it when the tree is shown again.
                Me._selectNode = Me.tvNodes.SelectedNode
            End If

            ' These follow tsbMode.Checked at the time of the call, not isKani. When tsbTreeView's
            ' visibility actually changes, its VisibleChanged handler runs and either restores a
            ' selection or clears it and collapses the tree pane.
            Me.btnReturn.Visible = Me.tsbMode.Checked
            Me.btnNext.Visible = Me.tsbMode.Checked
            Me.btnOK.Visible = Me.tsbMode.Checked
            Me.btnCancel.Visible = Me.tsbMode.Checked
            Me.tsbTreeView.Visible = Me.tsbMode.Checked

            If isKani = True Then
                '子コントロールがあった場合に削除する
                If Me.pnlPanel.Controls.Count <> 0 Then
                    Me.pnlPanel.Controls.Clear()
                End If
                ' The panel width is the form width less the scrollbar, and also less the tree
                ' pane when the tree toggle is checked. For example, a form of 800 with a
                ' scrollbar of 17, a splitter distance of 200 and a splitter width of 4 gives 800
                ' - 17 - 204 = 579.
                Me._panels.DefaultPanel.Width = Me.Width - Me.VScrollBar1.Width
                If Me.tsbTreeView.Checked Then
                    Me._panels.DefaultPanel.Width -= Me.SplitContainer3.SplitterDistance + Me.SplitContainer3.SplitterWidth
                End If
                Me._panels.DefaultPanel.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
                Me.pnlPanel.Controls.Add(Me._panels.DefaultPanel)
                ' The default panel is filled from the document only after it is attached and made
                ' current.
                Me._panels.DefaultPanel.SetXmlNode(Me._xmlDoc)
                Me._panels.CurrentPanel = Me._panels.DefaultPanel
            End If
            ' The current panel has changed, so the scroll range is recomputed from its minimum
            ' height.
            Me.changeScrollBarVisible()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' 各メニュークリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tvNodes_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvNodes.AfterSelect
        Try
            '親以外では選択不可にして第一ページへ移動
            If e.Node.Parent Is Nothing AndAlso e.Node.Nodes.Count <> 0 Then
                Me.tvNodes.SelectedNode = e.Node.Nodes(0)
                Exit Sub
            End If
            ' In simple mode a selection changes nothing on screen.
            If Me.tsbMode.Checked = False Then
                Exit Sub
            End If
            '子コントロールがあった場合に削除する
            If Me.pnlPanel.Controls.Count <> 0 Then
                Me.pnlPanel.Controls.Clear()
            End If
            ' The node key doubles as the key into the panel map, so every selectable node needs a
            ' panel registered under the same name.
            Me._panels.Panels(e.Node.Name).Width = Me.Width - Me.VScrollBar1.Width
            If Me.tsbTreeView.Checked Then
                Me._panels.Panels(e.Node.Name).Width -= Me.SplitContainer3.SplitterDistance + Me.SplitContainer3.SplitterWidth
            End If
            Me._panels.Panels(e.Node.Name).Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
            Me.pnlPanel.Controls.Add(Me._panels.Panels(e.Node.Name))
            Me._panels.Panels(e.Node.Name).Focus()
            Me._panels.CurrentPanel = Me._panels.Panels(e.Node.Name)

            'Xmlに値をセットする
            Me._panels.Panels(e.Node.Name).SetXmlNode(Me._xmlDoc)
            If Me._panels.Panels(e.Node.Name) IsNot Nothing Then
                ' Return is disabled on the ucStart page. Next is disabled and OK enabled only on
                ' the ucEnd page, so saving through OK is possible only from the final page.
                If TypeOf Me._panels.Panels(e.Node.Name) Is ucStart Then
                    Me.btnReturn.Enabled = False
                Else
                    Me.btnReturn.Enabled = True
                End If
                If TypeOf Me._panels.Panels(e.Node.Name) Is ucEnd Then
                    Me.btnNext.Enabled = False
                    Me.btnOK.Enabled = True
                Else
                    Me.btnNext.Enabled = True
                    Me.btnOK.Enabled = False
                End If
            End If
            'スクロールバーのVlueを変更しスクロールバーの動きを無くす
            Me.changeScrollBarVisible()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Sub frm1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The splash is shown and refreshed so that it paints before the slow initialization
            ' below blocks the UI thread.
            Dim spalsh As New Splash()
            spalsh.Show()
            spalsh.Refresh()
            Me._initializer = New clsPanelsInitializer()
            Me._xmlDoc = New clsPanelsXmlDocment(Me._initializer)
            ' If either object reports failure, the form closes before the record and panels
            ' exist. FormClosing checks _clsRecord for Nothing, so closing still works in that
            ' state.
            If Me._xmlDoc.isInitialized = False Or Me._initializer.isInitialized = False Then
                spalsh.Close()
                MessageBox.Show("初期化に失敗しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
                Exit Sub
            End If

            Me._clsRecord = New clsRecord(Me)
            ' The record raises GetRecord when it captures a value, and the handler refreshes the
            ' undo and redo buttons.
            AddHandler Me._clsRecord.GetRecord, AddressOf GetRecordHandler

            '入力補助のコントロールの太枠とスクロールバーは使わない方針
            Me.pnlScrollBar.Width = 0
            Me.CreateTreeNodes()
            ' The panels are created after CreateTreeNodes and receive the form, document, record
            ' and initializer.
            Me._panels = New clsFormPanels(Me, Me._xmlDoc, Me._clsRecord, Me._initializer)
            Me.pnlPanel.Controls.Add(Me._panels.DefaultPanel)
            Me._panels.CurrentPanel = Me._panels.DefaultPanel

            Me.tvNodes.ExpandAll()
            ' The tree toggle starts hidden because the form opens in simple mode. If the item was
            ' visible before, its VisibleChanged handler clears the selection and collapses the
            ' tree pane.
            Me.tsbTreeView.Visible = False
            ' The document keeps a reference to the panels. NewFile sets this again for each new
            ' document it creates.
            CType(Me._xmlDoc, clsPanelsXmlDocment).formPanels = Me._panels
            Me._panels.CurrentPanel.Width = Me.Width - VScrollBar1.Width
            Me._panels.CurrentPanel.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
            Me.changeScrollBarVisible()
            spalsh.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' フォームクローズ前に保存しないと閉じるか
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frm1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The prompt appears only when the record holds edits, and answering No cancels the close.
        ' btnCancel and the close menu item both call Close, so they also go through this check.
        If Me._clsRecord IsNot Nothing AndAlso Me._clsRecord.hasRecord Then
            If MessageBox.Show("編集中の内容は保存されていません。終了してよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub frm1_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Try
            Dim grx As System.Drawing.Graphics = e.Graphics
            ' The gradient spans the client rectangle and fills the visible clip. The brush is
            ' disposed after each paint, and any drawing exception is swallowed.
            Dim br As Drawing2D.LinearGradientBrush = _
                New Drawing2D.LinearGradientBrush(DirectCast(sender, Form).ClientRectangle, _
                Color.FromArgb(255, 250, 250, 248), Color.FromArgb(255, 216, 228, 248), Drawing2D.LinearGradientMode.ForwardDiagonal)
            grx.FillRectangle(br, grx.VisibleClipBounds)
            br.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' 前へボタン押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Try
            ' PrevNode is the previous sibling. Selecting a top-level sibling that has children is
            ' redirected by AfterSelect to its first child, and the code below then moves to its
            ' last child instead.
            Dim node As TreeNode = Me.tvNodes.SelectedNode.PrevNode
            If node IsNot Nothing Then
                Me.tvNodes.SelectedNode = node
            End If

            '次のノードが子を持ってなかったら、Nothing
            Dim n As Integer
            ' On a top-level node with no previous sibling, such as スタート, nothing changes.
            If node Is Nothing And Me.tvNodes.SelectedNode.Parent Is Nothing Then
                Exit Sub
            ElseIf node Is Nothing And Me.tvNodes.SelectedNode.Parent IsNot Nothing Then
                ' On the first child of a section, the move goes to the previous section. For
                ' example, from the first child of データの整備範囲 it goes to the last child of データの概要,
                ' while a previous section without children, such as スタート, is selected directly.
                Dim p As TreeNode = Me.tvNodes.SelectedNode.Parent.PrevNode
                If p Is Nothing Then
                    Exit Sub
                ElseIf p.Nodes.Count <> 0 Then
                    n = p.Nodes.Count
                    Me.tvNodes.SelectedNode = p.Nodes.Item(n - 1)
                    Exit Sub
                Else
                    Me.tvNodes.SelectedNode = p
                End If
            Else
                If node.Nodes.Count <> 0 Then
                    n = node.Nodes.Count
                    Me.tvNodes.SelectedNode = node.Nodes.Item(n - 1)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' 次へボタン押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Try
            ' Assigning Nothing gives Color.Empty, so the node leaving the selection is drawn with
            ' the default background.
            Me.tvNodes.SelectedNode.BackColor = Nothing
            Dim node As TreeNode = Me.tvNodes.SelectedNode.NextNode
            If node IsNot Nothing Then
                Me.tvNodes.SelectedNode = node
            End If

            '次のノードが子を持ってなかったら、Nothing
            Dim n As Integer
            If node Is Nothing And Me.tvNodes.SelectedNode.Parent Is Nothing Then
                Exit Sub
            ElseIf node Is Nothing And Me.tvNodes.SelectedNode.Parent IsNot Nothing Then
                ' On the last child of a section, the move goes to the first child of the next
                ' section, or to that section itself when it has no children, such as 完了.
                Dim p As TreeNode = Me.tvNodes.SelectedNode.Parent.NextNode
                If p Is Nothing Then
                    Exit Sub
                ElseIf p.Nodes.Count <> 0 Then
                    Me.tvNodes.SelectedNode = p.Nodes.Item(0)
                    Exit Sub
                Else
                    Me.tvNodes.SelectedNode = p
                End If
            Else
                If node.Nodes.Count <> 0 Then
                    Me.tvNodes.SelectedNode = node.Nodes.Item(0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' The panel validator runs first, and any text it reports is shown and stops the save.
            ' The XML validator runs only after that, and the save skips validation because both
            ' checks have just come back empty.
            Dim pv As New clsPanelsValidater()
            pv.xmlDoc = Me._xmlDoc
            pv.formPanels = Me._panels
            pv.Validate()
            If pv.ResultString <> "" Then
                FrmValidateResult.ShowModal(Me, pv.ResultString, pv.isDefault, ValidateBaseButtons.OKOnly)
                Exit Sub
            End If
            Dim ev As New clsXMLValidater()
            ev.xmlDoc = Me._xmlDoc
            ev.Validate()
            If ev.ResultString <> "" Then
                FrmValidateResult.ShowModal(Me, ev.ResultString, ev.isDefault, ValidateBaseButtons.OKOnly)
            Else
                If CType(Me._xmlDoc, clsPanelsXmlDocment).SaveXmlWithDialogWithoutValidation(Me) = True Then
                    ' After a successful save the undo history is cleared and the undo and redo
                    ' buttons are refreshed.
                    Me._clsRecord.clear()
                    Me.setRecordbuttonsEnabeld()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub tsbMode_Click(sender As Object, e As EventArgs) Handles tsbMode.Click
        ' Advanced panels are built only on the first switch. pnlPanel is hidden while they are
        ' created and a splash is shown meanwhile.
        If Me._panels.isAdvancedInitialized = False Then
            Dim spalsh As New Splash2()
            spalsh.Show(Me)
            spalsh.Refresh()
            Me.pnlPanel.Visible = False
            Me._panels.InitializeAdvanced(Me._xmlDoc, Me._clsRecord)
            Me.tvNodes.ExpandAll()
            Me._panels.CheckChildControlEnabeld()
            Me.pnlPanel.Visible = True
            spalsh.Dispose()
        End If
        ' ChangeMode receives the negation of tsbMode.Checked as its simple-mode flag.
        Me.ChangeMode(Not Me.tsbMode.Checked)
    End Sub

    Private Sub tsbTreeView_Click(sender As Object, e As EventArgs) Handles tsbTreeView.Click
        Try
            ' The minimum size is set to 0 before the pane's collapsed state is flipped, so each
            ' click toggles the tree pane.
            Me.SplitContainer3.Panel1MinSize = 0
            Me.SplitContainer3.Panel1Collapsed = Not Me.SplitContainer3.Panel1Collapsed
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbTreeView_VisibleChanged(sender As Object, e As EventArgs) Handles tsbTreeView.VisibleChanged
        Try
            ' Showing the tree restores the node saved by ChangeMode, or selects the first root
            ' node if none was saved, and then pushes the document into the panels. Hiding it
            ' clears the selection, collapses the pane and unchecks the toggle.
            If Me.tsbTreeView.Visible = True AndAlso Me._selectNode IsNot Nothing Then
                Me.tvNodes.SelectedNode = Me._selectNode
                'Xmlに値をセットする
                Me._panels.setXmlDoc(Me._xmlDoc)
            ElseIf Me.tsbTreeView.Visible = True Then
                Me.tvNodes.SelectedNode = Me.tvNodes.Nodes(0)
                'Xmlに値をセットする
                Me._panels.setXmlDoc(Me._xmlDoc)
            Else
                Me.tvNodes.SelectedNode = Nothing
                Me.SplitContainer3.Panel1Collapsed = True
                If Me.tsbTreeView.Checked Then
                    Me.tsbTreeView.Checked = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbNew_Click(sender As Object, e As EventArgs) Handles tsbNew.Click
        Try
            Me.NewFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbOpen_Click(sender As Object, e As EventArgs) Handles tsbOpen.Click
        Try
            Me.OpenFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        Try
            If CType(Me._xmlDoc, clsPanelsXmlDocment).SaveOrOverwriteWithDialogWithValidation(Me) = True Then
                Me._clsRecord.clear()
                Me.setRecordbuttonsEnabeld()
                Me.pnlPanel.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbUndo_Click(sender As Object, e As EventArgs) Handles tsbUndo.Click, 元に戻すToolStripMenuItem1.Click
        Try
            ' When a start value is pending, its end value is first taken from the control it
            ' holds, and only then is undo applied.
            If IsNothing(Me._clsRecord.startValue) = False Then
                Me._clsRecord.setEndValue(Me._clsRecord.startValue.currentUcControl)
            End If
            Me._clsRecord.undo()
            Me.setRecordbuttonsEnabeld()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbRedo_Click(sender As Object, e As EventArgs) Handles tsbRedo.Click, やり直すToolStripMenuItem1.Click
        Try
            Me._clsRecord.redo()
            Me.setRecordbuttonsEnabeld()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub checkMetaData(ByVal sender As Object, ByVal e As EventArgs) Handles tsbCheck.Click, メタデータチェックToolStripMenuItem.Click
        Try
            ' The result is shown with an OK button only, and the record's SaveValue runs whatever
            ' the validation reported.
            CType(Me._xmlDoc, clsPanelsXmlDocment).ValidateAndShowResult(Me, ValidateBaseButtons.OKOnly)
            Me._clsRecord.SaveValue()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 開くToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 開くToolStripMenuItem1.Click
        Try
            Me.OpenFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 新規ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新規ToolStripMenuItem.Click
        Try
            Me.NewFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 名前を付けて保存ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 名前を付けて保存ToolStripMenuItem1.Click
        Try
            If CType(Me._xmlDoc, clsPanelsXmlDocment).SaveAnyWithDialogWithValidation(Me) = True Then
                Me._clsRecord.clear()
                Me.setRecordbuttonsEnabeld()
                Me.pnlPanel.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 閉じるToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles 閉じるToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub 印刷ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 印刷ToolStripMenuItem.Click
        Try
            frmPrint.ShowPrintPage(Me, Me._xmlDoc)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 上書き保存ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 上書き保存ToolStripMenuItem1.Click
        Try
            If CType(Me._xmlDoc, clsPanelsXmlDocment).SaveOrOverwriteWithDialogWithValidation(Me) = True Then
                Me._clsRecord.clear()
                Me.setRecordbuttonsEnabeld()
                Me.pnlPanel.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 測量管理ファイルのインポートToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 測量管理ファイルのインポートToolStripMenuItem.Click
        Dim OFD As New OpenFileDialog()
        OFD.Filter = "測量情報管理ファイル(*.xml)|*.xml"
        If OFD.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A successful import follows the same resync as OpenFile: panels reloaded, input
            ' state and control enabling refreshed, and the history cleared. On failure nothing
            ' changes.
            If Me._xmlDoc.loadSurveyXML(OFD.FileName) Then
                Me._panels.setXmlDoc(Me._xmlDoc)
                Me._panels.refreshInputState()
                Me._panels.CheckChildControlEnabeld()
                Me._clsRecord.clear()
                Me.setRecordbuttonsEnabeld()
            End If
        End If
    End Sub

    ''' <summary>
    ''' While the thumb is dragged, the panel is moved only on multiples of 10 to limit redraws.
    ''' Other scroll types always move it. The panel's y equals minus the new scroll value.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles VScrollBar1.Scroll
        If e.Type <> ScrollEventType.ThumbTrack Then
            ' Any scroll type other than ThumbTrack moves the panel on every value.
            Me._panels.CurrentPanel.Location = New Point(0, 0 - e.NewValue)
        Else
            If e.NewValue Mod 10 = 0 Then
                Me._panels.CurrentPanel.Location = New Point(0, 0 - e.NewValue)
            End If
        End If
    End Sub

    Private Sub frm1_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin
        ' Layout is suspended while the user drags the border and resumed at the end, and the
        ' scrollbar is then recomputed once for the final size.
        Me.SuspendLayout()
    End Sub

    Private Sub frm1_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.ResumeLayout()
        Me.changeScrollBarVisible()
    End Sub
    ''' <summary>
    ''' スクロールバーの状態を見て表示を変更する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub changeScrollBarVisible()
        ' The overflow height sets the changes, and Maximum is the overflow plus LargeChange - 1,
        ' so the largest value shows the bottom. For example, MinimumSize.Height 900 and pnlPanel
        ' 495 give LargeChange 81, SmallChange 40 and Maximum 485. Equal heights still show the
        ' bar with Maximum 0 and both changes set to 1. Each call resets the value and the panel
        ' position to the top.
        If Me._panels IsNot Nothing AndAlso Me._panels.CurrentPanel IsNot Nothing Then
            'フォルダの高さがスクロールバーがあった場合のパネルの高さより大きい場合、スクロールバーを表示
            If Me._panels.CurrentPanel.MinimumSize.Height >= Me.pnlPanel.Height Then
                Me.VScrollBar1.Maximum = Me._panels.CurrentPanel.MinimumSize.Height - Me.pnlPanel.Height
                Me.VScrollBar1.Value = 0
                If Me.VScrollBar1.Maximum >= 5 Then
                    Me.VScrollBar1.LargeChange = Me.VScrollBar1.Maximum \ 5
                Else
                    Me.VScrollBar1.LargeChange = 1
                End If
                If Me.VScrollBar1.Maximum >= 10 Then
                    Me.VScrollBar1.SmallChange = Me.VScrollBar1.Maximum \ 10
                Else
                    Me.VScrollBar1.SmallChange = 1
                End If
                Me.VScrollBar1.Maximum += Me.VScrollBar1.LargeChange - 1
                ' A width of 18 reveals the scrollbar column, and 0 hides it.
                Me.pnlScrollBar.Width = 18
                Me._panels.CurrentPanel.Location = New Point(0, 0)
            Else
                Me._panels.CurrentPanel.Location = New Point(0, 0)
                Me.pnlScrollBar.Width = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' 子パネルの入力状態に応じてノードの画像を変更する
    ''' </summary>
    ''' <param name="targetNodes"></param>
    ''' <param name="targetCommon"></param>
    ''' <remarks></remarks>
    Private Sub SetTreeNodeImage(ByVal targetNodes As TreeNodeCollection, ByRef targetCommon As ucCommon, ByVal isEntry As entryChildEventArgs.enmEntryChange)
        ' The search is depth-first. At the first level whose collection contains the panel's key,
        ' the image is set and the search stops; otherwise each child's collection is searched.
        ' Enum values not listed leave the image unchanged.
        If targetNodes.ContainsKey(targetCommon.myName) Then
            Select Case isEntry
                Case entryChildEventArgs.enmEntryChange.AllEntry
                    targetNodes(targetCommon.myName).ImageIndex = 2
                    targetNodes(targetCommon.myName).SelectedImageIndex = 2
                Case entryChildEventArgs.enmEntryChange.NotEntryChildExists
                    targetNodes(targetCommon.myName).ImageIndex = 1
                    targetNodes(targetCommon.myName).SelectedImageIndex = 1
                Case entryChildEventArgs.enmEntryChange.AllChildNotMustInput
                    targetNodes(targetCommon.myName).ImageIndex = 0
                    targetNodes(targetCommon.myName).SelectedImageIndex = 0
            End Select
        Else
            Dim child As TreeNode
            For Each child In targetNodes
                SetTreeNodeImage(child.Nodes, targetCommon, isEntry)
            Next
        End If
    End Sub

    ''' <summary>
    ''' 値が取得された場合に呼ばれる(ツールバー等の表示変更）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetRecordHandler()
        Me.setRecordbuttonsEnabeld()
    End Sub

    ''' <summary>
    ''' ツリーノードを作る
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateTreeNodes()
        ' Each node's key equals its text, and addingPanges finds the parent nodes by these keys.
        ' The sections use image 3, while スタート and 完了 keep the default image.
        Me.tvNodes.Nodes.Clear()

        Me.tvNodes.Nodes.Add("スタート", "スタート")
        Me.tvNodes.Nodes.Add("データの概要", "データの概要", 3, 3)
        Me.tvNodes.Nodes.Add("データの整備範囲", "データの整備範囲", 3, 3)
        Me.tvNodes.Nodes.Add("お問合せ先", "お問合せ先", 3, 3)
        Me.tvNodes.Nodes.Add("データの座標参照系", "データの座標参照系", 3, 3)
        Me.tvNodes.Nodes.Add("データの配布情報", "データの配布情報", 3, 3)
        Me.tvNodes.Nodes.Add("データの品質情報", "データの品質情報", 3, 3)
        Me.tvNodes.Nodes.Add("メタデータの情報", "メタデータの情報", 3, 3)
        Me.tvNodes.Nodes.Add("完了", "完了")
    End Sub

    Private Sub NewFile()
        ' A fresh document replaces the current one. The panels are rebound to it and given the
        ' back reference, the history is cleared, and child control enabling and initial values
        ' are reapplied.
        Me._xmlDoc = New clsPanelsXmlDocment(Me._initializer)
        Me._panels.setXmlDoc(Me._xmlDoc)
        Me._panels.refreshInputState()
        CType(Me._xmlDoc, clsPanelsXmlDocment).formPanels = Me._panels
        Me._clsRecord.clear()
        Me.setRecordbuttonsEnabeld()
        Me._panels.CheckChildControlEnabeld()
        Me._panels.InitializeChildControlValue()
        Me.pnlPanel.Focus()
    End Sub


    Private Sub OpenFile()
        Dim OFD As New OpenFileDialog()
        OFD.Filter = "JMP2.0ファイル(*.xml)|*.xml|CSVファイル(*.csv)|*.csv"
        If OFD.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim result As Boolean
            ' FilterIndex 1 loads XML and 2 loads CSV, both into the existing document object.
            ' When the load returns False, the panels and history are left as they were.
            Select Case OFD.FilterIndex
                Case 1
                    result = Me._xmlDoc.loadXml(OFD.FileName)
                Case 2
                    result = Me._xmlDoc.loadCSV(OFD.FileName)
            End Select
            If result Then
                Me._panels.setXmlDoc(Me._xmlDoc)
                Me._panels.refreshInputState()
                Me._panels.CheckChildControlEnabeld()
                Me._clsRecord.clear()
                Me.setRecordbuttonsEnabeld()
            End If
        End If
    End Sub
    Private Sub setRecordbuttonsEnabeld()
        ' Undo is enabled unless the record is at its first entry, and redo unless it is at its
        ' last. The toolbar buttons and the menu items are kept in step.
        Me.tsbUndo.Enabled = Not Me._clsRecord.isFirst()
        Me.tsbRedo.Enabled = Not Me._clsRecord.isLast()
        Me.元に戻すToolStripMenuItem1.Enabled = Not Me._clsRecord.isFirst
        Me.やり直すToolStripMenuItem1.Enabled = Not Me._clsRecord.isLast
    End Sub
End Class
