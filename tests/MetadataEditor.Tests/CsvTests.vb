Imports System.Text

''' <summary>
''' Checks CSV export and import. A document is filled through the panels and saved as XML, then
''' saved as CSV through Save As with the CSV filter. The CSV is reopened in a new window and saved
''' as XML again, and the two XML files must hold the same values at the same positioned paths. A
''' second test shows that a refused CSV leaves the current document as it was. Values and
''' PositionedPath turn a file into comparable "path=value" strings.
''' </summary>
Public Class CsvTests
    ''' <summary>Every value of a saved file with the positioned path of its element.</summary>
    Private Shared Function Values(ByVal fileName As String) As List(Of String)
        Dim doc As New XmlDocument
        doc.Load(fileName)
        ' Each element with a direct text child gives one string. Element names are used as
        ' written in the file, prefixes included.
        Return doc.SelectNodes("//*[text()]").Cast(Of XmlNode).Select(Function(x) PositionedPath(x) & "=" & x.InnerText).ToList()
    End Function

    Private Shared Function PositionedPath(ByVal node As XmlNode) As String
        If Not TypeOf node Is XmlElement Then Return ""
        ' Only siblings with the same name are counted, starting at 1. For example, the second
        ' pointOfContact under its parent gives pointOfContact[2]. The recursion ends at the
        ' document node, which is not an XmlElement and adds "".
        Dim position = node.ParentNode.ChildNodes.Cast(Of XmlNode).Where(Function(x) x.Name = node.Name).ToList().IndexOf(node) + 1
        Return PositionedPath(node.ParentNode) & "/" & node.Name & "[" & position & "]"
    End Function

    <Fact>
    Public Sub CsvRoundTripKeepsEveryValueInPlace()
        Dim folder = FileTests.NewFolder()
        Dim first = Path.Combine(folder, "first.xml")
        ' The driver answers the save dialog with OK and this file name. FilterIndex 2 picks the
        ' CSV filter, and the extension is added, so the output lands at meta.csv.
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK) With {.FileName = Path.Combine(folder, "meta"), .FilterIndex = 2}
            FileTests.FillSimple(window)
            DetailedModeTests.EnterDetailedMode(window)
            CType(window.Panels.Panels("お問合せ先_入力有無の選択"), ucお問合せ先_その他).rbYes.Checked = True
            Dim contacts = CType(window.Panels.Panels("お問合せ先_データのお問合せ先"), ucお問合せ先_データのお問合せ先)
            For Each contact In {contacts.Ucお問合せ先_メタデータのお問合せ先_パネル1, contacts.Ucお問合せ先_メタデータのお問合せ先_パネル2}
                ' Each organisation name holds a comma, quotes and its group number. The CSV must
                ' therefore quote the field and double the inner quotes, as the assertion for
                ' group 2 expects.
                contact.ucSosikimei.txtText.Text = "機関, """ & contact.AddPropXMLGroupNo & """"
                DetailedModeTests.Fill(contact.ucYakuwari, "")
            Next
            CType(window.Panels.Panels("データの概要_その他の項目の選択"), uc概要_その他).chkKijyutu.Checked = True
            Dim keywords = CType(window.Panels.Panels("データの概要_記述的キーワード"), uc概要_記述的キーワード).Uc概要_記述的キーワード_パネル1
            DetailedModeTests.Fill(keywords.ucKeyWord, "河川" & vbCrLf & "測量")
            Assert.True(window.Document.SaveXml(first))

            window.Form.名前を付けて保存ToolStripMenuItem1.PerformClick()
            Dim csv = Path.Combine(folder, "meta.csv")
            Assert.True(File.Exists(csv))
            Dim lines = File.ReadAllText(csv, Encoding.UTF8)
            Assert.Contains("""MD_Metadata/identificationInfo/MD_DataIdentification/pointOfContact[2]/organisationName"",""お問合せ先/データのお問合せ先/組織名"",""機関, """"2""""""", lines)
        End Using

        ' The same FilterIndex makes Open read the CSV into a new window.
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK) With {.FileName = Path.Combine(folder, "meta.csv"), .FilterIndex = 2}
            window.Form.tsbOpen.PerformClick()
            Assert.Equal("河川測量", CType(window.Panels.DefaultPanel, uc簡易).ucTxtTitle.txtText.Text)
            Dim second = Path.Combine(folder, "second.xml")
            DetailedModeTests.EnterDetailedMode(window)
            Assert.True(window.Document.SaveXml(second))
            ' Every value must come back at the same positioned path, so group order and group
            ' numbers survive the round trip.
            Assert.Equal(Values(first), Values(second))
        End Using
    End Sub

    <Fact>
    Public Sub OpeningACsvWithoutJmp20IsRefused()
        Dim folder = FileTests.NewFolder()
        Dim other = Path.Combine(folder, "other.csv")
        ' The header matches the CSV layout, but the only row gives a different
        ' metadataStandardName, so loadCSV returns False.
        File.WriteAllText(other, """XMLタグ"",""項目名"",""値""" & vbLf & """MD_Metadata/metadataStandardName"",""メタデータ形式"",""ISO 19115""" & vbLf, Encoding.UTF8)
        Using window As New MainWindow
            Dim messages As New List(Of String)
            ' Error messages go into this list instead of a message box.
            window.Document.ErrorAlertAction = Sub(message, caption) messages.Add(message)
            ' The document is marked here so the final assertion can show that the refused load
            ' left it unchanged.
            window.Document.xmlDoc.SelectSingleNode(window.Document.getTagWithPrefix("MD_Metadata/fileIdentifier"), window.Document.namespaceManager).InnerText = "残る"
            Assert.False(window.Document.loadCSV(other))
            Assert.Equal({"指定したファイルはサポートしていません。"}, messages)
            Assert.Equal("残る", MainWindow.Value(window.Document, "MD_Metadata/fileIdentifier"))
        End Using
    End Sub
End Class
