' Checks the document in xmlDoc against its schema set. It saves a cleaned copy to a temporary
' .xml file and reads that file back through a validating XmlReader. Each error event adds one
' line, passed through the initializer's message replacement, to ResultString.
Imports System.Xml
Imports System.Xml.Schema
Imports System.IO

Public Class clsXMLValidater
    Inherits clsValidateBase


    Private _xmlDoc As clsXmlDocment
    Private _xmlReader As XmlReader


    ''' <summary>
    '''  スキーマチェックの結果をメッセージに反映する時置換するメッセージタイプ名
    ''' </summary>
    Protected Shared ReadOnly CNST_SCHEME_CHCEK_RESULT_REPLACING_TARGET As String = "XmlSchemeCheckResult"

    ''' <summary>
    ''' デフォルト・コンストラクタ(isDefault=Falseにする)
    ''' </summary>
    Sub New()
        isDefault = False
    End Sub
    Property xmlDoc As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
    End Property


    ''' <summary>
    ''' When xmlDoc is Nothing, nothing runs and ResultString keeps its previous content.
    ''' </summary>
    Public Overrides Sub Validate()
        If _xmlDoc IsNot Nothing Then
            Dim xmlReaderSettings As New XmlReaderSettings
            xmlReaderSettings.ConformanceLevel = ConformanceLevel.Document
            xmlReaderSettings.IgnoreWhitespace = True
            xmlReaderSettings.IgnoreComments = True
            xmlReaderSettings.ValidationType = ValidationType.Schema
            xmlReaderSettings.Schemas = _xmlDoc.schemaSet
            AddHandler xmlReaderSettings.ValidationEventHandler, AddressOf ValidationCallBack

            ' GetTempFileName creates an empty file. That file is deleted and the name with ".xml"
            ' added is used instead, and the .xml file is deleted after reading.
            Dim tempFileName As String = Path.GetTempFileName()
            File.Delete(tempFileName)
            Dim tempFileName2 As String = tempFileName & ".xml"
            _xmlDoc.getCleanXmlDoc.Save(tempFileName2)

            _xmlReader = XmlReader.Create(tempFileName2, xmlReaderSettings)
            ' Cleared before reading, because the callback appends to it.
            ResultString = ""
            ' The empty loop drives the reader to the end, and validation events are raised during
            ' Read.
            Do
            Loop While _xmlReader.Read()
            _xmlReader.Close()
            File.Delete(tempFileName2)

        End If
    End Sub


    Private Sub ValidationCallBack(ByVal sender As Object, ByVal e As ValidationEventArgs)


        ' Warnings are ignored. Each error message is rewritten using the replacement rules for
        ' message type "XmlSchemeCheckResult".
        If e.Severity = XmlSeverityType.Error Then
            ResultString = ResultString & xmlDoc.initializer.replaceMessage(CNST_SCHEME_CHCEK_RESULT_REPLACING_TARGET, e.Message) & System.Environment.NewLine
        End If

    End Sub

End Class
