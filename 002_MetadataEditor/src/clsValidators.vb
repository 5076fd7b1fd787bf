''' <summary>
''' Copies per-control settings from the inherited _initDatas table, keyed by each control's
''' AddPropControlNo, onto ucControlCommon controls, and resolves their code lists and the parent
''' control they depend on. clsDefaultValidater checks a single page for required controls that are
''' visible but empty and lists them in top-to-bottom, left-to-right order. clsPanelsValidater
''' checks every enabled page through its validation groups, and runs clsXMLValidater only when no
''' required input is missing. Both validators report their findings through ResultString.
''' </summary>
Public Class clsPanelsInitializer
    Inherits clsInitializer

    ''' <summary>
    ''' Does nothing when the control number is Nothing or not in the table; mustPictureVisible is
    ''' nullable and replaces the control's setting only when it has a value.
    ''' </summary>
    Public Sub setValues(ByRef ucControl As ucControlCommon)
        If ucControl.AddPropControlNo IsNot Nothing Then
            If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
                Dim initData As initData = _initDatas(ucControl.AddPropControlNo)
                ucControl.AddPropXMLDescription = initData.description
                ucControl.AddPropXMLTagJapanese = initData.xmlTagJapanese
                ucControl.AddPropXMLTag = initData.xmlTag
                ucControl.AddPropXMLGroupTag = initData.groupTag
                ucControl.AddPropEnabeld = initData.enabeld
                ucControl.AddPropDependentParentControlNo = initData.parentControlNo
                If initData.mustPictureVisible IsNot Nothing Then
                    ucControl.AddPropMustPictureVisible = initData.mustPictureVisible.Value
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same lookup guard as setValues, then lets the private overload pick the code list
    ''' by control type.
    ''' </summary>
    Public Sub setCode(ByRef ucControl As ucControlCommon)
        If ucControl.AddPropControlNo IsNot Nothing Then
            If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
                Dim initData As initData = _initDatas(ucControl.AddPropControlNo)
                setCode(ucControl, initData)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only controls with AddPropXMLGroupNo 0 or 1 receive the initial value; every other group
    ''' number leaves AddPropInitializeValue unchanged.
    ''' </summary>
    Public Sub setInitValue(ByRef ucControl As ucControlCommon)
        If ucControl.AddPropControlNo IsNot Nothing Then
            If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
                Dim initData As initData = _initDatas(ucControl.AddPropControlNo)
                If ucControl.AddPropXMLGroupNo = 0 Or ucControl.AddPropXMLGroupNo = 1 Then
                    ucControl.AddPropInitializeValue = initData.initValue
                End If
            End If
        End If
    End Sub

    Public Sub setDependentControl(ByRef ucControl As ucControlCommon)
        If ucControl.AddPropControlNo IsNot Nothing Then
            If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
                Dim initData As initData = _initDatas(ucControl.AddPropControlNo)
                setDependentControl(ucControl, initData)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks up the Parent chain to the nearest ucCommon or ucPanelCommon and searches only that
    ''' container's descendants, so the parent control must live inside the same container; with no
    ''' such ancestor, nothing is set.
    ''' </summary>
    Private Sub setDependentControl(ByRef ucControl As ucControlCommon, ByRef initData As initData)
        If initData.parentControlNo <> "" Then
            Dim panel As Control = Nothing
            Dim sel As Control = ucControl.Parent
            While sel IsNot Nothing
                If TypeOf sel Is ucCommon Or TypeOf sel Is ucPanelCommon Then
                    panel = sel
                    Exit While
                End If
                sel = sel.Parent
            End While
            If panel IsNot Nothing Then
                setDependentControl(ucControl, panel.Controls, initData)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Depth-first search for the control whose number equals parentControlNo; a match is assigned
    ''' only to a ucComboBox or ucDate setting control, and for other types the search simply
    ''' continues.
    ''' </summary>
    Private Sub setDependentControl(ByRef settingControl As ucControlCommon, ByRef targetControls As Control.ControlCollection, ByRef initData As initData)
        For Each ctl As Control In targetControls
            If TypeOf ctl Is ucControlCommon Then
                If CType(ctl, ucControlCommon).AddPropControlNo = initData.parentControlNo Then
                    '親コントロールの登録
                    Dim dependentParentValue As New DependentParentValue
                    dependentParentValue.parentControl = CType(ctl, ucControlCommon)
                    ' The value map is built by the inherited createParentValueList from the file
                    ' named in the init data.
                    dependentParentValue.values = createParentValueList(initData.parentSelectFileName)
                    If TypeOf settingControl Is ucComboBox Then
                        CType(settingControl, ucComboBox).AddPropDependentParentValue = dependentParentValue
                        Return
                    ElseIf TypeOf settingControl Is ucDate Then
                        CType(settingControl, ucDate).AddPropDependentParentValue = dependentParentValue
                        Return
                    End If
                End If
            End If
            'ControlCollectionの設定
            setDependentControl(settingControl, ctl.Controls, initData)
        Next
    End Sub

    ''' <summary>
    ''' Only ucCheckedListBox, ucComboBox and ucCity receive a code list; other control types are
    ''' left unchanged.
    ''' </summary>
    Private Sub setCode(ByRef ucControl As ucControlCommon, ByRef data As initData)
        If TypeOf ucControl Is ucCheckedListBox Then
            CType(ucControl, ucCheckedListBox).AddPropCodeList = createCodeList(data.codeFile)
        ElseIf TypeOf ucControl Is ucComboBox Then
            CType(ucControl, ucComboBox).AddPropCodeList = createCodeList(data.codeFile)
        ElseIf TypeOf ucControl Is ucCity Then
            CType(ucControl, ucCity).AddPropCodeList = createCodeList(data.codeFile)
        End If
    End Sub
