Imports System.IO
Imports System.Text

''' <summary>
''' JMP 2.0 as CSV: a header line, then one row a value with the element's path from MD_Metadata
''' (a position after each repeated element, e.g.
''' "MD_Metadata/identificationInfo/MD_DataIdentification/pointOfContact[2]/role"), the item's
''' Japanese name and the value. Every field is quoted.
''' </summary>
Public Class clsCSVXML
    Private Const CNST_HEADER As String = """XMLタグ"",""項目名"",""値"""
    Private _initializer As clsInitializer

    Public Sub New(ByVal initializer As clsInitializer)
        _initializer = initializer
    End Sub

    ''' <summary>
    ''' A JMP 2.0 CSV names metadataStandardName JMP and metadataStandardVersion 2.0.
    ''' </summary>
    Public Function isJMP20CSV(ByVal fileName As String) As Boolean
        Dim values As New Dictionary(Of String, String)
        Try
            For Each row In readRows(fileName)
                values(row(0)) = row(2)
            Next
        Catch ex As Exception
            Return False
        End Try
        Dim name As String = Nothing, version As String = Nothing
        values.TryGetValue(clsXmlDocment.CNST_ROOTNODE & "/metadataStandardName", name)
        values.TryGetValue(clsXmlDocment.CNST_ROOTNODE & "/metadataStandardVersion", version)
        Return name = "JMP" AndAlso version = "2.0"
    End Function

    ''' <summary>
    ''' Rebuilds the rows as a JMP 2.0 document and opens it as an XML file, so the values are
    ''' copied into the template with the same widening of repeated elements.
    ''' </summary>
    Public Sub import(ByVal xmlDoc As clsXmlDocment, ByVal fileName As String)
        Dim doc As New XmlDocument
        doc.AppendChild(doc.CreateXmlDeclaration("1.0", "UTF-8", Nothing))
        For Each row In readRows(fileName)
            Dim node As XmlNode = doc
            For Each stepText In row(0).Split("/"c)
                Dim name = stepText, position = 1
                If stepText.EndsWith("]") Then
                    name = stepText.Substring(0, stepText.IndexOf("["c))
                    position = Integer.Parse(stepText.Substring(name.Length + 1, stepText.Length - name.Length - 2))
                End If
                Dim sameNodes = node.ChildNodes.Cast(Of XmlNode).Where(Function(x) x.LocalName = name).ToList
                For count = sameNodes.Count + 1 To position
                    sameNodes.Add(node.AppendChild(doc.CreateElement(name, clsXmlDocment.CNST_NAMESPACE)))
                Next
                node = sameNodes(position - 1)
            Next
            node.InnerText = row(2)
        Next
        Dim tempFileName As String = Path.GetTempFileName()
        File.Delete(tempFileName)
        Dim tempXmlFileName = tempFileName & ".xml"
        doc.Save(tempXmlFileName)
        xmlDoc.loadXml(tempXmlFileName)
        File.Delete(tempXmlFileName)
    End Sub

    ''' <summary>
    ''' Writes the values that the XML save would write, in document order, as UTF-8 with a BOM.
    ''' </summary>
    Public Sub export(ByVal xmlDoc As clsXmlDocment, ByVal fileName As String)
        Dim cleanDoc = xmlDoc.ChangeNow(xmlDoc.getCleanXmlDoc)
        Using writer As New StreamWriter(fileName, False, Encoding.UTF8)
            writer.WriteLine(CNST_HEADER)
            For Each node As XmlNode In cleanDoc.SelectNodes("//*[text()]")
                Dim tagPath = getPositionPath(node)
                Dim initData = _initializer.getInitDataKeyIsTagName(xmlDoc.getXpath(node))
                Dim japanese = If(initData Is Nothing, "", initData.xmlTagJapanese)
                writer.WriteLine(String.Join(",", {tagPath, japanese, node.InnerText}.Select(Function(x) """" & x.Replace("""", """""") & """")))
            Next
        End Using
    End Sub

    Private Function getPositionPath(ByVal node As XmlNode) As String
        Dim tagPath As String = ""
        While TypeOf node Is XmlElement
            Dim stepText = node.LocalName
            Dim sameNodes = node.ParentNode.ChildNodes.Cast(Of XmlNode).Where(Function(x) x.LocalName = node.LocalName).ToList
            If sameNodes.Count > 1 Then stepText &= "[" & (sameNodes.IndexOf(node) + 1).ToString & "]"
            tagPath = If(tagPath = "", stepText, stepText & "/" & tagPath)
            node = node.ParentNode
        End While
        Return tagPath
    End Function

    Private Function readRows(ByVal fileName As String) As IList(Of String())
        Return clsInitializer.readCsvFile(fileName).Where(Function(x) x.Length >= 3).ToList()
    End Function
End Class
