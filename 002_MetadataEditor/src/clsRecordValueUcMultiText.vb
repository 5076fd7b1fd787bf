''' <summary>
''' Copies the row strings of a ucMultiText into a list, keeping their order, after the base
''' handling. compare requires the same control object, the same row count, and equal strings at
''' every position, so reordered rows count as a difference.
''' </summary>
Public Class clsRecordValueUcMultiText
    Inherits clsRecordValue

    Private _ValueList As IList(Of String) = New List(Of String)()

    Public ReadOnly Property Values() As IList(Of String)
        Get
            Return _ValueList
        End Get
    End Property


    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucMultiText Then

            Dim mt As ucMultiText = CType(targetControl, ucMultiText)

            ' Rows are appended to whatever the list already holds, so the stored order follows
            ' RowDatas from index 0 upward.
            For i As Integer = 0 To mt.RowDatas.Count - 1
                _ValueList.Add(mt.RowDatas(i))
            Next

        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcMultiText Then
            Return False
        End If

        If currentUcControl Is recordValue.currentUcControl Then

            ' The count check comes first, so the indexed loop below never reads past the end of
            ' the other record's list.
            If _ValueList.Count <> CType(recordValue, clsRecordValueUcMultiText).Values.Count Then
                Return False
            End If

            For i As Integer = 0 To _ValueList.Count - 1
                If _ValueList(i) <> CType(recordValue, clsRecordValueUcMultiText).Values(i) Then
                    Return False
                End If
            Next

            Return True

        End If

        Return False

    End Function

End Class