End Class

''' <summary>
''' Validates a single page given through ucCommon and produces a message line for each required
''' control that is visible but has no input.
''' </summary>
Public Class clsDefaultValidater
    Inherits clsValidateBase
    Public Sub New()
        MyBase.New()
        isDefault = True
    End Sub

    ''' <summary>
    ''' Keys are zero-padded "Y-X" positions, so sorted iteration follows screen order: a control at
    ''' y=340, x=12 gets "00340-00012" and comes before "01200-00005".
    ''' </summary>
    Private _checkControls As IDictionary(Of String, ucControlCommon) = New SortedDictionary(Of String, ucControlCommon)
    Private _ucCommon As ucCommon
    Public Property ucCommon() As ucCommon
        Get
            Return _ucCommon
        End Get
        Set(ByVal value As ucCommon)
            _ucCommon = value
        End Set
    End Property

    Public Overrides Sub Validate()
        ' With no page assigned, ResultString keeps whatever it held before.
        If _ucCommon IsNot Nothing Then
            ResultString = ""
            _checkControls.Clear()
            CheckInput(Me.ucCommon.Controls)

            For Each item As KeyValuePair(Of String, ucControlCommon) In _checkControls
                If item.Value IsNot Nothing Then
                    ResultString = ResultString & "[" & item.Value.AddPropLabelCaption & "]は入力されていません。" & System.Environment.NewLine
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Recurses into every child, including the children of ucControlCommon controls, so nested
    ''' required controls are found as well.
    ''' </summary>
    Private Sub CheckInput(ByRef targetControls As Control.ControlCollection)
        For Each ctl As Control In targetControls
            If TypeOf ctl Is ucControlCommon Then
                ' Visible is False when any ancestor is hidden, so required controls on hidden
                ' sub-panels are not reported. The key is the position within the whole panel.
                If Not CType(ctl, ucControlCommon).AddPropInput AndAlso CType(ctl, ucControlCommon).AddPropMustPictureVisible AndAlso ctl.Visible Then
                    ' Converts the control's origin to screen coordinates and then to the page's
                    ' client coordinates, so controls at different nesting depths are compared on
                    ' the same basis.
                    Dim _location As Point = Me.ucCommon.PointToClient(ctl.PointToScreen(Point.Empty))
                    _checkControls.Add(_location.Y.ToString("00000") & "-" & _location.X.ToString("00000"), CType(ctl, ucControlCommon))
                End If
            End If
            CheckInput(ctl.Controls)
        Next
    End Sub
End Class

