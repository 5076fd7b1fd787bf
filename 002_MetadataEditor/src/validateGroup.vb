' Collects the editor controls of one XML group and recomputes whether the group needs validation
' whenever any member reports an entry change. It then re-raises that change to its own listeners.
Imports System

Public Class validateGroup
    Public Event EntryChange As EntryChangeEventHandler

    Private _controls As IList(Of ucControlCommon) = New List(Of ucControlCommon)
    Private _isValidateTarget As Boolean
    Private _isForceValidate As Boolean
    Public Property isForceValidate() As Boolean
        Get
            Return Me._isForceValidate
        End Get
        Set(value As Boolean)
            Me._isForceValidate = value
        End Set
    End Property
    Public Property isValidateTarget() As Boolean
        Get
            Return Me._isValidateTarget
        End Get
        Set(value As Boolean)
            Me._isValidateTarget = value
        End Set
    End Property

    Public Property controls As IList(Of ucControlCommon)
        Get
            Return Me._controls
        End Get
        Set(value As IList(Of ucControlCommon))
            ' Replacing the list does not subscribe to its members; only AddControl hooks
            ' EntryChange.
            Me._controls = value
        End Set
    End Property

    Sub AddControl(ByRef targetControl As ucControlCommon)
        ' Adding the same control twice subscribes and lists it twice.
        AddHandler targetControl.EntryChange, AddressOf Me.OnEntryChange
        Me._controls.Add(targetControl)
    End Sub
    Public Sub refreshInputState()
        Me.OnEntryChange(Me, New entryEventArgs(True))
    End Sub
    ''' <summary>一つでも入力されていたら入力状態とする。初期値、依存項目の値が入力されている場合は入力済とはしない</summary>
    Private Sub OnEntryChange(ByVal sender As Object, ByVal e As entryEventArgs)
        ' Example: a member with its input flag set and value "JP" equal to its initial value does
        ' not count. Under isForceValidate the flag is set inside the loop, so an empty group
        ' stays False.
        Me._isValidateTarget = False
        Dim control As ucControlCommon
        For Each control In Me._controls
            If control.AddPropInput AndAlso
                (control.AddPropInitializeValue <> control.getValue) AndAlso
                (control.AddPropDependentValue <> control.getValue) Then
                Me._isValidateTarget = True
            End If
            '強制チェック対象の場合、すべての値を設定状態にする
            If (Me._isForceValidate) Then
                Me._isValidateTarget = True
            End If

        Next
        RaiseEvent EntryChange(sender, e)
    End Sub
    Public Delegate Sub EntryChangeEventHandler(ByVal sender As Object, ByVal e As entryEventArgs)
End Class
