' Groups the editor controls nested inside a panel and relays their change notifications.
' Assigning the XML group number or tag walks the whole child tree and copies the value onto every
' nested ucControlCommon. setValidateGroup gathers those controls into one validateGroup and
' appends it to validateGroupList. It also forwards that group's EntryChange through the panel's
' own EntryChange. copyValue pulls values from another panel's controls into same-named controls
' here.
Option Strict On
Imports System
Imports System.ComponentModel

Public Class ucPanelCommon
    Public Event EntryChange As EntryChangeEventHandler

    ''' <summary>
    ''' Receives one entry per setValidateGroup call, so repeated calls accumulate groups; a panel
    ''' holding no ucControlCommon adds Nothing.
    ''' </summary>
    Private _validateGroupList As IList(Of validateGroup) = New List(Of validateGroup)
    Private _xmlGroupNo As Integer
    Private _xmlGroupTag As String

    ''' <summary>XMLのグループ番号です。このパネルの子供全てに適用されます。</summary>
    <Browsable(True), Description("XMLのグループ番号です。このパネルの子供全てに適用されます。")>
    Public Property AddPropXMLGroupNo() As Integer
        Get
            Return _xmlGroupNo
        End Get
        Set(Value As Integer)
            _xmlGroupNo = Value
            ' Only controls already in the tree at assignment receive the number; controls added
            ' later keep their own value.
            Call Me.setGroupNo(Me.Controls)
        End Set
    End Property
    ''' <summary>XMLのグループタグ名です。このパネルの子供全てに適用されます。</summary>
    <Browsable(True), Description("XMLのグループタグ名です。このパネルの子供全てに適用されます。")>
    Public Property AddPropXMLGroupTag() As String
        Get
            Return _xmlGroupTag
        End Get
        Set(Value As String)
            _xmlGroupTag = Value
            Call Me.setXMLGroupTag(Me.Controls)
        End Set
    End Property
    Public ReadOnly Property validateGroupList As IList(Of validateGroup)
        Get
            Return _validateGroupList
        End Get
    End Property

    Public Function getChildControl(ByVal controlName As String) As Control
        Return Me.getControl(Me.Controls, controlName)

    End Function
    Public Overridable Sub setValidateGroup()
        ' AddPropXMLGroupNo must be set before this call, because the force-validate flag is read
        ' once, when the group is created.
        Dim valitateGroup As validateGroup = Me.getValidateGroup(Me.Controls)

        If (valitateGroup IsNot Nothing) Then
            AddHandler valitateGroup.EntryChange, AddressOf Me.OnEntryChange
        End If

        Me._validateGroupList.Add(valitateGroup)
    End Sub
    Public Sub copyValue(ByRef originControl As ucPanelCommon)
        copyUcControlCommon(originControl.Controls)
    End Sub
    ''' <summary>
    ''' Forwards the original sender unchanged, so listeners see the control, or the group itself on
    ''' refreshInputState, that triggered the change.
    ''' </summary>
    Protected Sub OnEntryChange(ByVal sender As Object, ByVal e As entryEventArgs)

        RaiseEvent EntryChange(sender, e)
    End Sub
    Protected Function getValidateGroup(ByRef targetControls As Control.ControlCollection) As validateGroup
        Dim validateGroup As validateGroup = Nothing

        Me.setValidateGroup(validateGroup, targetControls)

        Return validateGroup
    End Function
    ''' <summary>設定されているXMLグループを判定し、一致するグループがあれば配下の制御全てを1つのXMLグループとする</summary>
    ''' <param name="validateGroup">設定されている中で一致するXMLグループ。なければNothing</param>
    ''' <param name="targetControls">処理対象Controlコレクション</param>
    Private Sub setValidateGroup(ByRef validateGroup As validateGroup, ByRef targetControls As Control.ControlCollection)
        ' Walks depth-first and passes the group ByRef, so the first ucControlCommon found creates
        ' it and every later one joins the same group. Example: panel > GroupBox > {ucText, ucTel}
        ' yields one group holding both.
        For Each targetControl As Control In targetControls
            If (TypeOf targetControl Is ucControlCommon) Then
                If (validateGroup Is Nothing) Then
                    validateGroup = New validateGroup
                    ' Group number 1 marks the group as force-validated; any other number,
                    ' including the default 0, does not.
                    If (Me.AddPropXMLGroupNo = 1) Then
                        validateGroup.isForceValidate = True
                    Else
                        validateGroup.isForceValidate = False
                    End If
                End If

                validateGroup.AddControl(CType(targetControl, ucControlCommon))
            Else

                ' Recursion enters only non-ucControlCommon containers, so controls nested inside
                ' a ucControlCommon are not added to the group.
                Call Me.setValidateGroup(validateGroup, targetControl.Controls)


            End If
        Next
    End Sub
    Private Sub setXMLGroupTag(ByRef targetControls As Control.ControlCollection)
        For Each targetControl As Control In targetControls
            If (TypeOf targetControl Is ucControlCommon) Then
                CType(targetControl, ucControlCommon).AddPropXMLGroupTag = Me._xmlGroupTag
            End If

            ' Unlike grouping, this descends into ucControlCommon children too, so every nested
            ' level gets the tag.
            Call Me.setXMLGroupTag(targetControl.Controls)
        Next
    End Sub
    Private Sub setGroupNo(ByRef targetControls As Control.ControlCollection)
        For Each targetControl As Control In targetControls
            If (TypeOf targetControl Is ucControlCommon) Then
                CType(targetControl, ucControlCommon).AddPropXMLGroupNo = Me._xmlGroupNo
            End If

            Call Me.setGroupNo(targetControl.Controls)
        Next
    End Sub
    Private Sub copyUcControlCommon(ByRef targetControls As Control.ControlCollection)
        For Each targetControl As Control In targetControls
            If (TypeOf targetControl Is ucControlCommon) Then
                ' Each editor control in the origin panel is matched by Name against this panel's
                ' whole tree, and every match at any depth is copied.
                Call Me.copyControlValue(Controls, CType(targetControl, ucControlCommon))
            End If

            Call Me.copyUcControlCommon(targetControl.Controls)
        Next
    End Sub
    Private Sub copyControlValue(ByRef targetControls As Control.ControlCollection, ByRef pSourceControl As ucControlCommon)
        For Each targetControl As Control In targetControls
            ' ucSelect controls are skipped even when names match; the target's CopyValue decides
            ' whether the source type is accepted.
            If (targetControl.Name = pSourceControl.Name) AndAlso
                ((TypeOf targetControl Is ucSelect) = False) Then
                CType(targetControl, ucControlCommon).CopyValue(pSourceControl)
            End If

            Call Me.copyControlValue(targetControl.Controls, pSourceControl)
        Next
    End Sub
    Private Function getControl(ByVal targetControls As Control.ControlCollection, ByVal controlName As String) As Control
        For Each control As Control In targetControls
            ' Checks a control before its children; the first match in Controls order wins, and
            ' Nothing is returned when no name matches.
            If (control.Name = controlName) Then
                Return control
            Else
                Dim childControl As Control = Me.getControl(control.Controls, controlName)
                If (childControl IsNot Nothing) Then
                    Return childControl
                End If
            End If
        Next

        Return Nothing
    End Function
    Public Delegate Sub EntryChangeEventHandler(ByVal sender As Object, ByVal e As entryEventArgs)
End Class
