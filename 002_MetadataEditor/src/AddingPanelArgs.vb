' Event arguments that hand listeners a dictionary of AddingPanel entries, each keyed by a string.
Option Strict On
Option Explicit On

Public Class AddingPanelArgs
    Inherits EventArgs

    Private _AddingPanels As IDictionary(Of String, AddingPanel)
    Public Property AddingPanels() As IDictionary(Of String, AddingPanel)
        Get
            Return _AddingPanels
        End Get
        Set(value As IDictionary(Of String, AddingPanel))
            _AddingPanels = value
        End Set
    End Property
End Class
