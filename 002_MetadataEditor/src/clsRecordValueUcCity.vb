''' <summary>
''' Holds the text of a ucCity control's text box after the base handling. compare treats two
''' records as equal only when both refer to the same control object and hold the same text.
''' </summary>
Public Class clsRecordValueUcCity
    Inherits clsRecordValue

    Private _textValue As String

    Public ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property

    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucCity Then
            _textValue = CType(targetControl, ucCity).txtText.Text
        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcCity Then
            Return False
        End If

        ' VB string equality treats Nothing and an empty string as equal, so a record with no text
        ' read matches one holding blank text.
        If currentUcControl Is recordValue.currentUcControl AndAlso _textValue = CType(recordValue, clsRecordValueUcCity).textValue Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
