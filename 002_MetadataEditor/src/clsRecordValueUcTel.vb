''' <summary>
''' Captures the text of a ucTel control's text box after the base handling. compare returns True
''' only when both records refer to the same control object and carry the same text.
''' </summary>
Public Class clsRecordValueUcTel
    Inherits clsRecordValue

    Private _textValue As String

    Public ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property


    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucTel Then
            _textValue = CType(targetControl, ucTel).txtText.Text
        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcTel Then
            Return False
        End If

        ' Equality is on the text exactly as typed, and VB treats Nothing and an empty string as
        ' equal here.
        If currentUcControl Is recordValue.currentUcControl AndAlso _textValue = CType(recordValue, clsRecordValueUcTel).textValue Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
