''' <summary>
''' Stores the raw text of a ucNumberText box after the base handling. compare matches records that
''' refer to the same control object and whose text is equal.
''' </summary>
Public Class clsRecordValueUcNumberText
    Inherits clsRecordValue

    Private _textValue As String

    Public ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property


    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucNumberText Then
            _textValue = CType(targetControl, ucNumberText).txtText.Text
        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcNumberText Then
            Return False
        End If

        ' The comparison is on text, not numeric value. For example, "007" and "7" differ, while
        ' Nothing and "" are equal under VB string rules.
        If currentUcControl Is recordValue.currentUcControl AndAlso _textValue = CType(recordValue, clsRecordValueUcNumberText).textValue Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
