''' <summary>
''' Turns the year, month and day boxes of a ucDate into one Date after the base handling. compare
''' matches two records that refer to the same control object and hold the same Date.
''' </summary>
Public Class clsRecordValueUcDateOnly
    Inherits clsRecordValue

    Private _date As Date

    Public ReadOnly Property dateValue() As Date
        Get
            Return _date
        End Get
    End Property

    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        Dim tmpDate As Date

        ' The fields are joined with slashes in year/month/day order and parsed with the current
        ' culture. A target that is not a ucDate leaves the stored date unchanged.
        If TypeOf targetControl Is ucDate AndAlso Date.TryParse(CType(targetControl, ucDate).txtYear.Text & "/" & CType(targetControl, ucDate).txtMonth.Text & "/" & CType(targetControl, ucDate).txtDay.Text, tmpDate) Then
            _date = tmpDate
        ElseIf TypeOf targetControl Is ucDate Then
            ' Every failed parse stores Date.MinValue, so two records holding unparseable entries
            ' compare as equal.
            _date = Date.MinValue
        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcDateOnly Then
            Return False
        End If

        If currentUcControl Is recordValue.currentUcControl AndAlso _date = CType(recordValue, clsRecordValueUcDateOnly).dateValue Then
            Return True
        Else
            Return False
        End If

    End Function


End Class
