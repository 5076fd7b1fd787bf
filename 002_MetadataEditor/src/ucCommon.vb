' A container user control that collects the input controls and panels nested inside it,
' initializes them and binds them to a record and an XML document. It also reports whether the
' required inputs are filled. createChildControlCommonList must run first, because every other
' method loops over the lists it fills. initializeUcControls subscribes to each child's Message
' and EntryChange events. It re-raises them as this control's Message, and as EntryChangeChild
' carrying a freshly computed entryCheck result. Setting the bunrui, title or count properties
' rebuilds the caption, myName and count label.
Option Strict On
Imports System.Collections.Generic
Imports System.Linq
Public Class ucCommon
    Private _myName As String
    Private _bunrui As String
    Private _title As String
    Private _countTotal As String
    Private _count As String
    Private _enabled As Boolean
    Private _panels As clsFormPanels
    ''' <summary>
    ''' Filled only by createChildControlCommonList and never cleared here, so calling that method
    ''' twice adds every control a second time.
    ''' </summary>
    Private _ucControlCommonList As IList(Of ucControlCommon) = New List(Of ucControlCommon)
    ''' <summary>
    ''' Holds both ucControlCommon and ucPanelCommon children together, in the depth-first order the
    ''' walk finds them.
    ''' </summary>
    Private _ucControlCommonAnducPanelCommonList As IList(Of Control) = New List(Of Control)
    Private _ucPanelCommonList As IList(Of ucPanelCommon) = New List(Of ucPanelCommon)

    Public Event EntryChangeChild As EntryChangeChildEventHandler
    ''' <summary>
    ''' Not cached: each read runs entryCheck again over the current child state.
    ''' </summary>
    Public ReadOnly Property isAllEntry As entryChildEventArgs.enmEntryChange
        Get
            Return entryCheck()
        End Get
    End Property

    Public Property formPanels As clsFormPanels
        Get
            Return _panels
        End Get
        Set(value As clsFormPanels)
            _panels = value
        End Set
    End Property
    ''' <summary>
    ''' Only stores the flag; setting it does not change any child control here.
    ''' </summary>
    Public Property ControlEnabled As Boolean
        Get
            Return _enabled
        End Get
        Set(value As Boolean)
            _enabled = value
        End Set
    End Property
    Public Property VisibleLabelCpation2 As Boolean
        Get
            Return lblCaption2.Visible
        End Get
        Set(value As Boolean)
            lblCaption2.Visible = value
        End Set
    End Property
    Public Property VisibleCountLabel As Boolean
        Get
            Return lblCount.Visible
        End Get
        Set(value As Boolean)
            lblCount.Visible = value
        End Set
    End Property
    ''' <summary>
    ''' Setting Count or CountTotal rebuilds the "(count/total)" label immediately, so the two can
    ''' be set in either order.
    ''' </summary>
    Public Property Count As String
        Get
            Return _count
        End Get
        Set(value As String)
            _count = value
            setCountLabel()
        End Set
    End Property
    Public Property CountTotal As String
        Get
            Return _countTotal
        End Get
        Set(value As String)
            _countTotal = value
            setCountLabel()
        End Set
    End Property
    ''' <summary>
    ''' Setting this or titleValue rebuilds both the caption and myName.
    ''' </summary>
    Public Property BunruiValue As String
        Get
            Return _bunrui
        End Get
        Set(value As String)
            _bunrui = value
            setCaption()
            setMyName()
        End Set
    End Property
    Public Property titleValue As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
            setCaption()
            setMyName()
        End Set
    End Property
    ''' <summary>
    ''' A value set directly here is overwritten the next time BunruiValue or titleValue changes
    ''' while the title is non-empty.
    ''' </summary>
    Public Property myName As String
        Get
            Return _myName
        End Get
        Set(value As String)
            _myName = value
        End Set
    End Property

    ''' <summary>
    ''' Runs three passes in a fixed order: first the controls that have a dependent parent number,
    ''' then every ucSelect, and then every validate group of every panel. Each later pass therefore
    ''' sees the state the earlier ones left.
    ''' </summary>
    Public Sub refreshInputState()
        For Each target As ucControlCommon In GetAllUcControlSequence()
            If String.IsNullOrEmpty(target.AddPropDependentParentControlNo) = False Then
                target.refreshInputState()
            End If
        Next
        For Each target As ucControlCommon In GetAllUcControlSequence()
            If TypeOf target Is ucSelect Then
                CType(target, ucSelect).refreshInputState()
            End If
        Next
        For Each target As ucPanelCommon In _ucPanelCommonList
            For Each validGroup As validateGroup In target.validateGroupList
                validGroup.refreshInputState()
            Next
        Next
    End Sub

    Public Function GetAllUcControlSequence() As IEnumerable(Of ucControlCommon)
        ' Flattens the collected controls by asking each one for its own sequence, so the result
        ' depends on what each child yields.
        Return _ucControlCommonList.SelectMany(Function(x) x.GetAllUcControlSequence())
    End Function
    Protected Sub createChildControlCommonList()
        createChildControlCommonList(Me.Controls)
    End Sub
    ''' <summary>
    ''' Depth-first walk: a matching control is added before its descendants. Recursion continues
    ''' into matched controls too, so controls nested inside a ucControlCommon or ucPanelCommon are
    ''' also collected.
    ''' </summary>
    Private Sub createChildControlCommonList(ByVal targetControls As Control.ControlCollection)
        For Each ctl As Control In targetControls
            If TypeOf ctl Is ucControlCommon Then
                _ucControlCommonList.Add(CType(ctl, ucControlCommon))
                _ucControlCommonAnducPanelCommonList.Add(ctl)
            ElseIf TypeOf ctl Is ucPanelCommon Then
                _ucControlCommonAnducPanelCommonList.Add(ctl)
                _ucPanelCommonList.Add(CType(ctl, ucPanelCommon))
            End If

            createChildControlCommonList(ctl.Controls)
        Next
    End Sub
    Public Function getChildControl(ByVal controlName As String) As Control
        Return getControl(Me.Controls, controlName)
    End Function
    ''' <summary>
    ''' Checks each control before its children and returns the first one whose Name matches. It
    ''' returns Nothing when nothing in the tree matches.
    ''' </summary>
    Private Function getControl(ByVal targetControls As Control.ControlCollection, ByVal controlName As String) As Control
        For Each ctl As Control In targetControls
            If ctl.Name = controlName Then
                Return ctl
            End If

            Dim ctlResult As Control = getControl(ctl.Controls, controlName)
            If ctlResult IsNot Nothing Then
                Return ctlResult
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' For each collected control it first runs initializeChildUcControls, which calls setValues on
    ''' every control. With 3 controls, setValues therefore runs 9 times. Handlers are added on
    ''' every call, so calling this method twice makes each child event get handled twice.
    ''' </summary>
    Public Sub initializeUcControls(ByRef initializer As clsPanelsInitializer)
        For Each ucCommon As ucControlCommon In _ucControlCommonList
            initializeChildUcControls(initializer)
            If TypeOf ucCommon Is ucSelect Then
                CType(ucCommon, ucSelect).setControlList()
            End If
            ' Order per control: a ucSelect builds its list first, then the initial value, code
            ' and dependent-control setup are applied.
            initializer.setInitValue(ucCommon)
            initializer.setCode(ucCommon)
            initializer.setDependentControl(ucCommon)
            AddHandler ucCommon.Message, AddressOf MessageRaise
            AddHandler ucCommon.EntryChange, AddressOf EntryChangeRaise
        Next
        For Each ucPanelCommon As ucPanelCommon In _ucPanelCommonList
            AddHandler ucPanelCommon.EntryChange, AddressOf EntryChangeRaise
        Next
    End Sub
    Private Sub initializeChildUcControls(ByRef initializer As clsPanelsInitializer)
        For Each ucCommon As ucControlCommon In _ucControlCommonList
            initializer.setValues(ucCommon)
        Next
    End Sub
    Public Sub setRecordClass(ByRef recordClass As clsRecord)
        For Each ucCommon As ucControlCommon In _ucControlCommonList
            ucCommon.setRecordClass(recordClass)
        Next
    End Sub
    Public Overridable Sub initializeChildValue()
        For Each ucCommon As ucControlCommon In _ucControlCommonList
            ucCommon.initializeValue()
        Next
    End Sub
    ''' <summary>
    ''' OrderBy on a Boolean puts False first, so controls without a dependent parent number write
    ''' their XML nodes before dependent ones. Being a stable sort, it keeps the original order
    ''' within each group. In VB, Nothing compares equal to "", so an unset number counts as no
    ''' parent.
    ''' </summary>
    Public Overridable Sub SetXmlNode(ByRef xmlDoc As clsXmlDocment)
        For Each ucCommon As ucControlCommon In _ucControlCommonList _
                            .OrderBy(Function(x) x.AddPropDependentParentControlNo <> "")
            ucCommon.setXMLNode(xmlDoc)
        Next
    End Sub
    ''' <summary>
    ''' Both set: bunrui "A" and title "B" give "A_B". Title only gives the title. Bunrui only
    ''' leaves the previous myName unchanged.
    ''' </summary>
    Private Sub setMyName()
        If _title <> "" AndAlso _bunrui <> "" Then
            _myName = _bunrui & "_" & _title
        Else
            If _title <> "" Then
                _myName = _title
            End If
        End If
    End Sub

    ''' <summary>
    ''' When no child shows the mandatory mark, the result is AllChildNotMustInput without any input
    ''' being inspected.
    ''' </summary>
    Public Function entryCheck() As entryChildEventArgs.enmEntryChange
        If isMustInputExists() = False Then
            Return entryChildEventArgs.enmEntryChange.AllChildNotMustInput
        End If
        Return getAllEntry()
    End Function
    Private Function isMustInputExists() As Boolean
        For Each ucControl As ucControlCommon In _ucControlCommonList
            If ucControl.AddPropMustPictureVisible = True Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' If any panel exists, only controls inside the panels' validate groups are checked, and
    ''' controls outside panels are ignored. Otherwise every collected control is checked. The first
    ''' failure returns NotEntryChildExists.
    ''' </summary>
    Private Function getAllEntry() As entryChildEventArgs.enmEntryChange
        If _ucPanelCommonList.Count <> 0 Then
            For Each ucPanel As ucPanelCommon In _ucPanelCommonList
                If CheckPanelCommonInput(ucPanel) = False Then
                    Return entryChildEventArgs.enmEntryChange.NotEntryChildExists
                End If
            Next
        Else
            For Each ucControl As ucControlCommon In _ucControlCommonList
                If CheckUcControlCommon(ucControl) = False Then
                    Return entryChildEventArgs.enmEntryChange.NotEntryChildExists
                End If
            Next
        End If
        Return entryChildEventArgs.enmEntryChange.AllEntry
    End Function
    Private Function CheckPanelCommonInput(ByRef panelCommon As ucPanelCommon) As Boolean
        For Each validGroup As validateGroup In panelCommon.validateGroupList
            If isPanelCheck(panelCommon, validGroup) = True Then
                For Each ucControl As ucControlCommon In validGroup.controls
                    If CheckUcControlCommon(ucControl) = False Then
                        Return False
                    End If
                Next
            End If
        Next

        Return True
    End Function
    ''' <summary>
    ''' A group is checked when it is itself a validate target. It is also checked when the panel's
    ''' XML group number is 0 or 1 and no group in that panel is a target. Example: group number 1
    ''' with no targets checks every group, while group number 2 with no targets checks none.
    ''' </summary>
    Private Function isPanelCheck(ByRef panelCommon As ucPanelCommon, ByRef validGroup As validateGroup) As Boolean
        Dim isVisible As Boolean = False
        For Each validGroups As validateGroup In panelCommon.validateGroupList
            If validGroups.isValidateTarget = True Then
                isVisible = True
            End If
        Next
        If (panelCommon.AddPropXMLGroupNo = 0 Or panelCommon.AddPropXMLGroupNo = 1) AndAlso isVisible = False Then
            Return True
        Else
            If validGroup.isValidateTarget = True Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Fails only when the control is marked mandatory and reports no input.
    ''' </summary>
    Private Function CheckUcControlCommon(ByRef ucControl As ucControlCommon) As Boolean
        If ucControl.AddPropMustPictureVisible = True AndAlso ucControl.AddPropInput = False Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Wraps the text and tags in new event args with this control as the sender.
    ''' </summary>
    Public Overloads Sub RaiseMessage(ByVal description As String, ByVal tags As String)
        Dim e As New selectMessageEventArgs()
        e.Description = description
        e.Tags = tags
        RaiseEvent Message(Me, e)
    End Sub
    Private Sub setCountLabel()
        ' Both values must be non-empty, otherwise the label is cleared. Count "2" with total "5"
        ' shows "(2/5)".
        If _count <> "" And _countTotal <> "" Then
            lblCount.Text = "(" & _count & "/" & _countTotal & ")"
        Else
            lblCount.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Example: "A:B"; title only gives a full-width space followed by the title; bunrui only gives
    ''' "A". When both are empty the caption is cleared.
    ''' </summary>
    Private Sub setCaption()
        ' Because Nothing compares equal to "" here, a property never set behaves as empty.
        If _bunrui <> "" And _title <> "" Then
            lblCaption.Text = _bunrui & ":" & _title
        ElseIf _bunrui = "" And _title <> "" Then
            lblCaption.Text = "　" & _title
        ElseIf _bunrui <> "" And _title = "" Then
            lblCaption.Text = _bunrui
        ElseIf _bunrui = "" And _title = "" Then
            lblCaption.Text = ""
        End If
    End Sub

    Public Sub setValidateGroup()
        ' Panels set up their own validate groups; with no panels there is nothing to do.
        If _ucPanelCommonList.Count = 0 Then Exit Sub
        For Each ucPanel As ucPanelCommon In _ucPanelCommonList
            ucPanel.setValidateGroup()
        Next
    End Sub
    Public Event Message As MessageEventHandler
    Public Delegate Sub MessageEventHandler(ByVal sender As Object, ByVal e As selectMessageEventArgs)

    ''' <summary>
    ''' The child's event args are ignored: the whole control's state is recomputed, so listeners
    ''' always get the overall status rather than the single child's change.
    ''' </summary>
    Private Sub EntryChangeRaise(sender As Object, e As entryEventArgs)
        RaiseEvent EntryChangeChild(Me, New entryChildEventArgs(entryCheck()))
    End Sub

    ''' <summary>
    ''' Forwards a child's message so subscribers see this control as the sender instead of the
    ''' child.
    ''' </summary>
    Private Sub MessageRaise(sender As Object, e As selectMessageEventArgs)
        RaiseMessage(e.Description, e.Tags)
    End Sub

    Public Delegate Sub EntryChangeChildEventHandler(ByVal sender As Object, ByVal e As entryChildEventArgs)

End Class


''' <summary>
''' Carries the overall entry status computed by ucCommon.entryCheck to EntryChangeChild
''' subscribers.
''' </summary>
Public Class entryChildEventArgs
    Inherits EventArgs
    ''' <summary>
    ''' AllEntry means every checked mandatory control has input. NotEntryChildExists means at least
    ''' one does not. AllChildNotMustInput means no child is mandatory.
    ''' </summary>
    Public Enum enmEntryChange
        AllEntry = 1
        NotEntryChildExists = 2
        AllChildNotMustInput = 3
    End Enum
    Private _isEntry As enmEntryChange
    Public Sub New(ByVal isEntry As enmEntryChange)
        _isEntry = isEntry
    End Sub

    Public Property isEntry As enmEntryChange
        Set(value As enmEntryChange)
            _isEntry = value
        End Set
        Get
            Return _isEntry
        End Get
    End Property
End Class
