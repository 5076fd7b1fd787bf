''' <summary>
''' Builds every editor page as a ucCommon user control, wires it to the frm1 form and keeps it in a
''' dictionary keyed by the page's myName. The constructor registers only the simple-mode page (page
''' 0), and InitializeAdvanced adds the advanced pages 1 to 34 once. Each page goes through the same
''' setup in AddNewPanel: event hookup, tree node, initializer settings, XML binding, record, size
''' and enabled state. Pages that belong to a select panel are attached to it as children, and the
''' select panel itself gets the tree node. The remaining public methods apply one action to every
''' registered page, such as rebinding XML, refreshing input state or initializing values.
''' </summary>
Public Class clsFormPanels
    ''' <summary>
    ''' Given to every page as CountTotal; it equals the highest pageNo used, which is the ucEnd
    ''' page in InitializeAdvanced.
    ''' </summary>
    Private Const CNST_TOTAL_PANEL As String = "34"
    ''' <summary>
    ''' Set by the constructor and passed to each page's initializeUcControls in AddNewPanel.
    ''' </summary>
    Private _initializer As clsPanelsInitializer

    ''' <summary>
    ''' Both fields must be set before Initialize runs, because AddNewPanel reads _initializer and
    ''' _frm.
    ''' </summary>
    Public Sub New(ByRef pfrm As frm1, ByRef xmlDoc As clsXmlDocment, ByRef pRecord As clsRecord, ByRef initializer As clsPanelsInitializer)
        _initializer = initializer
        _frm = pfrm
        Initialize(xmlDoc, pRecord)
    End Sub

    ''' <summary>
    ''' Dictionary.Add throws on a repeated key, so every page added must have a distinct myName,
    ''' and calling InitializeAdvanced a second time would throw.
    ''' </summary>
    Private _currentControls As IDictionary(Of String, ucCommon) = New Dictionary(Of String, ucCommon)

    ''' <summary>
    ''' Becomes True only after every advanced page has been added and refreshed, so an exception
    ''' partway through leaves it False.
    ''' </summary>
    Private _isAdcancedLoaded As Boolean = False
    Public ReadOnly Property isAdvancedInitialized() As Boolean
        Get
            Return _isAdcancedLoaded
        End Get
    End Property

    Private _frm As frm1
    Private _currentPanel As ucCommon
    ''' <summary>
    ''' Dictionary key of the page added by Initialize; it must match that page's myName.
    ''' </summary>
    Private Const CNST_DEFAULTPANEL_NAME As String = "簡易モード"

    Public ReadOnly Property DefaultPanel() As ucCommon
        Get
            ' Throws KeyNotFoundException if no registered page uses this name.
            Return _currentControls(CNST_DEFAULTPANEL_NAME)
        End Get
    End Property

    Public ReadOnly Property Panels() As IDictionary(Of String, ucCommon)
        Get
            ' Returns the live dictionary itself, so changes made by callers affect this class.
            Return _currentControls
        End Get
    End Property

    Public Property CurrentPanel() As ucCommon
        Get
            Return _currentPanel
        End Get
        Set(ByVal value As ucCommon)
            _currentPanel = value
        End Set
    End Property

    ''' <summary>
    ''' Rebinds every registered page to the given document, for example after a different file is
    ''' loaded.
    ''' </summary>
    Public Sub setXmlDoc(ByRef xmlDoc As clsXmlDocment)
        For Each uc As ucCommon In _currentControls.Values
            uc.SetXmlNode(xmlDoc)
        Next
    End Sub

    Public Sub refreshInputState()

        For Each uc As ucCommon In _currentControls.Values
            uc.refreshInputState()
        Next

    End Sub

    Public Sub CheckChildControlEnabeld()
        For Each uc In _currentControls.Values
            ' Only select panels take part; other pages are skipped.
            If TypeOf uc Is ucCommonSelectPanel Then
                CType(uc, ucCommonSelectPanel).CheckChildControlEnabeld()
            End If
        Next
    End Sub

    Public Sub InitializeChildControlValue()
        For Each uc As ucCommon In _currentControls.Values
            uc.initializeChildValue()
        Next
    End Sub

    ''' <summary>
    ''' Each select panel is created first, then its child pages are added with an empty node name
    ''' and the select panel as parent, and only then is the select panel itself registered under
    ''' its group node. Page numbers come from the arguments, not from the order of adding: uc概要_その他
    ''' is page 4, while its children added before it are pages 5 to 9.
    ''' </summary>
    Public Sub InitializeAdvanced(ByRef xmlDoc As clsXmlDocment, ByRef pRecord As clsRecord)
        Dim tmpUc As ucCommon
        Dim tmpPanelUc As ucCommonSelectPanel

        ' An empty node name means no tree node, and the page starts with ControlEnabled False.
        tmpUc = New ucStart
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", 1)

        tmpUc = New uc概要_基本情報
        ' The group name must be the key of an existing node in _frm.tvNodes; otherwise the
        ' indexer returns Nothing and AddNewPanel throws.
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの概要", 2)

        tmpUc = New uc概要_主題分類
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの概要", 3)

        ' Kept in tmpPanelUc so that the following children can be attached to it through
        ' AddUcCommon.
        tmpPanelUc = New uc概要_その他

        tmpUc = New uc概要_目的と状態
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 5)

        tmpUc = New uc概要_概要の図示
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 6)

        tmpUc = New uc概要_記述的キーワード
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 7)

        tmpUc = New uc概要_利用制限
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 8)

        tmpUc = New uc概要_空間解像度
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 9)

        tmpUc = tmpPanelUc
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの概要", 4)

        'データの整備範囲
        tmpUc = New ucデータの整備範囲_整備範囲の緯度経度
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの整備範囲", 10)

        tmpPanelUc = New ucデータの整備範囲_その他

        tmpUc = New ucデータの整備範囲_記述
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 12)

        tmpUc = New ucデータの整備範囲_時間要素
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 13)

        tmpUc = New ucデータの整備範囲_垂直要素
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 14)

        tmpUc = tmpPanelUc
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの整備範囲", 11)

        'お問合せ先
        tmpUc = New ucお問合せ先_メタデータのお問合せ先
        AddNewPanel(tmpUc, xmlDoc, pRecord, "お問合せ先", 15)

        tmpPanelUc = New ucお問合せ先_その他

        tmpUc = New ucお問合せ先_データのお問合せ先
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 17)

        tmpUc = tmpPanelUc
        AddNewPanel(tmpUc, xmlDoc, pRecord, "お問合せ先", 16)

        'データの座標参照系
        tmpPanelUc = New uc参照系情報_その他
        tmpUc = New uc参照系情報_参照系情報
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 19)

        tmpUc = tmpPanelUc
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの座標参照系", 18)

        'データの配布情報
        tmpPanelUc = New uc配布情報_その他
        tmpUc = New uc配布情報_書式
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 21)

        tmpUc = New uc配布情報_オンライン配布
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 22)

        tmpUc = New uc配布情報_オフライン配布
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 23)

        tmpUc = tmpPanelUc
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの配布情報", 20)

        'データの品質情報
        tmpPanelUc = New ucデータ品質情報_その他
        tmpUc = New ucデータ品質情報_レベル
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 25)

        tmpUc = New ucデータ品質情報_整備範囲の緯度経度
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 26)

        tmpUc = New ucデータ品質情報_記述
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 27)

        tmpUc = New ucデータ品質情報_時間要素
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 28)

        tmpUc = New ucデータ品質情報_垂直要素
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 29)

        tmpUc = New ucデータ品質情報_報告
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 30)

        tmpUc = New ucデータ品質情報_系譜
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", tmpPanelUc, 31)

        tmpUc = tmpPanelUc
        AddNewPanel(tmpUc, xmlDoc, pRecord, "データの品質情報", 24)

        'メタデータの情報
        tmpUc = New ucメタデータの情報_メタデータ規格
        AddNewPanel(tmpUc, xmlDoc, pRecord, "メタデータの情報", 32)

        tmpUc = New ucメタデータの情報_その他情報
        AddNewPanel(tmpUc, xmlDoc, pRecord, "メタデータの情報", 33)

        tmpUc = New ucEnd
        AddNewPanel(tmpUc, xmlDoc, pRecord, "", 34)

        ' Runs across all registered pages, including the simple-mode page, once the whole set
        ' exists.
        refreshInputState()

        _isAdcancedLoaded = True
    End Sub

    ''' <summary>
    ''' Registers only the simple-mode page: page 0, with no tree node and ControlEnabled False.
    ''' </summary>
    Private Sub Initialize(ByRef xmlDoc As clsXmlDocment, ByRef pRecord As clsRecord)
        Dim tmpUc As ucCommon
        tmpUc = New uc簡易

        AddNewPanel(tmpUc, xmlDoc, pRecord, "", 0)
    End Sub

    ''' <summary>
    ''' Overload for pages that do not belong to any select panel.
    ''' </summary>
    Private Sub AddNewPanel(ByRef pCommon As ucCommon, ByVal xmldoc As clsXmlDocment, ByVal pRecord As clsRecord, ByRef parentNodeName As String, ByVal pageNo As Integer)
        AddNewPanel(pCommon, xmldoc, pRecord, parentNodeName, Nothing, pageNo)
    End Sub

    ''' <summary>
    ''' Steps in order: page counters, form event handlers, registration, tree node, initializer
    ''' settings, XML binding, default values, record, validation groups, size, enabled state,
    ''' parent attachment and back-reference.
    ''' </summary>
    Private Sub AddNewPanel(ByRef pCommon As ucCommon, ByVal xmldoc As clsXmlDocment, ByVal pRecord As clsRecord, ByRef parentNodeName As String, ByRef parentPanel As ucCommonSelectPanel, ByVal pageNo As Integer)
        pCommon.CountTotal = CNST_TOTAL_PANEL
        pCommon.Count = pageNo.ToString
        AddHandler pCommon.Message, AddressOf _frm.focusMessage
        AddHandler pCommon.EntryChangeChild, AddressOf _frm.EntryChangeMessage
        ' The page is registered before the setup below runs, so a failure later in this method
        ' still leaves it in the dictionary.
        _currentControls.Add(pCommon.myName, pCommon)
        If parentNodeName <> "" Then
            If TypeOf pCommon Is ucCommonSelectPanel Then
                ' Image index 0 marks a select panel and image index 1 marks a leaf page.
                _frm.tvNodes.Nodes(parentNodeName).Nodes.Add(pCommon.myName, pCommon.titleValue, 0, 0)
            Else
                _frm.tvNodes.Nodes(parentNodeName).Nodes.Add(pCommon.myName, pCommon.titleValue, 1, 1)
            End If
        End If

        pCommon.initializeUcControls(_initializer)

        pCommon.SetXmlNode(xmldoc)

        ' Default child values are applied only for a new document; when a file was loaded, the
        ' values bound from XML are kept.
        If Not xmldoc.isFileLoaded Then
            pCommon.initializeChildValue()
        End If

        pCommon.setRecordClass(pRecord)

        pCommon.setValidateGroup()

        If TypeOf pCommon Is ucCommonSelectPanel Then
            AddHandler CType(pCommon, ucCommonSelectPanel).AddingPanels, AddressOf _frm.addingPanges
        End If

        ' The page fills the form width minus the scrollbar, and the anchor makes it stretch when
        ' the form is resized.
        pCommon.Width = _frm.Width - _frm.VScrollBar1.Width
        pCommon.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

        ' The page is added and then every control in pnlPanel is removed, so nothing remains
        ' shown there after setup.
        _frm.pnlPanel.Controls.Add(pCommon)
        _frm.pnlPanel.Controls.Clear()

        ' Only leaf pages that have a tree node start enabled; select panels, child pages, start,
        ' end and simple-mode pages start disabled.
        If parentNodeName <> "" Then
            If TypeOf pCommon Is ucCommonSelectPanel Then
                pCommon.ControlEnabled = False
            Else
                pCommon.ControlEnabled = True
            End If
        Else
            pCommon.ControlEnabled = False
        End If

        ' Only child pages passed with a select panel are attached to it.
        If parentPanel IsNot Nothing Then
            parentPanel.AddUcCommon(pCommon)
        End If

        ' Back-reference the page can use to reach this collection.
        pCommon.formPanels = Me

    End Sub
End Class
