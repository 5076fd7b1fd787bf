''' <summary>
''' Holds a pair of strings, a code and a value. The one-argument constructor sets only the value
''' and leaves the code Nothing; the two-argument constructor sets both.
''' </summary>
Public Class Code
    Public Sub New(ByVal value As String)
        _value = value
    End Sub
    Public Sub New(ByVal code As String, ByVal value As String)
        _code = code
        _value = value
    End Sub
    Public Property code() As String
        Get
            Return _code
        End Get
        Set(ByVal Value As String)
            _code = Value
        End Set
    End Property
    Public Property value() As String
        Get
            Return _value
        End Get
        Set(ByVal Value As String)
            _value = Value
        End Set
    End Property
    Dim _code As String
    Dim _value As String
End Class
