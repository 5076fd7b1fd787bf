''' <summary>
''' Records which items of a ucCheckedListBox are ticked, stored as item indexes, so that two
''' snapshots can be compared. setControlValue runs the base handling first and then reads the
''' ticks. compare only matches records that refer to the same control object.
''' </summary>
Public Class clsRecordValueUcCheckedListBox
    Inherits clsRecordValue

    Private _checkNo As IList(Of Integer) = New List(Of Integer)()

    Public ReadOnly Property CheckNo() As IList(Of Integer)
        Get
            Return _checkNo
        End Get
    End Property


    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucCheckedListBox Then

            Dim cc As CheckedListBox = CType(targetControl, ucCheckedListBox).clbList

            ' Indexes are appended in ascending order. For example, items 0 and 2 ticked out of
            ' four adds 0 and 2.
            For i As Integer = 0 To cc.Items.Count - 1
                If cc.GetItemChecked(i) Then
                    _checkNo.Add(i)
                End If
            Next


        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcCheckedListBox Then
            Return False
        End If

        If currentUcControl Is recordValue.currentUcControl Then
            If _checkNo.Count <> CType(recordValue, clsRecordValueUcCheckedListBox).CheckNo.Count Then
                Return False
            End If
            ' Each index held here is tested against that control's current ticks, not against the
            ' other record's stored list. With equal counts, every listed index must still be
            ' ticked.
            Dim cc As CheckedListBox = CType(recordValue.currentUcControl, ucCheckedListBox).clbList
            For Each No As Integer In _checkNo
                If cc.GetItemChecked(No) = False Then
                    Return False
                End If
            Next
            Return True
        Else
            Return False
        End If

    End Function

End Class
