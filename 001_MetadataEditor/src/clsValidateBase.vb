''' <summary>
''' Base for validators. Subclasses implement Validate and report through ResultString, and
''' isDefault is a flag that defaults to False.
''' </summary>
Public MustInherit Class clsValidateBase

    Private _resultString As String
    Private _isDefault As Boolean = False

    Public MustOverride Sub Validate()
    Property isDefault As Boolean
        Get
            Return _isDefault
        End Get
        Set(ByVal value As Boolean)
            _isDefault = value
        End Set
    End Property

    ''' <summary>
    '''  内部変数(_resultString)のプロパティ(Get, Set)
    ''' </summary>
    Property ResultString As String
        Get
            Return _resultString
        End Get
        Set(ByVal value As String)
            _resultString = value
        End Set
    End Property
End Class
