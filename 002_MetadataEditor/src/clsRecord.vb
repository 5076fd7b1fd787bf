''' <summary>
''' Keeps an undo/redo history of edits made in the input controls of a frm1 form. An edit is
''' captured in two steps: setStartValue snapshots a control's value into a pending
''' clsRecordValueSet, then SaveValue or setEndValue snapshots it again. If the value changed, the
''' pair is stored after the cursor and any redo entries past the cursor are dropped. undo writes
''' back a pair's start value and redo its end value, after switching the form's panel, tree node
''' and tab so that the control is visible. The clsRecordValue subclasses hold one snapshot per
''' control type, and only the control types listed in getValue are recorded.
''' </summary>
Public Class clsRecord

    Private _form As frm1
    Private _valueList As IList(Of clsRecordValueSet) = New List(Of clsRecordValueSet)
    Private _currentValueSet As clsRecordValueSet
    ''' <summary>
    ''' Index of the last applied entry. A value of -1 means nothing is left to undo, and Count - 1
    ''' means nothing is left to redo.
    ''' </summary>
    Private _currentListPoint As Integer = -1
    ''' <summary>
    ''' True while undo or redo writes values into controls, so recording calls made during that
    ''' time are ignored.
    ''' </summary>
    Private _isUndoRedo As Boolean

    ''' <summary>
    ''' Largest number of entries kept; storing an eleventh entry drops the oldest.
    ''' </summary>
    Private Const CNST_MAX_COUNT As Integer = 10


    Public Sub New(targetForm As frm1)

        _form = targetForm

    End Sub

    ''' <summary>
    ''' Raised each time a new entry is stored.
    ''' </summary>
    Public Event GetRecord()

    Public ReadOnly Property startValue() As clsRecordValue
        Get
            If _currentValueSet IsNot Nothing Then
                Return _currentValueSet.startValue
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property endValue() As clsRecordValue
        Get
            If _currentValueSet IsNot Nothing Then
                Return _currentValueSet.endValue
            Else
                Return Nothing
            End If
        End Get
    End Property


    ''' <summary>
    ''' True when no entry remains to undo.
    ''' </summary>
    Public Function isFirst() As Boolean
        If _currentListPoint = -1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' True when the cursor is on the newest entry. This includes the empty case, where -1 + 1
    ''' equals a Count of 0.
    ''' </summary>
    Public Function isLast() As Boolean
        If _currentListPoint + 1 = _valueList.Count Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub clear()
        _currentListPoint = -1
        _currentValueSet = Nothing
        _valueList = Nothing
        _valueList = New List(Of clsRecordValueSet)
    End Sub

    Public Function hasRecord() As Boolean
        If _valueList.Count <> 0 Then
            Return True
        Else
            Return False
        End If


    End Function

    ''' <summary>
    ''' Starts a pending edit for the control. An unsupported control type leaves a pending set with
    ''' no start value, which SaveValue and setEndValue then ignore.
    ''' </summary>
    Public Sub setStartValue(ByRef targetControl As Control)
        If _isUndoRedo = True Then Exit Sub
        _currentValueSet = New clsRecordValueSet
        Dim _value As clsRecordValue = getValue(targetControl)
        If _value Is Nothing Then Exit Sub
        _value.setControlValue(targetControl)
        _currentValueSet.startValue = _value
    End Sub

    ''' <summary>
    ''' Closes the pending edit on the control it started from and immediately starts a new one on
    ''' the same control, so consecutive changes to one control become separate entries.
    ''' </summary>
    Public Sub SaveValue()
        If _isUndoRedo = True Then Exit Sub
        If _currentValueSet Is Nothing Then Exit Sub
        If _currentValueSet.startValue Is Nothing Then Exit Sub
        Dim _targetControl As Control = _currentValueSet.startValue.currentUcControl
        Dim _endValue As clsRecordValue = getValue(_targetControl)
        If _endValue IsNot Nothing Then
            _endValue.setControlValue(_targetControl)
        End If
        If _endValue IsNot Nothing Then
            ' Only a real change is stored; compare returns True when both the control and the
            ' value match the start snapshot.
            If _endValue.compare(_currentValueSet.startValue) = False Then
                _currentValueSet.endValue = _endValue
                ' Removes redo entries after the cursor. For example, with 5 entries and the
                ' cursor at 2, entries 4 and 3 are removed before the new entry is appended as
                ' index 3.
                For i As Integer = _valueList.Count - 1 To _currentListPoint + 1 Step -1
                    _valueList.RemoveAt(i)
                Next
                _valueList.Add(_currentValueSet)
                _currentListPoint = _valueList.Count - 1
                RaiseEvent GetRecord()
            End If
        End If

        _currentValueSet = Nothing

        ' Shifts every entry one place left and removes the last slot, which drops the oldest
        ' entry. For example, 11 entries with the cursor at 10 become 10 entries with the cursor
        ' at 9.
        If _valueList.Count > CNST_MAX_COUNT Then
            For index As Integer = 1 To _valueList.Count - 1
                _valueList.Item(index - 1) = _valueList.Item(index)
            Next
            _valueList.RemoveAt(_valueList.Count - 1)
            _currentListPoint -= 1
        End If
        setStartValue(_targetControl)


    End Sub
    ''' <summary>
    ''' Works like SaveValue, but takes the control from the caller and does not start a new pending
    ''' edit afterwards.
    ''' </summary>
    Public Sub setEndValue(ByRef targetControl As Control)
        If _isUndoRedo = True Then Exit Sub
        If _currentValueSet Is Nothing Then Exit Sub
        If _currentValueSet.startValue Is Nothing Then Exit Sub
        Dim _endValue As clsRecordValue = getValue(targetControl)
        If _endValue IsNot Nothing Then
            _endValue.setControlValue(targetControl)
        End If
        If _endValue IsNot Nothing Then
            If _endValue.compare(_currentValueSet.startValue) = False Then
                _currentValueSet.endValue = _endValue
                For i As Integer = _valueList.Count - 1 To _currentListPoint + 1 Step -1
                    _valueList.RemoveAt(i)
                Next
                _valueList.Add(_currentValueSet)
                _currentListPoint = _valueList.Count - 1
                RaiseEvent GetRecord()
            End If
        End If

        _currentValueSet = Nothing

        If _valueList.Count > CNST_MAX_COUNT Then
            For index As Integer = 1 To _valueList.Count - 1
                _valueList.Item(index - 1) = _valueList.Item(index)
            Next
            _valueList.RemoveAt(_valueList.Count - 1)
            _currentListPoint -= 1
        End If
    End Sub

    ''' <summary>
    ''' Restores the start value of the entry at the cursor, then moves the cursor back. ChangePanel
    ''' runs after the decrement, so it shows the panel of the new current entry and does nothing
    ''' once the cursor is -1. The tab is switched for the new current entry, or for entry 0 when
    ''' the history is exhausted.
    ''' </summary>
    Public Sub undo()
        If _valueList.Count = 0 Then Exit Sub
        If _currentListPoint = -1 Then Exit Sub
        _isUndoRedo = True
        setValue(_valueList.Item(_currentListPoint).startValue)
        _currentListPoint -= 1
        ChangePanel()
        If _currentListPoint <> -1 Then
            ChangeTab(_valueList.Item(_currentListPoint).startValue.currentUcControl)
            _valueList.Item(_currentListPoint).startValue.currentUcControl.Focus()
        Else
            ChangeTab(_valueList.Item(0).startValue.currentUcControl)
        End If

        ' With recording enabled again, the new current entry's end value is reapplied and a new
        ' pending edit starts from it, so the next change is compared against that state.
        _isUndoRedo = False
        If _currentListPoint = -1 Then Exit Sub
        setValue(_valueList.Item(_currentListPoint).endValue)
        setStartValue(_valueList.Item(_currentListPoint).endValue.currentUcControl)

    End Sub

    ''' <summary>
    ''' Moves the cursor forward, shows the entry's panel and tab, and applies its end value.
    ''' </summary>
    Public Sub redo()
        If _valueList.Count = 0 Or
            _valueList.Count - 1 = _currentListPoint Then Exit Sub
        _isUndoRedo = True
        _currentListPoint += 1
        ChangePanel()
        setValue(_valueList.Item(_currentListPoint).endValue)
        ChangeTab(_valueList.Item(_currentListPoint).endValue.currentUcControl)
        _valueList.Item(_currentListPoint).endValue.currentUcControl.Focus()

        _isUndoRedo = False
        ' Starts a new pending edit on the redone control, so a following edit is recorded from
        ' the redone value.
        setStartValue(_valueList.Item(_currentListPoint).endValue.currentUcControl)

    End Sub

    ''' <summary>
    ''' Climbs from the control up to the form, selecting every enclosing TabPage in its TabControl
    ''' so that nested tabs all open.
    ''' </summary>
    Private Sub ChangeTab(ByRef targetControl As ucControlCommon)
        Dim _control As Control = targetControl
        Do While _control IsNot Nothing
            If TypeOf _control Is TabPage Then
                DirectCast(DirectCast(_control, TabPage).Parent, TabControl).SelectedTab = DirectCast(_control, TabPage)
            End If
            _control = _control.Parent
        Loop
    End Sub

    ''' <summary>
    ''' Does nothing when the entry's panel is already current. For the default panel it unchecks
    ''' tsbMode and calls ChangeMode(True); for any other panel it selects the tree node whose Name
    ''' equals the panel's myName.
    ''' </summary>
    Private Sub ChangePanel()
        If _currentListPoint = -1 Then Exit Sub
        If _form._panels.CurrentPanel Is _valueList.Item(_currentListPoint).startValue.parentUcCommon Then
            Exit Sub
        End If
        If _valueList.Item(_currentListPoint).startValue.parentUcCommon Is _form._panels.DefaultPanel Then
            _form.tsbMode.Checked = False
            _form.ChangeMode(True)
            Exit Sub
        End If
        selectNodes(_form.tvNodes.Nodes)

    End Sub

    ''' <summary>
    ''' Depth-first search of the tree. Default mode is left first when the default panel is
    ''' showing. Exit Sub ends only the current recursion level, so the outer levels keep scanning
    ''' their remaining nodes.
    ''' </summary>
    Private Sub selectNodes(ByRef pNodes As TreeNodeCollection)

        For Each _node As TreeNode In pNodes
            If _node.Name = _valueList.Item(_currentListPoint).startValue.parentUcCommon.myName Then
                If _form._panels.CurrentPanel Is _form._panels.DefaultPanel Then
                    _form.tsbMode.Checked = True
                    _form.ChangeMode(False)
                End If
                _form.tvNodes.SelectedNode = _node
                Exit Sub
            End If
            selectNodes(_node.Nodes)
        Next

    End Sub

    ''' <summary>
    ''' Writes a snapshot back into its control, choosing the branch by snapshot type. For checked
    ''' lists, every item is unchecked first and then the saved indexes are checked. For dates, a
    ''' dateValue equal to Nothing clears all three boxes; otherwise month and day are padded to two
    ''' digits, so 3 becomes 03.
    ''' </summary>
    Private Sub setValue(ByRef recordValue As clsRecordValue)
        If TypeOf recordValue Is clsRecordValueUcText Then
            DirectCast(recordValue.currentUcControl, ucText).txtText.Text = DirectCast(recordValue, clsRecordValueUcText).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcCheckedListBox Then
            Dim _list As CheckedListBox = DirectCast(recordValue.currentUcControl, ucCheckedListBox).clbList
            For index As Integer = 0 To _list.Items.Count - 1
                _list.SetItemChecked(index, False)
            Next
            For Each _no As Integer In DirectCast(recordValue, clsRecordValueUcCheckedListBox).CheckNo
                _list.SetItemChecked(_no, True)
            Next
        ElseIf TypeOf recordValue Is clsRecordValueUcCombo Then
            DirectCast(recordValue.currentUcControl, ucComboBox).cmbCombo.Text = DirectCast(recordValue, clsRecordValueUcCombo).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcMultiText Then
            Dim _ucMultiText As ucMultiText = DirectCast(recordValue.currentUcControl, ucMultiText)
            For index As Integer = 0 To _ucMultiText.RowDatas.Count - 1
                _ucMultiText.RowDatas.Item(index) = DirectCast(recordValue, clsRecordValueUcMultiText).Values.Item(index)
            Next
            _ucMultiText.setRowDatasToDataGridView()
        ElseIf TypeOf recordValue Is clsRecordValueUcNumberText Then
            DirectCast(recordValue.currentUcControl, ucNumberText).txtText.Text = DirectCast(recordValue, clsRecordValueUcNumberText).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcTel Then
            DirectCast(recordValue.currentUcControl, ucTel).txtText.Text = DirectCast(recordValue, clsRecordValueUcTel).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcPolygon Then
            Dim _ucMultiText As ucPolygon = DirectCast(recordValue.currentUcControl, ucPolygon)
            _ucMultiText.RowDatasX.Clear()
            _ucMultiText.RowDatasy.Clear()
            Dim _listX As IList(Of String) = DirectCast(recordValue, clsRecordValueUcPolygon).ValuesX
            Dim _listY As IList(Of String) = DirectCast(recordValue, clsRecordValueUcPolygon).ValuesY
            For index As Integer = 0 To _listX.Count - 1
                _ucMultiText.RowDatasX.Item(index) = _listX.Item(index)
                _ucMultiText.RowDatasy.Item(index) = _listY.Item(index)
            Next
            _ucMultiText.setRowDatasToDataGridView()
        ElseIf TypeOf recordValue Is clsRecordValueUcDateOnly Then
            If DirectCast(recordValue, clsRecordValueUcDateOnly).dateValue = Nothing Then
                DirectCast(recordValue.currentUcControl, ucDate).txtYear.Text = ""
                DirectCast(recordValue.currentUcControl, ucDate).txtMonth.Text = ""
                DirectCast(recordValue.currentUcControl, ucDate).txtDay.Text = ""
            Else
                DirectCast(recordValue.currentUcControl, ucDate).txtYear.Text = DirectCast(recordValue, clsRecordValueUcDateOnly).dateValue.Year.ToString()
                DirectCast(recordValue.currentUcControl, ucDate).txtMonth.Text = DirectCast(recordValue, clsRecordValueUcDateOnly).dateValue.Month.ToString("00")
                DirectCast(recordValue.currentUcControl, ucDate).txtDay.Text = DirectCast(recordValue, clsRecordValueUcDateOnly).dateValue.Day.ToString("00")
            End If
        ElseIf TypeOf recordValue Is clsRecordValueUcCity Then
            DirectCast(recordValue.currentUcControl, ucCity).txtText.Text = DirectCast(recordValue, clsRecordValueUcCity).textValue
        End If
    End Sub

    ''' <summary>
    ''' Returns an empty snapshot of the matching subclass, or Nothing for control types that are
    ''' not recorded; the caller fills it with setControlValue. The checks run in order, so a
    ''' control matching several types gets the first match.
    ''' </summary>
    Private Function getValue(ByRef targetControl As Control) As clsRecordValue
        Dim _recordValue As clsRecordValue
        If TypeOf targetControl Is ucText Then
            _recordValue = New clsRecordValueUcText
        ElseIf TypeOf targetControl Is ucCheckedListBox Then
            _recordValue = New clsRecordValueUcCheckedListBox
        ElseIf TypeOf targetControl Is ucComboBox Then
            _recordValue = New clsRecordValueUcCombo
        ElseIf TypeOf targetControl Is ucMultiText Then
            _recordValue = New clsRecordValueUcMultiText
        ElseIf TypeOf targetControl Is ucNumberText Then
            _recordValue = New clsRecordValueUcNumberText
        ElseIf TypeOf targetControl Is ucTel Then
            _recordValue = New clsRecordValueUcTel
        ElseIf TypeOf targetControl Is ucPolygon Then
            _recordValue = New clsRecordValueUcPolygon
        ElseIf TypeOf targetControl Is ucDate Then
            _recordValue = New clsRecordValueUcDateOnly
        ElseIf TypeOf targetControl Is ucCity Then
            _recordValue = New clsRecordValueUcCity
        Else
            Return Nothing
        End If
        Return _recordValue
    End Function


