Imports System.IO
Imports System.Reflection
Imports System.Text
Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' Reads the field definitions (format.csv), the code lists of the CODE folder and the message
''' rules beside the assembly. Every file is UTF-8 CSV whose first line is a header.
''' </summary>
Public Class clsInitializer
    Private Const CNST_MESSAGE_RULE_FILENAME As String = "MessageRepracingRule.csv"

    Protected _initDatas As IDictionary(Of String, initData) = New Dictionary(Of String, initData)
    Private _messageRules As IList(Of MessageRepracingRule) = New List(Of MessageRepracingRule)
    Private _isInitialized As Boolean = False

    Public Sub New()
        Try
            Dim templateDoc As New clsXmlDocment(Me)
            If templateDoc.isInitialized = False Then Return
            For Each line In readCsv(My.Settings.FormatCsvFileName)
                _initDatas.Add(line(0), New initData(line, templateDoc))
            Next
            For Each line In readCsv(CNST_MESSAGE_RULE_FILENAME)
                _messageRules.Add(New MessageRepracingRule(line))
            Next
            _isInitialized = True
        Catch ex As Exception
            _isInitialized = False
        End Try
    End Sub

    Public ReadOnly Property isInitialized() As Boolean
        Get
            Return _isInitialized
        End Get
    End Property

    ''' <summary>
    ''' The definition whose xmlTag is tag, with a leading "MD_Metadata/" taken off as initData does;
    ''' Nothing when none has it.
    ''' </summary>
    Public Function getInitDataKeyIsTagName(ByVal tag As String) As initData
        If tag.StartsWith(clsXmlDocment.CNST_ROOTNODE & "/") Then
            tag = tag.Substring(clsXmlDocment.CNST_ROOTNODE.Length + 1)
        End If
        For Each item In _initDatas.Values
            If item.xmlTag = tag Then Return item
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A code list file holds "code,value" lines; a line with only a value gives a Code without a
    ''' code. No file name gives Nothing, so the control keeps its own items.
    ''' </summary>
    Public Function createCodeList(ByVal codeFile As String) As IList(Of Code)
        If codeFile = "" Then Return Nothing
        Dim codeList As IList(Of Code) = New List(Of Code)
        For Each line In readCsv(My.Settings.CodeFolderName & "\" & codeFile)
            If line.Length = 1 Then
                codeList.Add(New Code(line(0)))
            Else
                codeList.Add(New Code(line(0), line(1)))
            End If
        Next
        Return codeList
    End Function

    ''' <summary>
    ''' A parent select file holds "parent value,dependent value" lines.
    ''' </summary>
    Public Function createParentValueList(ByVal fileName As String) As IDictionary(Of String, String)
        Dim values As IDictionary(Of String, String) = New Dictionary(Of String, String)
        If fileName = "" Then Return values
        For Each line In readCsv(My.Settings.CodeFolderName & "\" & fileName)
            values(line(0)) = line(1)
        Next
        Return values
    End Function

    ''' <summary>
    ''' Applies the rules of messageType in file order: a whole-message rule replaces a message equal
    ''' to its before text, a substring rule replaces each occurrence, a regular-expression rule
    ''' replaces each match (the after text may use $1 and the like).
    ''' </summary>
    Public Function replaceMessage(ByVal messageType As String, ByVal message As String) As String
        For Each rule In _messageRules
            If rule.MessageType <> messageType Then Continue For
            Select Case rule.RplaceMode
                Case RplaceModeEnum.FullString
                    If message = rule.BeforeText Then message = rule.AfterText
                Case RplaceModeEnum.SubString
                    message = message.Replace(rule.BeforeText, rule.AfterText)
                Case RplaceModeEnum.Rgex
                    message = rule.Regex.Replace(message, rule.AfterText)
            End Select
        Next
        Return message
    End Function

    Private Function readCsv(ByVal fileName As String) As IList(Of String())
        Return readCsvFile(Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location) & "\" & fileName)
    End Function

    ''' <summary>
    ''' The rows after the header line of a UTF-8 CSV file; quoted fields may hold commas, quotes and
    ''' line breaks.
    ''' </summary>
    Friend Shared Function readCsvFile(ByVal filePath As String) As IList(Of String())
        Dim lines As IList(Of String()) = New List(Of String())
        Using parser As New TextFieldParser(filePath, Encoding.UTF8)
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            parser.TrimWhiteSpace = False
            parser.ReadLine()
            While Not parser.EndOfData
                lines.Add(parser.ReadFields())
            End While
        End Using
        Return lines
    End Function
End Class
