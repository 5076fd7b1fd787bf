Imports System.Text
Imports System.Xml.Xsl

''' <summary>
''' Drives the survey-file import and the print command through their menu items, answering their
''' dialogs with DialogDriver and reading the results from the document.
''' </summary>
Public Class SurveyPrintTests
    ''' <summary>
    ''' Each place entry of the imported file becomes one geographicElement, so [1] and [2] below
    ''' follow the order of the place entries.
    ''' </summary>
    Const Extent As String = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement"

    ''' <summary>
    ''' Writes a Shift_JIS (code page 932) file matching its own declaration: basic info, a place
    ''' with longitude and latitude bounds, a place with a plane rectangular zone and bounds, and
    ''' survey info.
    ''' </summary>
    Private Shared Function WriteSurvey(ByVal folder As String) As String
        Dim fileName = Path.Combine(folder, "survey.xml")
        File.WriteAllLines(fileName, {
            "<?xml version=""1.0"" encoding=""Shift_JIS""?>",
            "<測量成果管理>",
            "<基礎情報>",
            "<助言番号>関地第123号</助言番号>",
            "<作業規程名>作業規程の準則</作業規程名>",
            "</基礎情報>",
            "<場所情報>",
            "<測量区域名>茨城県つくば市</測量区域名>",
            "<西側境界座標経度>140.0</西側境界座標経度>",
            "<東側境界座標経度>140.2</東側境界座標経度>",
            "<北側境界座標緯度>36.2</北側境界座標緯度>",
            "<南側境界座標緯度>36.0</南側境界座標緯度>",
            "</場所情報>",
            "<場所情報>",
            "<測量区域名>",
            "東京都千代田区",
            "</測量区域名>",
            "<平面直角座標系>9</平面直角座標系>",
            "<西側境界平面直角座標>-10000.5</西側境界平面直角座標>",
            "<東側境界平面直角座標>-9000</東側境界平面直角座標>",
            "<北側境界平面直角座標>-35000</北側境界平面直角座標>",
            "<南側境界平面直角座標>-36000</南側境界平面直角座標>",
            "</場所情報>",
            "<測量情報>",
            "<地図情報レベル>500</地図情報レベル>",
            "<解像度>0.5</解像度>",
            "</測量情報>",
            "</測量成果管理>"}, Encoding.GetEncoding(932))
        Return fileName
    End Function

    <Fact>
    Public Sub SurveyImportFillsTheDocumentAndThePages()
        Dim folder = FileTests.NewFolder()
        ' OK confirms the open dialog with the written file at the first file type.
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.OK) With {.FileName = WriteSurvey(folder)}
            Dim titleField = CType(window.Panels.DefaultPanel, uc簡易).ucTxtTitle
            ' The title is edited with undo recording, so the checks below show that the import
            ' empties both the title and the undo state.
            MainWindow.Edit(titleField, "前の作業")
            DetailedModeTests.EnterDetailedMode(window)

            window.Form.測量管理ファイルのインポートToolStripMenuItem.PerformClick()
            Dim doc = window.Document
            Assert.Equal("関地第123号", MainWindow.Value(doc, "MD_Metadata/fileIdentifier"))
            Assert.Equal("作業規程の準則", MainWindow.Value(doc, "MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title"))
            Assert.Equal("茨城県つくば市", MainWindow.Value(doc, Extent & "[1]/EX_GeographicDescription/geographicIdentifier/code"))
            Assert.Equal("140.2", MainWindow.Value(doc, Extent & "[1]/EX_GeographicBoundingBox/eastBoundLongitude"))
            ' Numbers keep their written text, so 36.0 stays 36.0 rather than 36.
            Assert.Equal("36.0", MainWindow.Value(doc, Extent & "[1]/EX_GeographicBoundingBox/southBoundLatitude"))
            ' The name was written across three lines, yet the stored code has no line breaks
            ' around it.
            Assert.Equal("東京都千代田区", MainWindow.Value(doc, Extent & "[2]/EX_GeographicDescription/geographicIdentifier/code"))
            ' Zone 9 of the second place comes out as the reference system code JGD2000 / 9(X,Y).
            Assert.Equal("JGD2000 / 9(X,Y)", MainWindow.Value(doc, Extent & "[2]/EX_CoordinateBoundingBox/extentReferenceSystem/code"))
            Assert.Equal("-10000.5", MainWindow.Value(doc, Extent & "[2]/EX_CoordinateBoundingBox/westBoundCoordinate"))
            Assert.Equal("500", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/spatialResolution/equivalentScale/denominator"))
            Assert.Equal("0.5", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/spatialResolution/distance/value"))
            ' The title edited before the import is emptied, not kept.
            Assert.Equal("", MainWindow.Value(doc, "MD_Metadata/identificationInfo/MD_DataIdentification/citation/title"))

            ' The pages show what the import put into the document: panel 2 of the extent page
            ' holds the second place.
            Dim extentPage = CType(window.Panels.Panels("データの整備範囲_整備範囲の緯度経度"), ucデータの整備範囲_整備範囲の緯度経度)
            Assert.Equal("東京都千代田区", extentPage.Ucデータの整備範囲_整備範囲の緯度経度_パネル2.UcCity1.txtText.Text)
            Assert.Equal("関地第123号", CType(window.Panels.DefaultPanel, uc簡易).ucMetaDataName.txtText.Text)
            Assert.False(window.Form.tsbUndo.Enabled)

            Dim saved = Path.Combine(folder, "saved.xml")
            ' SaveXml must report success, and the saved file keeps the negative decimal
            ' coordinate as written.
            Assert.True(doc.SaveXml(saved))
            Assert.Contains("<westBoundCoordinate>-10000.5</westBoundCoordinate>", File.ReadAllText(saved))
        End Using
    End Sub

    <Fact>
    Public Sub SurveyImportRefusesOtherFiles()
        Dim folder = FileTests.NewFolder()
        Dim other = Path.Combine(folder, "other.xml")
        ' This file lacks the root and sections of the file that WriteSurvey makes.
        File.WriteAllText(other, "<場所情報><測量区域名>x</測量区域名></場所情報>", Encoding.GetEncoding(932))
        Using window As New MainWindow
            Dim messages As New List(Of String)
            ' Alerts go to the list instead of a message box, so the test sees exactly one message
            ' and no dialog blocks it.
            window.Document.ErrorAlertAction = Sub(message, caption) messages.Add(message)
            Assert.False(window.Document.loadSurveyXML(other))
            Assert.Equal({"指定したファイルは測量情報管理ファイルとしてサポートしていません。"}, messages)
        End Using
    End Sub

    <Fact>
    Public Sub PrintWritesTheDocumentWithTheStylesheetThatShowsItsValues()
        Dim printed As String = Nothing
        ' Cancel closes the print dialog; before that, the fill action reads the newest .xml in
        ' the temp folder as the file the print command wrote.
        Using window As New MainWindow, driver As New DialogDriver(DialogResult.Cancel, Sub(dialog)
                                                                                            Dim written = New DirectoryInfo(Path.GetTempPath()).GetFiles("*.xml").OrderByDescending(Function(x) x.LastWriteTime).First()
                                                                                            printed = File.ReadAllText(written.FullName)
                                                                                        End Sub)
            FileTests.FillSimple(window)
            DetailedModeTests.EnterDetailedMode(window)
            ' A contact mail typed on a detailed page, checked later to reach the printed page.
            CType(window.Panels.Panels("お問合せ先_メタデータのお問合せ先"), ucお問合せ先_メタデータのお問合せ先).ucお問合せ先_メタデータのお問合せ先_パネル1.ucMail.txtText.Text = "info@example.jp"
            window.Form.印刷ToolStripMenuItem.PerformClick()
        End Using
        Dim doc As New XmlDocument
        doc.LoadXml(printed)
        Dim instruction = CType(doc.SelectSingleNode("/processing-instruction('xml-stylesheet')"), XmlProcessingInstruction)
        ' For data type='text/xsl' href='C:\app\print.xsl', the text after href=' is
        ' C:\app\print.xsl' and TrimEnd drops the closing quote.
        Dim href = instruction.Data.Substring(instruction.Data.IndexOf("href='") + 6).TrimEnd("'"c)
        ' With backslashes turned to slashes, the href must name print.xsl in the test's base
        ' directory.
        Assert.Equal(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "print.xsl"), href.Replace("\", "/"))

        Dim transform As New XslCompiledTransform
        ' The stylesheet is compiled from that path and run on the printed document; its output
        ' must show the entered values and the current date in yyyy-MM-dd form.
        transform.Load(href.Replace("\", "/"))
        Dim page As New StringWriter
        transform.Transform(doc, Nothing, page)
        Assert.Contains("河川測量", page.ToString())
        Assert.Contains("国土地理院", page.ToString())
        Assert.Contains("info@example.jp", page.ToString())
        Assert.Contains(Today.ToString("yyyy-MM-dd"), page.ToString())
    End Sub
End Class
