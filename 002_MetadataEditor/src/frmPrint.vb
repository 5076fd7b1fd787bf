' Shows a printable view of the document. A clean copy of the XML gets an xml-stylesheet
' instruction that points at the print XSL in the executable's folder. The copy is saved as a
' temporary .xml file, which the embedded WebBrowser loads and renders through that stylesheet.
' The temporary file is deleted once the modal dialog closes.
Imports System.IO
Imports System.Xml
Imports System.Reflection

Public Class frmPrint

    Public Shared Sub ShowPrintPage(ByVal parentForm As Form, ByVal jmpDoc As clsXmlDocment)
        '印刷用テンプレートファイルのパス作成
        '動作している dll または exe を含んでいるディレクトリを取得
        Dim frmPrnt As New frmPrint
        Dim cleanXmlDoc As XmlDocument = jmpDoc.getCleanXmlDoc
        Dim newPI As XmlProcessingInstruction
        Dim tempFile, tempXmlFile As String
        Dim xslPath As String = Path.GetDirectoryName(
     Assembly.GetExecutingAssembly().Location) & "\" & clsXmlDocment.CNST_PRINTXSL_FILENAME
        ' Without the stylesheet the browser would show raw XML, so the method stops here and
        ' disposes the unused form.
        If Not File.Exists(xslPath) Then
            MessageBox.Show("印刷用テンプレートファイル(print.xsl、code.xsl)ファイルが不正です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmPrnt.Dispose()
            Return
        End If
        newPI = cleanXmlDoc.CreateProcessingInstruction( _
            "xml-stylesheet", "type='text/xsl' href='" & xslPath & "'")
        cleanXmlDoc.InsertAfter(
            newPI, cleanXmlDoc.ChildNodes(0)
        )

        ' GetTempFileName creates an empty file; it is deleted and only its unique name is reused,
        ' with an .xml suffix so the browser treats the file as XML.
        tempFile = Path.GetTempFileName()
        File.Delete(tempFile)
        tempXmlFile = tempFile + ".xml"

        jmpDoc.ChangeNow(cleanXmlDoc)

        cleanXmlDoc.Save(tempXmlFile)

        frmPrnt.WebBrowser1.Navigate(tempXmlFile)
        frmPrnt.ShowDialog(parentForm)
        frmPrnt.Dispose()

        ' Deletion waits until ShowDialog returns because the browser reads the file while the
        ' dialog is open.
        File.Delete(tempXmlFile)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        WebBrowser1.ShowPrintDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