End Class

''' <summary>
''' Pairs a control's value before and after one edit; endValue stays Nothing until a change is
''' stored.
''' </summary>
Public Class clsRecordValueSet

    Public Property startValue() As clsRecordValue
    Public Property endValue() As clsRecordValue


End Class

''' <summary>
''' Snapshot of one control's value, together with the control and its enclosing ucCommon panel.
''' </summary>
Public MustInherit Class clsRecordValue
    Private _ucControlCommon As ucControlCommon

    ReadOnly Property parentUcCommon() As ucCommon
    ReadOnly Property currentUcControl() As ucControlCommon
        Get
            Return _ucControlCommon
        End Get
    End Property

    Public MustOverride Function compare(ByRef recordValue As clsRecordValue) As Boolean

    ''' <summary>
    ''' Walks all ancestors. If ucCommon panels are nested, the outermost one is kept, because each
    ''' later match overwrites the earlier one.
    ''' </summary>
    Public Overridable Sub setControlValue(ByRef targetControl As Control)
        Dim _control As Control = targetControl.Parent
        Do While _control IsNot Nothing
            If TypeOf _control Is ucCommon Then
                _parentUcCommon = _control
            End If
            _control = _control.Parent
        Loop
        _ucControlCommon = targetControl
    End Sub

End Class


''' <summary>
''' Snapshot of the text in a ucText.
''' </summary>
Public Class clsRecordValueUcText
    Inherits clsRecordValue

    Public ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property
    Private _textValue As String

    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        ' Reads the text only when the control really is a ucText; otherwise textValue stays
        ' Nothing.
        If TypeOf targetControl Is ucText Then
            _textValue = DirectCast(targetControl, ucText).txtText.Text

        End If

    End Sub
    ''' <summary>
    ''' Equal only when both snapshots belong to the same control and hold the same text; a snapshot
    ''' of another subclass is never equal.
    ''' </summary>
    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If TypeOf recordValue Is clsRecordValueUcText Then
            If Me.currentUcControl Is recordValue.currentUcControl AndAlso
            _textValue = DirectCast(recordValue, clsRecordValueUcText).textValue Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function
End Class
