' Binds the metadata editor's panels to an XML document and adds the user-facing steps around it:
' message-box alerts, validation with a result dialog, and save dialogs that write XML or CSV
' through the base class. Validation picks one of two validators depending on whether the default
' panel is the current one. getCleanXmlDoc builds a separate copy of the document in which values
' of disabled panels and of switched-off validation groups are blanked. While doing so it points
' every panel at the copy and then back at this document, so formPanels must be set before it is
' called.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml

Public Class clsPanelsXmlDocment
    Inherits clsXmlDocment

    ''' <summary>
    ''' Loads the default XML file that sits beside the running assembly. When that file is missing,
    ''' nothing is loaded and _isInitialized is False, so callers can tell the document is empty.
    ''' </summary>
    Public Sub New(ByVal initializer As clsInitializer)
        _initializer = initializer
        _initFileName = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location) & "\" & CNST_DEFAULT_XML
        ' Errors and warnings raised by the base class are shown as modal message boxes, with the
        ' exclamation and information icons respectively.
        MyBase.ErrorAlertAction = Sub(message As String, title As String)
                                      MessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                  End Sub
        MyBase.WarningAlertAction = Sub(message As String, title As String)
                                        MessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    End Sub
        If File.Exists(_initFileName) = True Then
            MyBase.loadXml(_initFileName)
            _isInitialized = True
        Else
            _isInitialized = False
        End If

    End Sub
    ''' <summary>
    ''' Unlike the other constructor, this one does not check that the file exists and leaves
    ''' _isInitialized untouched; any failure is left to the base loadXml.
    ''' </summary>
    Public Sub New(ByVal xmlFileName As String, ByVal initializer As clsInitializer)
        _initializer = initializer
        _initFileName = xmlFileName
        MyBase.ErrorAlertAction = Sub(message As String, title As String)
                                      MessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                  End Sub
        MyBase.WarningAlertAction = Sub(message As String, title As String)
                                        MessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    End Sub
        MyBase.loadXml(xmlFileName)

    End Sub
    ''' <summary>
    ''' Returns a cleaned copy built from _xmlDoc and the current panels; see CleanXMLDoc for how
    ''' the copy is produced.
    ''' </summary>
    Public Overrides Function getCleanXmlDoc() As XmlDocument
        Return CleanXMLDoc(_xmlDoc, _panels)
    End Function
    ''' <summary>
    ''' The default panel is checked with clsDefaultValidater against that single panel; any other
    ''' panel uses clsPanelsValidater over all panels and this document. An empty ResultString
    ''' counts as success and returns OK without opening the result form. Otherwise the modal result
    ''' form decides the returned DialogResult, and buttons sets which choices it offers.
    ''' </summary>
    Public Overloads Function ValidateAndShowResult(ByVal parentForm As Form, ByVal buttons As ValidateBaseButtons) As DialogResult
        Dim _validater As clsValidateBase
        If _panels.CurrentPanel Is _panels.DefaultPanel Then
            _validater = New clsDefaultValidater
            DirectCast(_validater, clsDefaultValidater).ucCommon = _panels.CurrentPanel
        Else
            _validater = New clsPanelsValidater
            DirectCast(_validater, clsPanelsValidater).formPanels = _panels
            DirectCast(_validater, clsPanelsValidater).xmlDoc = Me
        End If
        _validater.Validate()
        If _validater.ResultString = "" Then
            MessageBox.Show("メタデータは正しく入力されています。", "検査",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return DialogResult.OK
        End If
        Return FrmValidateResult.ShowModal(parentForm, _validater.ResultString, _validater.isDefault, buttons)
    End Function

    ''' <summary>
    ''' Validation runs first, and a Cancel from the result form returns before any dialog opens.
    ''' The built-in overwrite prompt is off because FileDialog_FileOkEventHandler asks itself,
    ''' after adding the extension. Filter 1 saves XML and filter 2 exports CSV.
    ''' </summary>
    Public Function SaveAnyWithDialogWithValidation(ByRef parentForm As Form) As Boolean
        If ValidateAndShowResult(parentForm, ValidateBaseButtons.OKCancel) =
            DialogResult.Cancel Then
            Return False
        End If

        Dim _sfd As New SaveFileDialog
        AddHandler _sfd.FileOk, AddressOf FileDialog_FileOkEventHandler
        _sfd.OverwritePrompt = False
        _sfd.FileName = MyBase.getDefaultFileName()
        _sfd.Filter = "JMP2.0ファイル(*.xml)|*.xml|CSVファイル(*.csv)|*.csv"

        Dim _result As DialogResult = _sfd.ShowDialog(parentForm)
        If _result = DialogResult.OK Then

            If _sfd.FilterIndex = 1 Then
                Return MyBase.SaveXml(_sfd.FileName)
            ElseIf _sfd.FilterIndex = 2 Then
                Return MyBase.ExportCsv(_sfd.FileName)
            End If
            ' Reached only for a filter index other than 1 or 2, which is counted as success.
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Saves XML without validation. When the dialog closes without OK, the function ends without a
    ''' Return and so yields False.
    ''' </summary>
    Public Function SaveXmlWithDialogWithoutValidation(ByRef parentForm As Form) As Boolean

        Dim _sfd As SaveFileDialog = New SaveFileDialog
        AddHandler _sfd.FileOk, AddressOf FileDialog_FileOkEventHandler
        _sfd.OverwritePrompt = False
        _sfd.FileName = MyBase.getDefaultFileName()
        _sfd.Filter = "JMP2.0ファイル(*.xml)|*.xml"

        Dim _result As DialogResult = _sfd.ShowDialog(parentForm)
        If _result = DialogResult.OK Then
            Return MyBase.SaveXml(_sfd.FileName)
        End If
    End Function
    ''' <summary>
    ''' A non-empty _fileName means the document already has a file, so it is validated and
    ''' overwritten in place. Otherwise the user picks a name through
    ''' SaveAnyWithDialogWithValidation, which runs its own validation.
    ''' </summary>
    Public Function SaveOrOverwriteWithDialogWithValidation(ByRef parentForm As Form) As Boolean
        If _fileName <> "" Then
            If ValidateAndShowResult(parentForm, ValidateBaseButtons.OKCancel) =
                DialogResult.Cancel Then
                Return False
            End If
            ' The wait cursor covers only the write; the validation dialogs above keep the normal
            ' cursor.
            parentForm.Cursor = Cursors.WaitCursor
            Dim _saved As Boolean = MyBase.SaveXml()
            parentForm.Cursor = Cursors.Default
            Return _saved
        Else
            Return SaveAnyWithDialogWithValidation(parentForm)
        End If

    End Function

    ''' <summary>
    ''' Shows the wait cursor while the base class copies one document into another.
    ''' </summary>
    Protected Overloads Overrides Sub copyDocument(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument)
        Cursor.Current = Cursors.WaitCursor
        MyBase.copyDocument(motoDoc, sakiDoc)
        Cursor.Current = Cursors.Default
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

    ''' <summary>
    ''' The clone is written to a uniquely named temporary .xml file so that a fresh clsXmlDocment
    ''' can load it. GetTempFileName creates an empty file, which is deleted because only its unique
    ''' name is wanted.
    ''' </summary>
    Private Overloads Function CleanXMLDoc(ByRef originXmlDoc As XmlDocument, ByVal panels As clsFormPanels) As XmlDocument
        Dim _tempFilePath As String = Path.GetTempFileName()
        File.Delete(_tempFilePath)
        Dim _tempXmlFilePath As String = _tempFilePath & ".xml"

        DirectCast(originXmlDoc.Clone(), XmlDocument).Save(_tempXmlFilePath)
        Dim _clsTempXml As New clsXmlDocment(_tempXmlFilePath, _initializer)
        File.Delete(_tempXmlFilePath)

        ' Each panel except ucEnd is pointed at the temporary document before its nodes are
        ' blanked, so the blanking follows the panel's binding to the copy.
        For Each _panel As ucCommon In panels.Panels.Values
            If Not (TypeOf _panel Is ucEnd) Then
                _panel.SetXmlNode(_clsTempXml)
            End If
            cleanPanelNodes(_xmlDoc, _panel)
        Next
        Dim _nodes As XmlNodeList = _clsTempXml.xmlDoc.ChildNodes
        ' Passes the copy's top-level nodes to the base DeleteNode.
        MyBase.DeleteNode(_nodes)

        ' Points every panel except ucEnd back at this document, so later edits go to its nodes
        ' again.
        For Each _panel As ucCommon In panels.Panels.Values
            If Not (TypeOf _panel Is ucEnd) Then
                _panel.SetXmlNode(Me)
            End If
        Next
        Return _clsTempXml.xmlDoc

    End Function

    ''' <summary>
    ''' A disabled panel other than the default panel has all its bound values blanked. Enabled
    ''' panels and the default panel only lose the values in validation groups that are switched
    ''' off.
    ''' </summary>
    Private Sub cleanPanelNodes(ByVal xmldoc As XmlDocument, ByVal panel As ucCommon)
        If panel.ControlEnabled = False And
        Not panel Is _panels.DefaultPanel Then
            cleanNodes(xmldoc, panel.Controls)
            Return
        End If
        cleanPanelCommonNodes(xmldoc, panel.Controls)
    End Sub
    ''' <summary>
    ''' Recurses through the whole control tree, so controls nested inside containers are reached;
    ''' controls without a currentNode are skipped.
    ''' </summary>
    Private Sub cleanNodes(ByRef xmlDoc As XmlDocument, ByRef controls As Control.ControlCollection)
        For Each _control As Control In controls
            If TypeOf _control Is ucControlCommon Then
                If DirectCast(_control, ucControlCommon).currentNode IsNot Nothing Then
                    DirectCast(_control, ucControlCommon).currentNode.InnerText = ""
                End If
            End If
            cleanNodes(xmlDoc, _control.Controls)

        Next

    End Sub

    Private Sub cleanPanelCommonNodes(ByRef xmlDoc As XmlDocument, ByVal controls As Control.ControlCollection)
        For Each _control As Control In controls
            If TypeOf _control Is ucPanelCommon Then
                cleanValidateGroupNodes(xmlDoc, DirectCast(_control, ucPanelCommon))
            End If
            cleanPanelCommonNodes(xmlDoc, _control.Controls)
        Next
    End Sub
    ''' <summary>
    ''' A group is blanked only when it is neither forced nor a validation target. For example, a
    ''' group with isForceValidate False and isValidateTarget False loses all its values, while a
    ''' group with either flag True keeps them.
    ''' </summary>
    Private Sub cleanValidateGroupNodes(ByRef xmldoc As XmlDocument, ByRef panelCommon As ucPanelCommon)
        For Each _validateGroup As validateGroup In panelCommon.validateGroupList
            If Not _validateGroup.isForceValidate AndAlso
               Not _validateGroup.isValidateTarget Then
                For Each _control As ucControlCommon In _validateGroup.controls
                    If _control.currentNode IsNot Nothing Then
                        _control.currentNode.InnerText = ""
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds the extension for the chosen filter when it is missing: "meta" with filter 1 becomes
    ''' "meta.xml", while "meta.XML" is kept because the test ignores case. If that file exists and
    ''' the user answers No, setting e.Cancel keeps the dialog open so another name can be chosen.
    ''' The final name is written back to the dialog, so the caller saves to it.
    ''' </summary>
    Private Sub FileDialog_FileOkEventHandler(sender As Object, e As System.ComponentModel.CancelEventArgs)

        Dim _sfd As SaveFileDialog = DirectCast(sender, SaveFileDialog)
        Dim _fileName As String = ""
        Select Case _sfd.FilterIndex
            Case 1
                If Path.GetExtension(_sfd.FileName).ToUpper <> ".XML" Then
                    _fileName = _sfd.FileName & ".xml"
                Else
                    _fileName = _sfd.FileName
                End If
            Case 2
                If Path.GetExtension(_sfd.FileName).ToUpper <> ".CSV" Then
                    _fileName = _sfd.FileName & ".csv"
                Else
                    _fileName = _sfd.FileName
                End If

        End Select
        If File.Exists(_fileName) Then
            If MessageBox.Show("ファイル " & _fileName & " は既に存在します。" & Environment.NewLine &
               "置き換えますか？", "名前を付けて保存", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) =
                       DialogResult.No Then
                e.Cancel = True
            End If
        End If
        _sfd.FileName = _fileName

    End Sub


End Class