''' <summary>
''' Validates all enabled pages of a clsFormPanels, then the XML document.
''' </summary>
Public Class clsPanelsValidater
    Inherits clsValidateBase

    Public Sub New()
        MyBase.New()
        isDefault = False
    End Sub

    Private _panels As clsFormPanels
    Public Property formPanels() As clsFormPanels
        Get
            Return _panels
        End Get
        Set(ByVal value As clsFormPanels)
            _panels = value
        End Set
    End Property

    Private _xmlDoc As clsXmlDocment
    Public Property xmlDoc() As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
    End Property

    ''' <summary>
    ''' Does nothing when formPanels is not set; disabled pages are skipped. The XML check runs only
    ''' when no missing input was found, and its result replaces ResultString.
    ''' </summary>
    Public Overrides Sub Validate()
        If _panels IsNot Nothing Then
            ResultString = ""
            For Each uc As ucCommon In _panels.Panels.Values
                If uc.ControlEnabled Then
                    CheckInput(uc.Controls, uc.myName)
                End If
            Next
            If ResultString = "" Then
                Dim xmlValidator As New clsXMLValidater
                xmlValidator.xmlDoc = _xmlDoc
                xmlValidator.Validate()
                ResultString = xmlValidator.ResultString
            End If
        End If
    End Sub
    ''' <summary>
    ''' A ucPanelCommon is checked through its validation groups and a ucControlCommon directly, and
    ''' neither is descended into; any other control is searched recursively.
    ''' </summary>
    Private Sub CheckInput(ByRef targetControls As Control.ControlCollection, ByVal parentName As String)
        For Each ctl As Control In targetControls
            If TypeOf ctl Is ucPanelCommon Then
                Dim tmpCtl As ucPanelCommon = CType(ctl, ucPanelCommon)
                CheckPanelCommonInput(tmpCtl, parentName)
            ElseIf TypeOf ctl Is ucControlCommon Then
                Dim tmpctl As ucControlCommon = CType(ctl, ucControlCommon)
                CheckUcControlCommon(tmpctl, parentName)
            Else
                CheckInput(ctl.Controls, parentName)
            End If
        Next
    End Sub
    Private Sub CheckPanelCommonInput(ByRef panelCommon As ucPanelCommon, ByVal parentName As String)
        For Each item As validateGroup In panelCommon.validateGroupList
            If isPanelCheck(panelCommon, item) Then
                For Each control As ucControlCommon In item.controls
                    ' A nonzero group number is added to the page name, so page "X" with group 2
                    ' is reported as "[X(2)]".
                    If panelCommon.AddPropXMLGroupNo = 0 Then
                        CheckUcControlCommon(control, parentName)
                    Else
                        CheckUcControlCommon(control, parentName & "(" & panelCommon.AddPropXMLGroupNo & ")")
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' When no group on the panel is marked as a target, every group of a panel with group number 0
    ''' or 1 is checked; otherwise only groups marked isValidateTarget are checked. For example, a
    ''' panel with group number 3 and no marked groups is not checked at all.
    ''' </summary>
    Private Function isPanelCheck(ByRef panelCommon As ucPanelCommon, ByRef validGroup As validateGroup) As Boolean
        Dim isTarget As Boolean = False
        For Each tmpGroup As validateGroup In panelCommon.validateGroupList
            If tmpGroup.isValidateTarget Then
                isTarget = True
            End If
        Next
        If (panelCommon.AddPropXMLGroupNo = 0 Or panelCommon.AddPropXMLGroupNo = 1) AndAlso Not isTarget Then
            Return True
        ElseIf validGroup.isValidateTarget Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub CheckUcControlCommon(ByRef ucControl As ucControlCommon, ByVal parentName As String)
        Dim ctl As ucControlCommon = CType(ucControl, ucControlCommon)
        ' Reports a control only when it is marked required and has no input, as one "[page]
        ' [label]" line.
        If ctl.AddPropMustPictureVisible AndAlso Not ctl.AddPropInput Then
            ResultString = ResultString & "[" & parentName & "] [" & ctl.AddPropLabelCaption & "]" & System.Environment.NewLine
        End If
    End Sub

End Class
