' Builds one message-replacement rule from a line of text that is already split into columns.
' Column 0 is the message type, and column 1 chooses the replace mode from one of three Japanese
' labels. Column 2 is the text to find and column 3 is its replacement. For the regular-expression
' mode the find text is also compiled into a Regex; the other modes leave Regex as Nothing.
Imports System.Text.RegularExpressions

Public Class MessageRepracingRule
    Private _MessageType As String
    Private _RplaceMode As RplaceModeEnum
    Private _BeforeText As String
    Private _AfterText As String
    Private _Regex As Regex
    Property MessageType As String
        Get
            Return _MessageType
        End Get
        Set(ByVal value As String)
            _MessageType = value
        End Set
    End Property
    Property RplaceMode As RplaceModeEnum
        Get
            Return _RplaceMode
        End Get
        Set(ByVal value As RplaceModeEnum)
            _RplaceMode = value
        End Set
    End Property
    Property BeforeText As String
        Get
            Return _BeforeText
        End Get
        Set(ByVal value As String)
            _BeforeText = value
        End Set
    End Property
    Property AfterText As String
        Get
            Return _AfterText
        End Get
        Set(ByVal value As String)
            _AfterText = value
        End Set
    End Property

    Property Regex As Regex
        Get
            Return _Regex
        End Get
        Set(ByVal value As Regex)
            _Regex = value
        End Set
    End Property

    ''' <summary>
    ''' valueLine needs at least four elements, or the reads of index 2 or 3 throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Sub New(ByVal valueLine() As String)
        Dim rplaceModeenumn As RplaceModeEnum = RplaceModeEnum.None
        Dim regx As Regex = Nothing
        ' An unrecognised label leaves the mode as None and builds no Regex. BeforeText is stored
        ' as-is in every mode, so the regex mode keeps both the pattern string and its compiled
        ' form.
        Select Case valueLine(1)
            Case "全文置換"
                rplaceModeenumn = RplaceModeEnum.FullString
            Case "部分文字列置換"
                rplaceModeenumn = RplaceModeEnum.SubString
            Case "正規表現置換"
                rplaceModeenumn = RplaceModeEnum.Rgex
                ' An invalid pattern throws ArgumentException here, before any property has been
                ' assigned.
                regx = New Regex(valueLine(2), RegexOptions.Compiled)
        End Select
        MessageType = valueLine(0)
        RplaceMode = rplaceModeenumn
        BeforeText = valueLine(2)
        AfterText = valueLine(3)
        Regex = regx
    End Sub



End Class
