''' <summary>
''' Drives the detailed mode of MainWindow. Tests enter the mode, walk the page tree with Next and
''' Return, and add or remove pages with selection checkboxes. They fill every field and check where
''' each value lands in the document, including fields fed by dialogs and pickers, and they cover
''' undo and redo. Fill, EditGrid and EnterDetailedMode are shared with the other test classes. They
''' enter values through the controls, as a user would, so the controls' own events update the
''' document.
''' </summary>
Public Class DetailedModeTests
    ''' <summary>Enters a value into a field as a user would, by its kind.</summary>
    Public Shared Sub Fill(ByVal field As ucControlCommon, ByVal text As String)
        ' Each field kind gets a value it accepts. Number, phone, city, date and checked-list
        ' fields ignore the text argument and get a fixed sample. Only plain text, a combo box
        ' with at most one item and grids carry the caller's text.
        If TypeOf field Is ucText Then
            CType(field, ucText).txtText.Text = text
        ElseIf TypeOf field Is ucNumberText Then
            CType(field, ucNumberText).txtText.Text = "35.5"
        ElseIf TypeOf field Is ucTel Then
            CType(field, ucTel).txtText.Text = "029-864-1111"
        ElseIf TypeOf field Is ucCity Then
            CType(field, ucCity).txtText.Text = "茨城県つくば市"
        ElseIf TypeOf field Is ucComboBox Then
            Dim combo = CType(field, ucComboBox).cmbCombo
            ' When there is more than one item, the second item is selected. With zero or one
            ' item, the text is typed instead.
            If combo.Items.Count > 1 Then combo.SelectedIndex = 1 Else combo.Text = text
        ElseIf TypeOf field Is ucDate Then
            Dim dateField = CType(field, ucDate)
            dateField.txtYear.Text = "2020" : dateField.txtMonth.Text = "4" : dateField.txtDay.Text = "1"
        ElseIf TypeOf field Is ucCheckedListBox Then
            ' Item index 2 must exist, so this list needs at least three items.
            CType(field, ucCheckedListBox).clbList.SetItemChecked(2, True)
        ElseIf TypeOf field Is ucMultiText Then
            ' Column 0 is left alone and column 1 gets text & "a" and text & "b", one per row. A
            ' keyword grid filled with "鍵" therefore holds 鍵a and 鍵b.
            EditGrid(CType(field, ucMultiText).DataGridView1, {{"", text & "a"}, {"", text & "b"}}, 1)
        ElseIf TypeOf field Is ucPolygon Then
            ' Three longitude/latitude pairs are entered from column 0 on.
            EditGrid(CType(field, ucPolygon).DataGridView1, {{"139", "35"}, {"140", "35"}, {"140", "36"}}, 0)
        End If
    End Sub

    ''' <summary>Types the cells of a grid from firstColumn on, one row of values a row.</summary>
    Public Shared Sub EditGrid(ByVal grid As DataGridView, ByVal values As String(,), ByVal firstColumn As Integer)
        For row = 0 To values.GetUpperBound(0)
            ' A row is added only when the grid has too few; rows that already exist are
            ' overwritten.
            If grid.Rows.Count <= row Then grid.Rows.Add()
            For column = firstColumn To values.GetUpperBound(1)
                ' Each cell goes through CurrentCell, BeginEdit, the editing control and EndEdit,
                ' so the grid runs the same edit sequence as typing does.
                grid.CurrentCell = grid.Rows(row).Cells(column)
                grid.BeginEdit(True)
                grid.EditingControl.Text = values(row, column)
                grid.EndEdit()
            Next
        Next
    End Sub

    Public Shared Sub EnterDetailedMode(ByVal window As MainWindow)
        window.Form.tsbMode.PerformClick()
        ' DoEvents handles the messages the mode switch queued before the test goes on.
        Application.DoEvents()
    End Sub

    Private Shared Function Node(ByVal window As MainWindow, ByVal name As String) As TreeNode
        ' Searches every level of the tree by node Name. It returns Nothing when a page has no
        ' node, which tests use to check that a page was removed.
        Return window.Form.tvNodes.Nodes.Find(name, True).FirstOrDefault()
    End Function

    <Fact>
    Public Sub DetailedModeBuildsThePagesAndWalksTheTree()
        Using window As New MainWindow
            Dim frm = window.Form
            EnterDetailedMode(window)
            Assert.True(window.Panels.isAdvancedInitialized)
            ' Detailed mode builds 35 pages, and the top-level nodes come in this order.
            Assert.Equal(35, window.Panels.Panels.Count)
            Assert.Equal({"スタート", "データの概要", "データの整備範囲", "お問合せ先", "データの座標参照系", "データの配布情報", "データの品質情報", "メタデータの情報", "完了"},
                         frm.tvNodes.Nodes.Cast(Of TreeNode).Select(Function(x) x.Name).ToArray())
            Assert.Equal("スタート", frm.tvNodes.SelectedNode.Name)
            Assert.False(frm.btnReturn.Enabled)

            ' Expected walk order: a top-level node without children stands for itself, and a node
            ' with children is replaced by those children. For example, スタート stays as it is, while
            ' データの概要 gives its child pages.
            Dim expected = frm.tvNodes.Nodes.Cast(Of TreeNode).SelectMany(Function(x) If(x.Nodes.Count = 0, {x}, x.Nodes.Cast(Of TreeNode))).Select(Function(x) x.Name).ToList()
            Dim visited As New List(Of String) From {frm.tvNodes.SelectedNode.Name}
            ' The limit of 40 ends the loop if Next never becomes disabled.
            While frm.btnNext.Enabled AndAlso visited.Count < 40
                frm.btnNext.PerformClick()
                visited.Add(frm.tvNodes.SelectedNode.Name)
                ' On every step, the page of the selected node must be the control shown in
                ' pnlPanel.
                Assert.Same(window.Panels.Panels(frm.tvNodes.SelectedNode.Name), frm.pnlPanel.Controls(0))
            End While
            Assert.Equal(expected, visited)
            Assert.True(frm.btnOK.Enabled)

            ' Return goes back one page at a time, in the same order that Next followed.
            frm.btnReturn.PerformClick()
            Assert.Equal(expected(expected.Count - 2), frm.tvNodes.SelectedNode.Name)
            frm.btnReturn.PerformClick()
            Assert.Equal(expected(expected.Count - 3), frm.tvNodes.SelectedNode.Name)

            Dim collapsed = frm.SplitContainer3.Panel1Collapsed
            ' Each click of the tree button flips Panel1Collapsed, so two clicks restore it.
            frm.tsbTreeView.PerformClick()
            Assert.NotEqual(collapsed, frm.SplitContainer3.Panel1Collapsed)
            frm.tsbTreeView.PerformClick()
            Assert.Equal(collapsed, frm.SplitContainer3.Panel1Collapsed)

            ' A second mode click returns to the simple panel and hides Next.
            frm.tsbMode.PerformClick()
            Assert.Same(window.Panels.DefaultPanel, window.Panels.CurrentPanel)
            Assert.Same(window.Panels.DefaultPanel, frm.pnlPanel.Controls(0))
            Assert.False(frm.btnNext.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SelectPagesAddTheirPagesAndTreeIconsFollowEntry()
        Using window As New MainWindow
            EnterDetailedMode(window)
            Dim others = CType(window.Panels.Panels("データの概要_その他の項目の選択"), uc概要_その他)
            ' The purpose page has no tree node until its checkbox is ticked.
            Assert.Null(Node(window, "データの概要_目的と状態"))
            others.chkMokuteki.Checked = True
            ' Ticking the box adds the node under its section and enables the page's controls.
            ' Unticking removes the node and disables the controls again.
            Assert.Equal("データの概要", Node(window, "データの概要_目的と状態").Parent.Name)
            Assert.True(window.Panels.Panels("データの概要_目的と状態").ControlEnabled)
            others.chkMokuteki.Checked = False
            Assert.Null(Node(window, "データの概要_目的と状態"))
            Assert.False(window.Panels.Panels("データの概要_目的と状態").ControlEnabled)

            Dim basic = CType(window.Panels.Panels("データの概要_概要"), uc概要_基本情報)
            Fill(basic.UcYoyaku, "要約")
            Fill(basic.ucTitle, "題名")
            ' The node's icon follows what has been entered. It is index 1 with summary and title,
            ' 2 once the date is added, and 1 again after the title is cleared.
            Assert.Equal(1, Node(window, "データの概要_概要").ImageIndex)
            Fill(basic.UcDateOnly1, "")
            Assert.Equal(2, Node(window, "データの概要_概要").ImageIndex)
            basic.ucTitle.txtText.Text = ""
            Assert.Equal(1, Node(window, "データの概要_概要").ImageIndex)
        End Using
    End Sub

    <Fact>
    Public Sub EveryPageWritesItsFieldsIntoTheSavedDocument()
        Using window As New MainWindow
            EnterDetailedMode(window)
            ' Every checkbox and every rbYes button is set on every page first, so optional pages
            ' and groups join the tree before any field is filled.
            For Each page In window.Panels.Panels.Values
                For Each box In DialogDriver.AllControls(page).OfType(Of CheckBox)()
                    box.Checked = True
                Next
                For Each yes In DialogDriver.AllControls(page).OfType(Of RadioButton)().Where(Function(x) x.Name = "rbYes")
                    yes.Checked = True
                Next
            Next
            Dim fields As New List(Of ucControlCommon)
            ' The simple panel is skipped. Every other page must have a tree node, and selecting
            ' that node shows the page before its fields are filled.
            For Each page In window.Panels.Panels.Values.Where(Function(x) x IsNot window.Panels.DefaultPanel)
                Dim pageNode = Node(window, page.myName)
                Assert.True(pageNode IsNot Nothing, page.myName)
                window.Form.tvNodes.SelectedNode = pageNode
                ' Selection fields and fields with no control number are left out. For text
                ' fields, the value carries the control and group numbers.
                For Each field In page.GetAllUcControlSequence().Where(Function(x) Not TypeOf x Is ucSelect AndAlso x.AddPropControlNo <> "")
                    Fill(field, "v" & field.AddPropControlNo & "-" & field.AddPropXMLGroupNo)
                    fields.Add(field)
                Next
            Next

            Dim doc = window.Document
            ' getCleanXmlDoc gives the document in the form it is saved. Each field's value must
            ' appear among the saved nodes at the field's path.
            Dim saved = doc.getCleanXmlDoc()
            For Each field In fields
                Assert.True(field.currentNode IsNot Nothing, field.AddPropControlNo)
                Dim path = doc.getXpath(field.currentNode)
                ' The path of the field's node must equal its configured tag under MD_Metadata.
                Assert.Equal("MD_Metadata/" & field.AddPropXMLTag, path)
                If field.AddPropXMLGroupTag <> "" Then
                    ' Group numbers start at 1, so group n is item n-1 among the nodes matching
                    ' the group tag. The field's node must lie under that item.
                    Dim group = doc.xmlDoc.SelectNodes(doc.getTagWithPrefix("MD_Metadata/" & field.AddPropXMLGroupTag), doc.namespaceManager)(field.AddPropXMLGroupNo - 1)
                    Dim ancestor As XmlNode = field.currentNode
                    ' The loop climbs parents until it reaches the group or runs out. Nothing
                    ' means the node is not inside the group.
                    While ancestor IsNot Nothing AndAlso ancestor IsNot group
                        ancestor = ancestor.ParentNode
                    End While
                    Assert.True(ancestor IsNot Nothing, field.AddPropControlNo & " group " & field.AddPropXMLGroupNo)
                End If
                Dim value = field.currentNode.InnerText
                Assert.True(value <> "", field.AddPropControlNo)
                Assert.Contains(value, saved.SelectNodes(doc.getTagWithPrefix(path), doc.namespaceManager).Cast(Of XmlNode).Select(Function(x) x.InnerText))
            Next
            ' With every page filled, the document must pass the schema check with an empty
            ' result.
            Dim schemaCheck As New clsXMLValidater With {.xmlDoc = doc}
            schemaCheck.Validate()
            Assert.Equal("", schemaCheck.ResultString)
        End Using
    End Sub

    <Fact>
    Public Sub SpecialFieldsFollowTheirSources()
        Using window As New MainWindow
            Dim doc = window.Document
            Dim simple = CType(window.Panels.DefaultPanel, uc簡易)
            Assert.False(simple.UcSelect2.AddPropInput)
            simple.ucSouth.txtText.Text = "-0.5"
            ' The callback fills the degree/minute/second dialog: east 140 30, west 139 and north
            ' 36 15. These become 140 + 30/60 = 140.5 and 36 + 15/60 = 36.25. South is left empty
            ' and keeps the -0.5 typed before.
            Using driver As New DialogDriver(DialogResult.OK, Sub(dialog)
                                                                  Dim dms = CType(dialog, frmDoFunByoInput)
                                                                  dms.UcDoFunByoE.txtDo.Text = "140" : dms.UcDoFunByoE.txtFun.Text = "30"
                                                                  dms.UcDoFunByoW.txtDo.Text = "139"
                                                                  dms.UcDoFunByoN.txtDo.Text = "36" : dms.UcDoFunByoN.txtFun.Text = "15"
                                                              End Sub)
                simple.btnDoFunByo.PerformClick()
            End Using
            Dim box = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/"
            Assert.Equal("140.5", MainWindow.Value(doc, box & "eastBoundLongitude"))
            Assert.Equal("139", MainWindow.Value(doc, box & "westBoundLongitude"))
            Assert.Equal("36.25", MainWindow.Value(doc, box & "northBoundLatitude"))
            Assert.Equal("-0.5", MainWindow.Value(doc, box & "southBoundLatitude"))
            Assert.False(simple.UcSelectIdoKeido.AddPropInput)
            ' Filling the coordinate grid turns on the input flag of both selects.
            Fill(simple.UcIkeidoZahyo, "")
            Assert.True(simple.UcSelectIdoKeido.AddPropInput)
            Assert.True(simple.UcSelect2.AddPropInput)

            EnterDetailedMode(window)
            Dim extent = CType(window.Panels.Panels("データの整備範囲_整備範囲の緯度経度"), ucデータの整備範囲_整備範囲の緯度経度)
            Dim second = extent.Ucデータの整備範囲_整備範囲の緯度経度_パネル2
            ' Choosing the first title item fills the authority date and dateType of the second
            ' geographicElement only. The first element's date stays empty.
            second.ucTitle1.cmbCombo.SelectedIndex = 0
            Assert.Equal("2011-10-21", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement[2]/EX_BoundingPolygon/extentReferenceSystem/authority/date/date"))
            Assert.Equal("003", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement[2]/EX_BoundingPolygon/extentReferenceSystem/authority/date/dateType"))
            Assert.Equal("", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement[1]/EX_BoundingPolygon/extentReferenceSystem/authority/date/date"))

            window.Form.tvNodes.SelectedNode = Node(window, "データの整備範囲_整備範囲の緯度経度")
            ' The second tab holds the second panel, and its city button must be checked to show
            ' the city panel.
            extent.TabControl1.SelectedIndex = 1
            second.tsb市町村.Checked = True
            Dim city = second.UcCity1
            city.btnShow.PerformClick()
            ' The picker form is kept in a private field, so it is read by reflection.
            Dim picker = CType(GetType(ucCity).GetField("_frmCity", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(city), frmCitySelect)
            Assert.True(picker.Visible)
            picker.cmbPref.SelectedItem = "茨城県"
            picker.cmbCity.SelectedItem = "つくば市"
            picker.btnOK.PerformClick()
            ' The chosen prefecture and city are joined into the code of the second element's
            ' geographic identifier.
            Assert.Equal("茨城県つくば市", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement[2]/EX_GeographicDescription/geographicIdentifier/code"))

            Dim keywords = CType(window.Panels.Panels("データの概要_記述的キーワード"), uc概要_記述的キーワード).Uc概要_記述的キーワード_パネル2
            Fill(keywords.ucKeyWord, "鍵")
            ' The second keyword panel writes to the second descriptiveKeywords node (index 1).
            ' Empty text nodes are filtered out before comparing.
            Dim secondKeywords = doc.xmlDoc.SelectNodes(doc.getTagWithPrefix("MD_Metadata/identificationInfo/MD_DataIdentification/descriptiveKeywords"), doc.namespaceManager)(1)
            Assert.Equal({"鍵a", "鍵b"}, secondKeywords.SelectNodes("*/text()").Cast(Of XmlNode).Select(Function(x) x.Value).Where(Function(x) x <> "").ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub UndoAndRedoAFieldEdit()
        Using window As New MainWindow
            Dim frm = window.Form
            Dim title = CType(window.Panels.DefaultPanel, uc簡易).ucTxtTitle
            ' A single edit enables Undo; Redo stays disabled until something is undone.
            MainWindow.Edit(title, "第一版")
            Assert.True(frm.tsbUndo.Enabled)
            Assert.False(frm.tsbRedo.Enabled)

            frm.tsbUndo.PerformClick()
            Dim path = "MD_Metadata/identificationInfo/MD_DataIdentification/citation/title"
            Assert.Equal("", MainWindow.Value(window.Document, path))
            Assert.False(frm.tsbUndo.Enabled)
            Assert.True(frm.tsbRedo.Enabled)

            frm.tsbRedo.PerformClick()
            Assert.Equal("第一版", MainWindow.Value(window.Document, path))
            Assert.True(frm.tsbUndo.Enabled)
            Assert.False(frm.tsbRedo.Enabled)

            EnterDetailedMode(window)
            Dim purpose = CType(window.Panels.Panels("データの概要_概要"), uc概要_基本情報).UcYoyaku
            MainWindow.Edit(purpose, "要約")
            ' Undo works while another page is selected. It reverts only the latest change, the
            ' abstract, and keeps the earlier title.
            frm.tvNodes.SelectedNode = frm.tvNodes.Nodes("完了")
            frm.tsbUndo.PerformClick()
            Assert.Equal("", MainWindow.Value(window.Document, "MD_Metadata/identificationInfo/MD_DataIdentification/abstract"))
            Assert.Equal("第一版", MainWindow.Value(window.Document, path))

            Dim record = window.Field(Of clsRecord)("_clsRecord")
            Dim keywords = CType(window.Panels.Panels("データの概要_記述的キーワード"), uc概要_記述的キーワード).Uc概要_記述的キーワード_パネル1.ucKeyWord
            frm.tvNodes.SelectedNode = Node(window, "データの概要_記述的キーワード")
            keywords.DataGridView1.CurrentCell = keywords.DataGridView1.Rows(0).Cells(1)
            keywords.DataGridView1.BeginEdit(True)
            keywords.DataGridView1.EditingControl.Text = "鍵"
            ' setEndValue runs while the cell is still being edited, before EndEdit, so the
            ' recorded step holds the typed text. Undo must then empty the keyword node.
            record.setEndValue(keywords)
            keywords.DataGridView1.EndEdit()
            frm.tsbUndo.PerformClick()
            Assert.Equal("", keywords.currentNode.InnerText)
        End Using
    End Sub
End Class
