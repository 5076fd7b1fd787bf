Imports System.Text
Imports System.Xml.Schema

''' <summary>
''' Covers the main window's file handling. This includes the metadata check report, Save As and
''' Save, the save dialog's OK handler, opening XML files and refusing others. It also covers New,
''' saving from the finish page and the prompt on closing. DialogDriver answers each message box or
''' file dialog with a preset result and records the texts shown, and the assertions read those
''' texts. FillSimple fills the simple panel's required fields, and NewFolder gives each test an
''' empty temporary folder.
''' </summary>
Public Class FileTests
    Const Title As String = "MD_Metadata/identificationInfo/MD_DataIdentification/citation/title"

    Public Shared Sub FillSimple(ByVal window As MainWindow)
        Dim simple = CType(window.Panels.DefaultPanel, uc簡易)
        simple.ucTxtYoyaku.txtText.Text = "基盤地図の整備"
        simple.ucTxtTitle.txtText.Text = "河川測量"
        simple.ucMetaDataName.txtText.Text = "H27-001"
        DetailedModeTests.Fill(simple.ucDate, "")
        simple.UcCity1.txtText.Text = "茨城県つくば市"
        simple.ucSosikimei.txtText.Text = "国土地理院"
        simple.UcTEL.txtText.Text = "029-864-1111"
    End Sub

    Public Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Private Shared Function SchemaErrors(ByVal fileName As String) As String
        ' Validates a file against jmp20.xsd from the output folder and collects every message; an
        ' empty string means no errors. The reader must be read to the end because validation
        ' happens as the reader advances.
        Dim settings As New XmlReaderSettings With {.ValidationType = ValidationType.Schema}
        settings.Schemas.Add(clsXmlDocment.CNST_NAMESPACE, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jmp20.xsd"))
        Dim errors As New StringBuilder
        AddHandler settings.ValidationEventHandler, Sub(s, e) errors.AppendLine(e.Message)
        Using reader = XmlReader.Create(fileName, settings)
            While reader.Read()
            End While
        End Using
        Return errors.ToString()
    End Function

    <Fact>
    Public Sub CheckListsRequiredFieldsThenRewrittenSchemaErrors()
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK)
            ' With nothing entered, the report lists the missing basic fields. After FillSimple,
            ' the report starts with "検査:" instead.
            window.Form.tsbCheck.PerformClick()
            Assert.StartsWith("メタデータチェック結果:基本項目入力", driver.Shown.Last())
            Assert.Contains("[作業名]は入力されていません。", driver.Shown.Last())

            FillSimple(window)
            window.Form.tsbCheck.PerformClick()
            Assert.StartsWith("検査:", driver.Shown.Last())

            DetailedModeTests.EnterDetailedMode(window)
            ' In detailed mode, a missing required field is reported by page name and item name.
            CType(window.Panels.Panels("データの概要_概要"), uc概要_基本情報).ucTitle.txtText.Text = ""
            window.Form.tsbCheck.PerformClick()
            Assert.Contains("[データの概要_概要] [空間データ名]", driver.Shown.Last())

            CType(window.Panels.Panels("データの概要_概要"), uc概要_基本情報).ucTitle.txtText.Text = "河川測量"
            window.Form.tsbCheck.PerformClick()
            Assert.StartsWith("検査:", driver.Shown.Last())

            ' Clearing the standard name leaves a schema error, and it is reported in the
            ' rewritten Japanese form.
            CType(window.Panels.Panels("メタデータの情報_メタデータ規格"), ucメタデータの情報_メタデータ規格).ucMetaKeiski.txtText.Text = ""
            window.Form.tsbCheck.PerformClick()
            Assert.Contains("[MD_Metadata]に必須の項目[metadataStandardName]がありません", driver.Shown.Last())
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsChecksFirstAndCancelStops()
        Dim folder = NewFolder()
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.Cancel) With {.FileName = Path.Combine(folder, "meta")}
            ' Only one box is shown. With the driver answering Cancel, no file is written and the
            ' folder stays empty.
            window.Form.名前を付けて保存ToolStripMenuItem1.PerformClick()
            Assert.Single(driver.Shown)
            Assert.Empty(Directory.GetFiles(folder))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheCleanDocumentAndOverwriteWritesBack()
        Dim folder = NewFolder()
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK) With {.FileName = Path.Combine(folder, "meta")}
            FillSimple(window)
            Dim titleField = CType(window.Panels.DefaultPanel, uc簡易).ucTxtTitle
            MainWindow.Edit(titleField, "河川測量（改）")
            Assert.True(window.Form.tsbUndo.Enabled)

            ' A folder named locked.xml makes the save to "locked" fail. Undo stays enabled, so a
            ' failed save keeps the edit history.
            Directory.CreateDirectory(Path.Combine(folder, "locked.xml"))
            driver.FileName = Path.Combine(folder, "locked")
            window.Form.名前を付けて保存ToolStripMenuItem1.PerformClick()
            Assert.True(window.Form.tsbUndo.Enabled)

            driver.FileName = Path.Combine(folder, "meta")
            window.Form.名前を付けて保存ToolStripMenuItem1.PerformClick()
            Dim saved = Path.Combine(folder, "meta.xml")
            Assert.True(File.Exists(saved))
            ' A successful save shows a message that contains the entered file identifier, and it
            ' clears Undo.
            Assert.Contains(driver.Shown, Function(x) x.Contains("H27-001"))
            Assert.False(window.Form.tsbUndo.Enabled)
            Dim text = File.ReadAllText(saved, Encoding.UTF8)
            Assert.Contains("encoding=""utf-8""", text)
            Dim doc As New XmlDocument
            doc.Load(saved)
            ' The saved file has no empty elements, and dateStamp is set to today's date in
            ' yyyy-MM-dd form.
            Assert.Equal(0, doc.SelectNodes("//*[not(node())]").Count)
            Assert.Equal("河川測量（改）", MainWindow.Value(window.Document, Title, doc))
            Assert.Equal(Today.ToString("yyyy-MM-dd"), MainWindow.Value(window.Document, "MD_Metadata/dateStamp", doc))
            Assert.Equal("", SchemaErrors(saved))

            titleField.txtText.Text = "河川測量（再）"
            ' Save writes back to the file already chosen, so the folder still holds one file.
            window.Form.tsbSave.PerformClick()
            Assert.Single(Directory.GetFiles(folder))
            doc.Load(saved)
            Assert.Equal("河川測量（再）", MainWindow.Value(window.Document, Title, doc))

            ' With characterSet set to "023", the file is written as Shift_JIS. Both the
            ' declaration and the decoded text show this.
            window.Document.xmlDoc.SelectSingleNode(window.Document.getTagWithPrefix("MD_Metadata/characterSet"), window.Document.namespaceManager).InnerText = "023"
            Dim sjis = Path.Combine(folder, "sjis.xml")
            Assert.True(window.Document.SaveXml(sjis))
            Dim sjisText = File.ReadAllText(sjis, Encoding.GetEncoding("Shift_JIS"))
            Assert.Contains("encoding=""shift_jis""", sjisText.ToLower())
            Assert.Contains("河川測量（再）", sjisText)
        End Using
    End Sub

    <Fact>
    Public Sub SaveDialogAddsTheExtensionAndAsksBeforeOverwriting()
        Dim folder = NewFolder()
        Using window As New MainWindow
            ' The private handler is called directly with a dialog built here. This tests
            ' extension handling and the overwrite prompt without showing a dialog.
            Dim okHandler = GetType(clsPanelsXmlDocment).GetMethod("FileDialog_FileOkEventHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim dialog As New SaveFileDialog With {.Filter = "JMP2.0ファイル(*.xml)|*.xml|CSVファイル(*.csv)|*.csv", .FilterIndex = 2, .FileName = Path.Combine(folder, "meta")}
            Dim args As New ComponentModel.CancelEventArgs
            okHandler.Invoke(window.Document, {dialog, args})
            ' With FilterIndex 2, the handler adds .csv to a name that has no extension and does
            ' not cancel.
            Assert.Equal(Path.Combine(folder, "meta.csv"), dialog.FileName)
            Assert.False(args.Cancel)

            File.WriteAllText(Path.Combine(folder, "meta.csv"), "")
            Using driver As New DialogDriver(DialogResult.No)
                okHandler.Invoke(window.Document, {dialog, args})
                ' Once the file exists, a Yes/No overwrite prompt is shown, and answering No sets
                ' Cancel. The Replace call lets the assertion accept either button order.
                Assert.Equal("名前を付けて保存:No Yes", driver.Shown.Single().Replace("Yes No", "No Yes"))
            End Using
            Assert.True(args.Cancel)
        End Using
    End Sub

    <Fact>
    Public Sub OpenCopiesAFileIntoTheTemplateAndRefusesOthers()
        Dim folder = NewFolder()
        Dim source = Path.Combine(folder, "source.xml")
        Using window As New MainWindow
            FillSimple(window)
            Assert.True(window.Document.SaveXml(source))
        End Using
        Dim doc As New XmlDocument
        doc.Load(source)
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("p", clsXmlDocment.CNST_NAMESPACE)
        Dim identification = doc.SelectSingleNode("//p:MD_DataIdentification", ns)
        ' The saved file is changed outside the editor by adding three keywords and six contacts
        ' after the abstract.
        Dim keywords = doc.CreateElement("descriptiveKeywords", clsXmlDocment.CNST_NAMESPACE)
        For Each word In {"河川", "測量", "地形"}
            keywords.AppendChild(doc.CreateElement("keyword", clsXmlDocment.CNST_NAMESPACE)).InnerText = word
        Next
        identification.InsertAfter(keywords, doc.SelectSingleNode("//p:abstract", ns))
        For i = 1 To 6
            Dim contact = doc.CreateElement("pointOfContact", clsXmlDocment.CNST_NAMESPACE)
            contact.AppendChild(doc.CreateElement("organisationName", clsXmlDocment.CNST_NAMESPACE)).InnerText = "機関" & i
            ' Each contact is inserted right after the keywords, so the contacts end up in reverse
            ' order.
            identification.InsertAfter(contact, keywords)
        Next
        doc.Save(source)

        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK) With {.FileName = source}
            window.Form.tsbOpen.PerformClick()
            Assert.Contains(driver.Shown, Function(x) x.StartsWith("確認:"))
            Dim opened = window.Document
            Assert.Equal("河川測量", CType(window.Panels.DefaultPanel, uc簡易).ucTxtTitle.txtText.Text)
            Assert.Equal({"河川", "測量", "地形"}, opened.xmlDoc.SelectNodes(opened.getTagWithPrefix("MD_Metadata/identificationInfo/MD_DataIdentification/descriptiveKeywords/keyword"), opened.namespaceManager).Cast(Of XmlNode).Select(Function(x) x.InnerText).Where(Function(x) x <> "").ToArray())
            ' After opening, the document holds 5 pointOfContact elements, even though the file
            ' has at least six.
            Assert.Equal(5, opened.xmlDoc.SelectNodes(opened.getTagWithPrefix("MD_Metadata/identificationInfo/MD_DataIdentification/pointOfContact"), opened.namespaceManager).Count)
            ' Opening a file leaves Undo disabled.
            Assert.False(window.Form.tsbUndo.Enabled)

            Dim messages As New List(Of String)
            opened.ErrorAlertAction = Sub(message, caption) messages.Add(message)
            Dim text = Path.Combine(folder, "source.txt")
            File.Copy(source, text)
            ' Three refusals, each with its own message: a .txt copy, an XML with a different
            ' standard, and a survey management file in code page 932. The document loaded before
            ' keeps its title.
            Assert.False(opened.loadXml(text))
            Dim other = Path.Combine(folder, "other.xml")
            File.WriteAllText(other, "<MD_Metadata xmlns=""http://zgate.gsi.go.jp/ch/jmp/""><metadataStandardName>ISO</metadataStandardName></MD_Metadata>")
            Assert.False(opened.loadXml(other))
            Dim survey = Path.Combine(folder, "survey.xml")
            File.WriteAllText(survey, "<測量情報管理ファイル><基礎情報></基礎情報></測量情報管理ファイル>", Encoding.GetEncoding(932))
            Assert.False(opened.loadXml(survey))
            Assert.Equal({"[" & text & "]は、JMP2.0形式のファイルではありません。", "[" & other & "]は、JMP2.0形式のファイルではありません。", "[" & survey & "]は、測量情報管理ファイルです。"}, messages)
            Assert.Equal("河川測量", MainWindow.Value(opened, Title))
        End Using
    End Sub

    <Fact>
    Public Sub NewClearsThePagesToTheirInitialValues()
        Using window As New MainWindow
            FillSimple(window)
            ' New clears the pages and the document and restores their defaults, such as the
            ' language and topic category.
            window.Form.tsbNew.PerformClick()
            Dim simple = CType(window.Panels.DefaultPanel, uc簡易)
            Assert.Equal("", simple.ucTxtTitle.txtText.Text)
            Assert.Equal("", MainWindow.Value(window.Document, Title))
            Assert.Equal("jpn", MainWindow.Value(window.Document, "MD_Metadata/identificationInfo/MD_DataIdentification/language/isoCode"))
            Assert.Equal("010", MainWindow.Value(window.Document, "MD_Metadata/identificationInfo/MD_DataIdentification/topicCategory"))
        End Using
    End Sub

    <Fact>
    Public Sub FinishPageChecksThenSaves()
        Dim folder = NewFolder()
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK) With {.FileName = Path.Combine(folder, "done")}
            DetailedModeTests.EnterDetailedMode(window)
            window.Form.tvNodes.SelectedNode = window.Form.tvNodes.Nodes("完了")
            ' OK on the finish page runs the check first. A missing required field shows one
            ' message and stops the save.
            window.Form.btnOK.PerformClick()
            Assert.Contains("[データの概要_概要] [空間データ名]", driver.Shown.Single())
            Assert.Empty(Directory.GetFiles(folder))

            Dim basic = CType(window.Panels.Panels("データの概要_概要"), uc概要_基本情報)
            For Each field As ucControlCommon In {basic.UcYoyaku, basic.ucTitle, basic.UcDateOnly1}
                DetailedModeTests.Fill(field, "概要")
            Next
            ' Once the overview fields and the first extent panel's city are filled, OK saves
            ' done.xml. The shown texts are joined into the assertion message to help when it
            ' fails.
            CType(window.Panels.Panels("データの整備範囲_整備範囲の緯度経度"), ucデータの整備範囲_整備範囲の緯度経度).Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcCity1.txtText.Text = "茨城県つくば市"
            window.Form.btnOK.PerformClick()
            Assert.True(File.Exists(Path.Combine(folder, "done.xml")), String.Join("|", driver.Shown))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesAsksFirst()
        Using window As New MainWindow
            Dim titleField = CType(window.Panels.DefaultPanel, uc簡易).ucTxtTitle
            MainWindow.Edit(titleField, "未保存")
            ' Closing with unsaved edits asks first. No keeps the form open, and Yes lets Close go
            ' ahead.
            Using driver As New DialogDriver(DialogResult.No)
                window.Form.閉じるToolStripMenuItem2.PerformClick()
                Assert.StartsWith("確認:", driver.Shown.Single())
            End Using
            Assert.True(window.Form.Visible)
            Using driver As New DialogDriver(DialogResult.Yes)
                window.Form.Close()
            End Using
            Assert.False(window.Form.Visible)
        End Using
    End Sub
End Class
