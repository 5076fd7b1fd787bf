''' <summary>
''' Holds the control whose value another control depends on, together with a string-to-string map;
''' setDependentControl in clsPanelsInitializer fills both and attaches the instance to a dependent
''' ucComboBox or ucDate.
''' </summary>
Public Class DependentParentValue
    Private _parentControl As ucControlCommon
    Public Property parentControl() As ucControlCommon
        Get
            Return _parentControl
        End Get
        Set(ByVal value As ucControlCommon)
            _parentControl = value
        End Set
    End Property

    Private _values As IDictionary(Of String, String)
    Public Property values() As IDictionary(Of String, String)
        Get
            Return _values
        End Get
        Set(ByVal value As IDictionary(Of String, String))
            _values = value
        End Set
    End Property


End Class
