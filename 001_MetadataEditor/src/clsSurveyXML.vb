' Reads a line-oriented text file, decoded as code page 932, whose values are wrapped in tag-like
' markers. It copies selected values into nodes of the metadata XML held in xmlDoc. loadSurvey
' scans once and hands the shared StreamReader to a section helper at each section start. Each
' helper keeps reading the same reader until its closing marker, and getValue may read more lines
' to gather a value that spans several lines. xmlDoc must be assigned before loadSurvey is called,
' because setValue uses it outside its Try. Location values also need the initializer given to the
' constructor, which looks up group tags.
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.XPath
Imports System.IO
Imports System.Text

Public Class clsSurveyXML

    ''' <summary>
    ''' The target document. It is set through the property, not by the constructor.
    ''' </summary>
    Private _xmlDoc As clsXmlDocment
    Public Property xmlDoc() As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal Value As clsXmlDocment)
            _xmlDoc = Value
        End Set
    End Property
    Private _initializer As clsInitializer
    Public Sub New(ByVal initializer As clsInitializer)

        _initializer = initializer

    End Sub

    ''' <summary>
    ''' Loads the whole file and returns True if the basic-info start marker appears anywhere in it.
    ''' The file's structure is not checked.
    ''' </summary>
    Public Function isSurveyXML(ByVal fileName As String) As Boolean
        Dim sr As New StreamReader(fileName, System.Text.Encoding.GetEncoding(932))
        Dim allText As String = sr.ReadToEnd()

        sr.Close()
        If allText.IndexOf("<基礎情報>") <> -1 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Works in a single pass. basyoCount numbers the location blocks from 1, so the nth block
    ''' fills the nth repeated group node. The ElseIf chain lets each line start at most one
    ''' section.
    ''' </summary>
    Public Sub loadSurvey(ByVal fileName As String)
        Dim sr As New StreamReader(fileName, System.Text.Encoding.GetEncoding(932))
        Dim basyoCount As Integer = 0
        Dim isSokuryoAdded As Boolean = False

        Do Until sr.EndOfStream
            Dim currentLine As String = sr.ReadLine()
            If currentLine.IndexOf("<基礎情報>") <> -1 Then
                setKisoJyoho(currentLine, sr)
            ElseIf currentLine.IndexOf("<場所情報>") <> -1 Then
                basyoCount += 1
                setBasyoJyoho(currentLine, sr, basyoCount)
            ElseIf currentLine.IndexOf("測量情報") <> -1 And isSokuryoAdded = False Then
                setSokuryoJyoho(currentLine, sr)
                isSokuryoAdded = True
            End If
        Loop
        sr.Close()
    End Sub

    ''' <summary>
    ''' Starts at the line that opened the section. getValue receives currentTempLine ByRef, so
    ''' after each extraction the scan continues from the line that held that value's closing tag.
    ''' </summary>
    Private Sub setSokuryoJyoho(ByVal currentLine As String, ByRef fileStream As StreamReader)
        Dim currentTempLine As String

        currentTempLine = currentLine

        Dim setTag As String
        ' EndOfStream is tested before each pass, so a line read as the file's last line is never
        ' examined here.
        Do Until fileStream.EndOfStream
            If currentTempLine.IndexOf("地図情報レベル") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/spatialResolution/equivalentScale/denominator"
                setValue(setTag, getValue("地図情報レベル", currentTempLine, fileStream))

            End If
            If currentTempLine.IndexOf("解像度") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/spatialResolution/distance/value"
                setValue(setTag, getValue("解像度", currentTempLine, fileStream))

            End If
            If currentTempLine.IndexOf("</測量情報>") <> -1 Then
                Exit Do
            End If
            currentTempLine = fileStream.ReadLine
        Loop
    End Sub

    ''' <summary>
    ''' Uses the same scan as setSokuryoJyoho. Every key writes into the basyoCount-th group
    ''' instance rather than the first match. The checks are separate Ifs on one line variable that
    ''' getValue may advance, so later checks test the line getValue stopped on.
    ''' </summary>
    Private Sub setBasyoJyoho(ByVal currentLine As String, ByRef fileStream As StreamReader, ByVal basyoCount As Integer)
        Dim currentTempLine As String
        currentTempLine = currentLine
        Dim setTag As String
        Do Until fileStream.EndOfStream
            If currentTempLine.IndexOf("測量区域名") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicDescription/geographicIdentifier/code"
                setBasyoValue(setTag, getValue("測量区域名", currentTempLine, fileStream), basyoCount)
            End If
            If currentTempLine.IndexOf("西側境界座標経度") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/westBoundLongitude"
                setBasyoValue(setTag, getValue("西側境界座標経度", currentTempLine, fileStream), basyoCount)
            End If
            If currentTempLine.IndexOf("東側境界座標経度") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/eastBoundLongitude"
                setBasyoValue(setTag, getValue("東側境界座標経度", currentTempLine, fileStream), basyoCount)
            End If
            If currentTempLine.IndexOf("北側境界座標緯度") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/northBoundLatitude"
                setBasyoValue(setTag, getValue("北側境界座標緯度", currentTempLine, fileStream), basyoCount)
            End If
            If currentTempLine.IndexOf("南側境界座標緯度") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/southBoundLatitude"
                setBasyoValue(setTag, getValue("南側境界座標緯度", currentTempLine, fileStream), basyoCount)
            End If
            If currentTempLine.IndexOf("平面直角座標系") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/extentReferenceSystem/code"
                ' The extracted value is wrapped in fixed text. For example, "9" is written as
                ' "JGD2000 / 9(X,Y)".
                setBasyoValue(setTag, "JGD2000 / " & getValue("平面直角座標系", currentTempLine, fileStream) & "(X,Y)", basyoCount)

            End If
            If currentTempLine.IndexOf("西側境界平面直角座標") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/westBoundCoordinate"
                setBasyoValue(setTag, getValue("西側境界平面直角座標", currentTempLine, fileStream), basyoCount)

            End If
            If currentTempLine.IndexOf("東側境界平面直角座標") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/eastBoundCoordinate"
                setBasyoValue(setTag, getValue("東側境界平面直角座標", currentTempLine, fileStream), basyoCount)

            End If
            If currentTempLine.IndexOf("北側境界平面直角座標") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/northBoundCoordinate"
                setBasyoValue(setTag, getValue("北側境界平面直角座標", currentTempLine, fileStream), basyoCount)

            End If
            If currentTempLine.IndexOf("南側境界平面直角座標") <> -1 Then
                setTag = "MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/southBoundCoordinate"
                setBasyoValue(setTag, getValue("南側境界平面直角座標", currentTempLine, fileStream), basyoCount)

            End If

            If currentTempLine.IndexOf("</場所情報>") <> -1 Then
                Exit Do
            End If
            currentTempLine = fileStream.ReadLine
        Loop
    End Sub

    ''' <summary>
    ''' Finds the item definition for the full tag and uses its groupTag to select every repeated
    ''' group node. It then takes the count-th node, counting from 1, and writes to the child path
    ''' that is left after removing "MD_Metadata/" + groupTag + "/" from setTag. For example, with
    ''' count 3 and only two group nodes, nothing is written.
    ''' </summary>
    Private Sub setBasyoValue(ByRef setTag As String, ByVal setValue As String, ByVal count As Integer)
        Dim xmlDef As initData
        xmlDef = _initializer.getInitDataKeyIsTagName(setTag)
        ' Any failure inside this block, such as a missing child node, is swallowed, and the value
        ' is silently dropped.
        Try
            Dim nodeList As XmlNodeList = _xmlDoc.xmlDoc.SelectNodes(_xmlDoc.getTagWithPrefix("MD_Metadata/" & xmlDef.groupTag), _xmlDoc.namespaceManager)
            If nodeList.Count > (count - 1) Then
                nodeList(count - 1).SelectSingleNode(_xmlDoc.getTagWithPrefix(setTag.Substring(("MD_Metadata/" & xmlDef.groupTag).Length + 1)), _xmlDoc.namespaceManager).InnerText = setValue
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Collects the advice number and three possible title values across the whole block. It writes
    ''' them only after the closing marker, so the title precedence below is applied once.
    ''' </summary>
    Private Sub setKisoJyoho(ByVal currentLine As String, ByRef fileStream As StreamReader)
        Dim currentTempLine As String
        currentTempLine = currentLine
        Dim jyoNo As String = ""
        Dim sagyoukitei As String = ""
        Dim SeihinShiyoushonmei As String = ""
        Dim SagyoukiteiOrSeihinShiyoushonmei As String = ""
        Dim setTag As String
        Do Until fileStream.EndOfStream
            If currentTempLine.IndexOf("助言番号") <> -1 Then
                jyoNo = getValue("助言番号", currentTempLine, fileStream)

            End If
            ' The combined label contains both shorter labels, so it must be tested first.
            ' Otherwise getValue would look for the shorter tag, which is absent from this line,
            ' and read ahead through later lines.
            If currentTempLine.IndexOf("製品仕様書名または作業規程名") <> -1 Then
                SagyoukiteiOrSeihinShiyoushonmei = getValue("製品仕様書名または作業規程名", currentTempLine, fileStream)
            ElseIf currentTempLine.IndexOf("作業規程名") <> -1 Then
                sagyoukitei = getValue("作業規程名", currentTempLine, fileStream)
            ElseIf currentTempLine.IndexOf("製品仕様書名") <> -1 Then
                SeihinShiyoushonmei = getValue("製品仕様書名", currentTempLine, fileStream)
            End If
            If currentTempLine.IndexOf("</基礎情報>") <> -1 Then
                Exit Do
            End If
            currentTempLine = fileStream.ReadLine
        Loop
        ' An empty value is skipped, so the node keeps whatever it held before.
        If jyoNo <> "" Then
            setTag = "MD_Metadata/fileIdentifier"
            setValue(setTag, jyoNo)
        End If
        ' Only one title is written, in this order of precedence: work-rule name, then
        ' product-specification name, then the combined label.
        If sagyoukitei <> "" Then
            setTag = "MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title"
            setValue(setTag, sagyoukitei)
        ElseIf SeihinShiyoushonmei <> "" Then
            setTag = "MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title"
            setValue(setTag, SeihinShiyoushonmei)
        ElseIf SagyoukiteiOrSeihinShiyoushonmei <> "" Then
            setTag = "MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title"
            setValue(setTag, SagyoukiteiOrSeihinShiyoushonmei)
        End If


    End Sub

    ''' <summary>
    ''' Adds namespace prefixes to the path and sets InnerText on the first matching node. If
    ''' nothing matches, nothing is written, and errors raised while selecting or setting are
    ''' swallowed.
    ''' </summary>
    Private Sub setValue(ByRef setTag As String, ByVal setValue As String)

        Dim ValueXPath As String = _xmlDoc.getTagWithPrefix(setTag)

        Try
            Dim xmlNode As XmlNode = _xmlDoc.xmlDoc.SelectSingleNode(ValueXPath, _xmlDoc.namespaceManager)
            If Not xmlNode Is Nothing Then
                xmlNode.InnerText = setValue

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the text between &lt;getTag&gt; and &lt;/getTag&gt;. If the opening tag is not on
    ''' the current line, lines are read until it or a closing tag appears. currentLine is updated
    ''' to each line read, so the caller resumes from the line that holds the closing tag. Reaching
    ''' end of stream returns "".
    ''' </summary>
    Private Function getValue(ByVal getTag As String, ByRef currentLine As String, ByRef fileStream As StreamReader) As String
        Dim currentTempLine As String = currentLine
        Dim startIndex As Integer = -1
        Dim isStartFound As Boolean
        Dim retStr As String = ""
        Dim endIndex As Integer = -1
        Do Until fileStream.EndOfStream
            If currentTempLine.IndexOf("<" & getTag & ">") <> -1 Then
                startIndex = currentTempLine.IndexOf("<" & getTag & ">") + ("<" & getTag & ">").Length
                isStartFound = True
            End If
            ' Single-line case. For "<解像度>0.5</解像度>", startIndex is 5 and the closing tag is at 8,
            ' so Substring(5, 3) gives "0.5".
            If startIndex <> -1 Then
                If isStartFound = True Then
                    If currentTempLine.IndexOf("</" & getTag & ">") <> -1 Then
                        retStr = currentTempLine.Substring(startIndex, currentTempLine.IndexOf("</" & getTag & ">") - startIndex)
                        getValue = retStr
                        Exit Function
                    End If

                End If
            End If
            ' Multi-line case. For lines "<t>ab", "cd" and "ef</t>", the text is built as "ab",
            ' then "abcd", then "abcdef". Line breaks are not kept.
            If startIndex <> -1 Then
                If isStartFound = True Then
                    retStr = currentTempLine.Substring(startIndex)
                    isStartFound = False
                ElseIf currentTempLine.IndexOf("</" & getTag & ">") <> -1 Then
                    retStr = retStr & currentTempLine.Substring(0, currentTempLine.IndexOf("</" & getTag & ">"))
                    getValue = retStr
                    Exit Function
                Else
                    retStr = retStr & currentTempLine

                End If

            End If
            ' A closing tag found before any opening tag returns the empty retStr.
            If currentTempLine.IndexOf("</" & getTag & ">") <> -1 Then
                endIndex = currentTempLine.IndexOf("</" & getTag & ">")
                getValue = retStr
                Exit Function

            End If

            currentTempLine = fileStream.ReadLine
            currentLine = currentTempLine
        Loop
        getValue = ""
    End Function

End Class
