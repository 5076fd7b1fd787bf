''' <summary>
''' Keeps the Text of a ucComboBox's combo, which covers both typed and selected entries, after the
''' base handling. compare reports equality only when both records refer to the same control object
''' and the texts match.
''' </summary>
Public Class clsRecordValueUcCombo
    Inherits clsRecordValue

    Private _textValue As String

    Public ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property


    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucComboBox Then
            _textValue = CType(targetControl, ucComboBox).cmbCombo.Text
        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcCombo Then
            Return False
        End If

        ' With VB string comparison, a Nothing value and "" count as equal, so an unread record
        ' equals a blank one.
        If currentUcControl Is recordValue.currentUcControl AndAlso _textValue = CType(recordValue, clsRecordValueUcCombo).textValue Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
