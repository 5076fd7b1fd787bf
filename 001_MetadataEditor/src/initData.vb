''' <summary>
''' Holds one item definition taken from a split line. Columns are assigned by position: 0 number, 1
''' required flag, 2 Japanese tag, 3 name, 4 initial value, 5 description, 6 XML path, 7 code file,
''' 8 enabled, 9 and 10 parent control and selection file. A shorter line leaves the remaining
''' fields at their defaults. A leading "メタデータ" or "MD_Metadata" is removed together with the one
''' character after it. Column 8 disables the item only for "false" in any letter case, and column 1
''' leaves mustPictureVisible Nothing unless it holds one of the two labels. groupTag comes from
''' xmlDoc.getGroupTag, which is passed the stripped path.
''' </summary>
Public Class initData
    Public Property parentControlNo As String = ""
    Public Property parentSelectFileName As String = ""
    Public Property no() As String
        Get
            Return _NO
        End Get
        Set(ByVal Value As String)
            _NO = Value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Value As String)
            _Name = Value
        End Set
    End Property
    Public Property xmlTagJapanese() As String
        Get
            Return _XMLTagJapanese
        End Get
        Set(ByVal Value As String)
            _XMLTagJapanese = Value
        End Set
    End Property
    Public Property initValue() As String
        Get
            Return _initValue
        End Get
        Set(ByVal Value As String)
            _initValue = Value
        End Set
    End Property
    Public Property description() As String
        Get
            Return _Description
        End Get
        Set(ByVal Value As String)
            _Description = Value
        End Set
    End Property
    Public Property xmlTag() As String
        Get
            Return _XMLTag
        End Get
        Set(ByVal Value As String)
            _XMLTag = Value
        End Set
    End Property
    Public Property codeFile() As String
        Get
            Return _codeFile
        End Get
        Set(ByVal Value As String)
            _codeFile = Value
        End Set
    End Property
    Public Property groupTag() As String
        Get
            Return _groupTag
        End Get
        Set(ByVal Value As String)
            _groupTag = Value
        End Set
    End Property
    Public Property enabeld() As Boolean
        Get
            Return _enabeld
        End Get
        Set(ByVal Value As Boolean)
            _enabeld = Value
        End Set
    End Property
    Public Property groupCount() As Integer
        Get
            Return _groupCount
        End Get
        Set(ByVal Value As Integer)
            _groupCount = Value
        End Set
    End Property
    Public Property mustPictureVisible() As Boolean?
        Get
            Return _mustPictureVisible
        End Get
        Set(ByVal Value As Boolean?)
            _mustPictureVisible = Value
        End Set
    End Property
    Private _NO As String = ""
    Private _Name As String = ""
    Private _XMLTagJapanese As String = ""
    Private _initValue As String = ""
    Private _Description As String = ""
    Private _XMLTag As String = ""
    Private _codeFile As String = ""
    Private _groupTag As String = ""
    Private _enabeld As Boolean = True
    Private _groupCount As Integer
    Private _mustPictureVisible As Boolean?


    Public Sub New(ByVal valueLine() As String, ByRef xmlDoc As clsXmlDocment)
        For index As Integer = 0 To valueLine.GetUpperBound(0)
            Select Case index
                Case 0
                    _NO = valueLine(index)
                Case 1
                    If valueLine(index).Trim = "必須" Then
                        mustPictureVisible = True
                    ElseIf valueLine(index).Trim = "任意" Then
                        mustPictureVisible = False
                    End If
                Case 2
                    If valueLine(index).StartsWith("メタデータ") = True Then
                        _XMLTagJapanese = valueLine(index).Substring("メタデータ".Length + 1)
                    Else
                        _XMLTagJapanese = valueLine(index)
                    End If
                Case 3
                    _Name = valueLine(index)
                Case 4
                    _initValue = valueLine(index)
                Case 5
                    _Description = valueLine(index)
                Case 6
                    If valueLine(index).StartsWith("MD_Metadata") Then
                        _XMLTag = valueLine(index).Substring("MD_Metadata".Length + 1)
                    Else
                        _XMLTag = valueLine(index)
                    End If
                Case 7
                    _codeFile = valueLine(index)
                Case 8
                    If valueLine(index).ToUpper = "FALSE" Then
                        _enabeld = False
                    Else
                        _enabeld = True
                    End If
                Case 9
                    _parentControlNo = valueLine(index)
                Case 10
                    _parentSelectFileName = valueLine(index)
            End Select
        Next
        _groupTag = xmlDoc.getGroupTag(_XMLTag, _groupCount)
    End Sub

End Class
