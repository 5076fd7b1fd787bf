' A base Windows Forms user control for one metadata field that binds to an element in an XML
' document rooted at MD_Metadata, shows a caption with a required-mark icon, and reports focus
' messages and input state through events. Designer properties supply a slash-separated tag path,
' an optional group tag and a 1-based group number. setXMLNode finds an existing element, inside
' the Nth group element when a group tag is set, and createXMLNode builds the missing chain of
' elements when nothing is bound. Derived controls supply the value handling through the
' overridable members. Either setXMLNode or AddPropXMLDoc must provide the document before
' createXMLNode can do anything.
Imports System.Xml

Public Class ucControlCommon
    ''' <summary>
    ''' コントロールにフォーカスがあたったときに発生します。
    ''' </summary>
    ''' <param name="sender">イベントを発生したクラス。</param>
    ''' <param name="e">イベント引数です。selectMessageEventArgs型で、selectMessageEventArgsのDescription、Tagsにメッセージを設定してください。</param>
    Public Event Message(ByVal sender As Object, ByVal e As selectMessageEventArgs)
    ''' <summary>
    ''' コントロールの内容が変わったときに発生します。
    ''' </summary>
    ''' <param name="sender">イベントを発生したクラス。</param>
    Public Event EntryChange(ByVal sender As Object, ByVal e As entryEventArgs)

    Private _controlNo As String
    Private _XmlTag As String
    Private _XmlTagJapanese As String
    Private _XmlTagDescription As String
    Private _xmlGroupTag As String
    Private _xmlGroupNo As Integer

    Private _xmlDoc As clsXmlDocment
    Private _currentNode As XmlNode
    Private _picVisible As Boolean = True
    Private _labelText As String
    ''' <summary>
    ''' changeLocation uses this as the caption width, and Panel1 starts right after it.
    ''' </summary>
    Private _labelWidth As Integer = 196 'designerで追加したときにコントロールのAddPropLabelCaptionが196だったため。
    Private _record As clsRecord
    Private _inputOK As Boolean
    Private _enabeld As Boolean = True
    Private _initializeValue As String
    Private _dependentValue As String

    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("コントロールの初期値を示します。")> _
    Public Overridable Property AddPropInitializeValue() As String
        Get
            Return _initializeValue
        End Get
        Set(ByVal value As String)
            _initializeValue = value
            ' The base initializeValue does nothing, so only derived controls apply the new
            ' initial value.
            initializeValue()
        End Set
    End Property

    <ComponentModel.Browsable(True)> _
    <ComponentModel.DefaultValue(True)> _
    <ComponentModel.Description("コントロールが有効かどうかを示します。")> _
    Public Overridable Property AddPropEnabeld() As Boolean
        Get
            Return _enabeld
        End Get
        Set(ByVal value As Boolean)
            _enabeld = value
        End Set
    End Property

    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("コントロールの番号です。設定ファイルから情報を読み込むときに、この番号と一致する設定ファイルの番号の行を使います。")> _
    Public Property AddPropControlNo() As String
        Get
            Return _controlNo
        End Get
        Set(ByVal value As String)
            _controlNo = value
        End Set
    End Property

    ''' <summary>
    ''' XMLのグループ番号です。グループタグ名を指定した場合は必須です。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("XMLのグループ番号です。グループタグ名を指定した場合は必須です。")> _
    Public Property AddPropXMLGroupNo() As Integer
        Get
            Return _xmlGroupNo
        End Get
        Set(ByVal value As Integer)
            _xmlGroupNo = value
        End Set
    End Property

    ''' <summary>
    ''' XMLのグループタグ名です。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("XMLのグループタグ名です。")> _
    Public Property AddPropXMLGroupTag() As String
        Get
            Return _xmlGroupTag
        End Get
        Set(ByVal value As String)
            _xmlGroupTag = value
        End Set
    End Property


    ''' <summary>
    ''' XMLのタグ名です。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("XMLのタグ名です。")> _
    Public Property AddPropXMLTag() As String
        Get
            Return _XmlTag
        End Get
        Set(ByVal value As String)
            _XmlTag = value
        End Set
    End Property

    ''' <summary>
    ''' コントロールのタグの日本語名です。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("XMLのタグの日本語名です。")> _
    Public Property AddPropXMLTagJapanese() As String
        Get
            Return _XmlTagJapanese
        End Get
        Set(ByVal value As String)
            _XmlTagJapanese = value
        End Set
    End Property

    ''' <summary>
    ''' コントロールのタグの説明です。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("XMLのタグの説明です。")> _
    Public Property AddPropXMLDescription() As String
        Get
            Return _XmlTagDescription
        End Get
        Set(ByVal value As String)
            _XmlTagDescription = value
        End Set
    End Property

    ''' <summary>
    ''' ラベルのテキストです。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.Description("ラベルのテキストです。")> _
    Public Property AddPropLabelCaption() As String
        Get
            Return _labelText
        End Get
        Set(ByVal value As String)
            _labelText = value
            ' The caption is pushed to the label at once, so the designer shows it as soon as it
            ' is set.
            TextLabelLabel.Text = _labelText
        End Set
    End Property

    ''' <summary>
    ''' ラベルの必須アイコンの表示、非表示です。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.DefaultValue(True)> _
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    <ComponentModel.Description("必須アイコンの表示、非表示です。")> _
    Public Overridable Property AddPropMustPictureVisible() As Boolean
        Get
            Return _picVisible
        End Get
        Set(ByVal value As Boolean)
            _picVisible = value
            ' The field is assigned first because changeLocation reads _picVisible to decide
            ' whether to reserve the icon's width. Both icons are then shown or hidden together;
            ' which of the two shows afterwards is decided by AddPropInput.
            changeLocation()
            picMust.Visible = _picVisible
            picMustOK.Visible = _picVisible
        End Set
    End Property

    ''' <summary>
    ''' ラベルの幅です。自動的にラベル以外の幅も変更されます。
    ''' </summary>
    <ComponentModel.Browsable(True)> _
    <ComponentModel.DefaultValue(196)> _
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    <ComponentModel.Description("ラベルの幅です。自動的にラベル以外の幅も変更されます。")> _
    Public Property AddPropLabelWidth() As Integer
        Get
            Return _labelWidth
        End Get
        Set(ByVal value As Integer)
            _labelWidth = value
            changeLocation()
        End Set
    End Property

    ''' <summary>
    ''' 他のコントロールに連動する場合に、そのコントロールの数値を設定します。
    ''' </summary>
    <ComponentModel.Browsable(False)> _
    Public Property AddPropDependentValue() As String
        Get
            Return _dependentValue
        End Get
        Set(ByVal value As String)
            _dependentValue = value
        End Set
    End Property

    ''' <summary>
    ''' RecordクラスのShadowです。
    ''' </summary>
    <ComponentModel.Browsable(False)> _
    Public ReadOnly Property recordClass() As clsRecord
        Get
            Return _record
        End Get
    End Property

    <ComponentModel.Browsable(False)> _
    Public Property currentNode() As XmlNode
        Get
            Return _currentNode
        End Get
        Set(ByVal value As XmlNode)
            _currentNode = value
        End Set
    End Property

    <ComponentModel.Browsable(False)> _
    Public Property AddPropXMLDoc() As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
    End Property

    <ComponentModel.Browsable(False)> _
    Public Property AddPropInput() As Boolean
        Get
            Return _inputOK
        End Get
        Set(ByVal value As Boolean)
            _inputOK = value
            ' Exactly one of the two icons is shown: picMust while input is missing, picMustOK
            ' once it is present. EntryChange is raised on every set, even when the value does not
            ' change.
            picMust.Visible = Not _inputOK
            picMustOK.Visible = _inputOK
            RaiseEvent EntryChange(Me, New entryEventArgs(_inputOK))
        End Set
    End Property

    ''' <summary>
    ''' AddPropDependentなどの場合に、親ClassのコントロールNoを設定します。
    ''' </summary>
    Dim _AddPropDependentParentControlNo As String
    <ComponentModel.Browsable(False)> _
    Public Property AddPropDependentParentControlNo() As String
        Get
            Return _AddPropDependentParentControlNo
        End Get
        Set(ByVal value As String)
            _AddPropDependentParentControlNo = value
        End Set
    End Property

    Public Function GetAllUcControlSequence() As IEnumerable(Of ucControlCommon)
        Dim ucControls As IEnumerable(Of ucControlCommon) = Me.Controls.Cast(Of Control).Where(Function(x) TypeOf x Is ucControlCommon).Cast(Of ucControlCommon)()
        ' Recursion returns the leaves. A control with no ucControlCommon children yields itself,
        ' while a container yields only its children's leaves and not itself. Only direct entries
        ' of Me.Controls are examined.
        Return IIf(ucControls.Count = 0, {Me}, ucControls.SelectMany(Function(x) x.GetAllUcControlSequence))
    End Function


    ''' <summary>
    ''' XMLに追加するノードを作成します。
    ''' </summary>
    Public Sub createXMLNode()
        ' Nodes are built only when none is bound yet, a tag is set and a document is present, so
        ' calls after the first success do nothing.
        If _currentNode Is Nothing AndAlso _XmlTag <> "" AndAlso _xmlDoc IsNot Nothing Then

            Dim splitTags As String() = _XmlTag.Split("/")
            ' Without a group tag, the whole tag path is built under MD_Metadata. Otherwise the
            ' element is built inside the group element selected by the group number.
            If _xmlGroupTag = "" Then
                _currentNode = createNotGroupTagNode(_xmlDoc.namespaceManager, _XmlTag)
            Else
                _currentNode = createGroupTagNode(_xmlDoc.namespaceManager)

            End If
        End If
    End Sub
#Region "ABSTRACT - コントロール個別の処理"
    Public Overridable Sub CopyValue(ByRef originControl As ucControlCommon)

    End Sub
    Public Overridable Function getValue() As String
        Return ""
    End Function

    Public Overridable Sub initializeValue()

    End Sub

#End Region

    ''' <summary>
    ''' コントロールにXML交換ファイルのノードを設定します。
    ''' </summary>
    ''' <param name="xmlDoc"></param>
    Public Overridable Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)

        ' With no document, _xmlDoc keeps its previous value and the bound node is left as is.
        If xmlDoc Is Nothing Then
            Exit Sub
        End If
        _xmlDoc = xmlDoc
        ' The document is stored before this check, so a control without a tag still keeps a
        ' reference to it.
        If _XmlTag Is Nothing Then
            Exit Sub
        End If

        If _xmlGroupTag <> "" Then
            Dim groupNode As XmlNode = getGrouptTagNode(_xmlGroupTag, _xmlDoc.namespaceManager)
            ' When the group number has no match, no node is bound.
            If Not groupNode Is Nothing Then
                ' The tag must begin with the group tag followed by "/". For example, group "a/b"
                ' and tag "a/b/c/d" give "c/d", which is searched relative to the group element. A
                ' tag no longer than the group tag plus one character makes Substring throw.
                Dim subTag As String = _XmlTag.Substring(_xmlGroupTag.Length + 1)
                Dim searchAllTag As String = "./" & _xmlDoc.getTagWithPrefix(subTag)
                ' SelectSingleNode returns Nothing when the element is absent, which clears any
                ' node bound earlier.
                _currentNode = groupNode.SelectSingleNode(searchAllTag, _xmlDoc.namespaceManager)
            Else
                _currentNode = Nothing
            End If
        Else
            If _XmlTag <> "" Then
                If xmlDoc.xmlDoc IsNot Nothing Then
                    ' An empty tag, or a document without a loaded XmlDocument, leaves
                    ' _currentNode unchanged on this branch.
                    _currentNode = xmlDoc.xmlDoc.SelectSingleNode(_xmlDoc.getTagWithPrefix("MD_Metadata/" & _XmlTag), _xmlDoc.namespaceManager)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' コントロールにRecordクラスのShadowを設定します。
    ''' </summary>
    ''' <param name="recordClass"></param>
    Public Sub setRecordClass(ByRef recordClass As clsRecord)
        ' Only the reference is stored; recordClass hands the same object back.
        _record = recordClass
    End Sub

    Public Sub RaiseMessage()
        Dim meaageArgs As New selectMessageEventArgs
        meaageArgs.Description = _XmlTagDescription
        ' Tags carries the Japanese name on the first line and the tag path on the second.
        meaageArgs.Tags = _XmlTagJapanese & Environment.NewLine & _XmlTag
        RaiseEvent Message(Me, meaageArgs)

    End Sub

    ''' <summary>
    ''' Unlike AddPropInput, this raises the event without changing the icons or the stored input
    ''' state.
    ''' </summary>
    Public Sub RaiseEntryChange(ByVal isEntry As Boolean)

        RaiseEvent EntryChange(Me, New entryEventArgs(isEntry))

    End Sub

    ''' <summary>
    ''' The base does nothing; derived controls recompute their input state here.
    ''' </summary>
    Public Overridable Sub refreshInputState()

    End Sub
#Region "Private"

    Private Sub changeLocation()
        Dim pictureWidth As Integer
        If _picVisible = True Then
            pictureWidth = picMust.Width
        Else
            pictureWidth = 0
        End If

        ' The icon occupies x = 0, the caption follows it, and Panel1 fills the rest. For example,
        ' with a 16-pixel icon, a 196 caption width and a 500-wide control, the caption sits at x
        ' = 16 and Panel1 at x = 212 with width 288.
        TextLabelLabel.Location = New Point(pictureWidth, 0)
        TextLabelLabel.Width = _labelWidth
        Panel1.Location = New Point(pictureWidth + _labelWidth, 0)
        Panel1.Width = Me.Width - pictureWidth - _labelWidth

    End Sub


    Private Function createGroupTagNode(ByRef manager As XmlNamespaceManager) As XmlNode
        'グループタグがある場合
        'グループタグが2を指していて新しく追加する場合でも1を返す場合がある
        ',で区切ったタグを見て、その順序を追い追加すべきタグの場所を見つけ挿入する必要あり
        Dim groupNodeList As XmlNodeList = _xmlDoc.xmlDoc.SelectNodes(_xmlDoc.getTagWithPrefix("MD_Metadata/" & _xmlGroupTag), manager)
        Dim groupNode As XmlNode = Nothing
        If groupNodeList.Count <> 0 Then
            groupNode = groupNodeList.Item(groupNodeList.Count - 1)
        End If

        Dim newGroupNodeParent As XmlNode = Nothing
        ' getGrouptTagNode returns the group element at position _xmlGroupNo, or Nothing when
        ' there are fewer matches.
        Dim parentGroupNode As XmlNode = getGrouptTagNode(_xmlGroupTag, _xmlDoc.namespaceManager)
        Dim searchTag As String = ""
        Dim splitTags As String() = _xmlGroupTag.Split("/")
        ' When that group element does not exist, the group tag's parent path is built first, and
        ' then one new group element named after the last segment is added. For example, group
        ' "a/b/c" builds "a/b" and then a new "c" element.
        If parentGroupNode Is Nothing Then
            'グループタグが見つからず、そのグループタグも新しく作る必要がある場合
            '区切りの最後のノードがグループに属する
            Dim baseTag As String = ""
            Dim ii As Integer
            ' Each pass prepends "/", so "a/b/c" yields "/a/b", and the Substring below drops the
            ' leading slash. A one-segment group tag leaves baseTag empty, so the new group
            ' element goes directly under MD_Metadata.
            For ii = 0 To splitTags.GetUpperBound(0) - 1
                baseTag = baseTag & "/" & splitTags(ii)
            Next
            If baseTag <> "" Then
                baseTag = baseTag.Substring(1)
            End If
            parentGroupNode = createNotGroupTagNode(_xmlDoc.namespaceManager, baseTag)

            newGroupNodeParent = _xmlDoc.xmlDoc.CreateElement(splitTags(splitTags.GetUpperBound(0)), "http://zgate.gsi.go.jp/ch/jmp/")
            ' InsertAfter needs groupNode to be a child of parentGroupNode. With no existing
            ' group, the new element is appended as the last child instead.
            If groupNode IsNot Nothing Then
                parentGroupNode.InsertAfter(newGroupNodeParent, groupNode)
            Else
                parentGroupNode.AppendChild(newGroupNodeParent)
            End If

            parentGroupNode = newGroupNodeParent
        End If

        'ここ以降、グループのParentが見つかっている、もしくは新しく作成されている

        '並び順に従って挿入
        Dim searchTags As String() = _XmlTag.Substring(_xmlGroupTag.Length + 1).Split("/")
        ' This looks for the deepest existing descendant, trying the full sub-path first and then
        ' ever shorter prefixes. For example, "c/d/e" tries ./c/d/e, then ./c/d, then ./c.
        ' searchTag is cleared after each miss so that the next prefix is rebuilt from scratch.
        For ii As Integer = searchTags.GetUpperBound(0) To 0 Step -1
            For jj As Integer = 0 To ii
                searchTag = searchTag & "/" & _xmlDoc.getTagWithPrefix(searchTags(jj))
            Next
            newGroupNodeParent = parentGroupNode.SelectSingleNode("." & searchTag, manager)
            If newGroupNodeParent IsNot Nothing Then
                Exit For
            Else
                searchTag = ""
            End If
        Next

        Dim parentNode As XmlNode
        If newGroupNodeParent Is Nothing Then
            parentNode = parentGroupNode
        Else
            parentNode = newGroupNodeParent
        End If
        Dim StartIndex As Integer
        ' If the deepest node is the group element itself, every segment is created. Otherwise
        ' creation starts after the first segment whose name matches that node. If no segment
        ' matches, the loop leaves StartIndex one past the end, and the found node is returned
        ' without adding anything.
        If parentNode.Name = splitTags(splitTags.GetUpperBound(0)) Then
            StartIndex = 0
        Else
            For StartIndex = 0 To searchTags.GetUpperBound(0)
                If searchTags(StartIndex) = parentNode.Name Then
                    StartIndex = StartIndex + 1
                    Exit For
                End If
            Next
        End If
        ' The remaining segments are created as a chain, each appended as the last child of the
        ' previous one. The deepest new element is returned.
        For ii As Integer = StartIndex To searchTags.GetUpperBound(0)
            Dim newNode As XmlNode
            newNode = _xmlDoc.xmlDoc.CreateElement(searchTags(ii), "http://zgate.gsi.go.jp/ch/jmp/")
            parentNode.AppendChild(newNode)
            parentNode = newNode
        Next

        Return parentNode

    End Function
    Private Function createNotGroupTagNode(ByRef manager As XmlNamespaceManager, ByRef xmlTag As String) As XmlNode
        'グループタグがなく、直接RootNode（MD_Metadata）のグループに入る場合
        Dim splitTags As String() = xmlTag.Split("/")
        'MD_Metadata/test/test2/testo/test3をすべて作成すれば上からsplitTags.GetUpperBound（0)まで順繰りに見つかってもおかしくない
        'しかし、すべて作成する場合はMD_Metadata/a/b/cにすして欲しいをMD_Metadata/a/bにしてしまう可能性がある
        'だから、上から検索して一つ下のノードのNodeを作る。

        Dim ii As Integer
        Dim searchTag As String = ""
        Dim returnNode As XmlNode = Nothing
        If xmlTag <> "" Then
            For ii = splitTags.GetUpperBound(0) To 0 Step -1
                For jj = 0 To ii
                    searchTag = searchTag & "/" & splitTags(jj)
                Next
                ' For example, tag "a/b/c" with only MD_Metadata/a present tries a/b/c, then a/b,
                ' then a; it finds a, and the steps below create b and then c beneath it.
                returnNode = _xmlDoc.xmlDoc.SelectSingleNode(_xmlDoc.getTagWithPrefix("MD_Metadata" & searchTag), manager)
                If returnNode IsNot Nothing Then
                    Exit For
                Else
                    searchTag = ""
                End If
            Next
        End If
        Dim parentNode As XmlNode
        If returnNode Is Nothing Then
            ' If no prefix exists, the root is used. The root must be present, because
            ' parentNode.Name is read next.
            parentNode = _xmlDoc.xmlDoc.SelectSingleNode(_xmlDoc.getTagWithPrefix("MD_Metadata"), manager)
        Else
            parentNode = returnNode
        End If

        Dim StartIndex As Integer
        ' Starting from the root, every segment of the tag is created.
        If parentNode.Name = "MD_Metadata" Then
            StartIndex = 0
        Else
            For StartIndex = 0 To splitTags.GetUpperBound(0)
                If splitTags(StartIndex) = parentNode.Name Then
                    StartIndex = StartIndex + 1
                    Exit For
                End If
            Next
        End If
        ' An empty tag creates nothing and returns the root element.
        If xmlTag <> "" Then
            For ii = StartIndex To splitTags.GetUpperBound(0)
                Dim newNode As XmlNode
                newNode = _xmlDoc.xmlDoc.CreateElement(splitTags(ii), "http://zgate.gsi.go.jp/ch/jmp/")
                parentNode.AppendChild(newNode)
                parentNode = newNode
            Next
        End If
        Return parentNode
    End Function

    ''' <summary>
    ''' （既存のXML交換ファイルを読み込んだ時）XML交換ファイルのグループのノードを取得します。
    ''' </summary>
    Private Function getGrouptTagNode(ByRef xmlGroupTag As String, ByRef manager As XmlNamespaceManager) As XmlNode

        ' The path comes from the _xmlGroupTag field. Matches are counted from 1, and the one
        ' whose position equals _xmlGroupNo is returned. A group number of 0, a negative one, or
        ' one above the match count gives Nothing.
        Dim nodeList As XmlNodeList = _xmlDoc.xmlDoc.SelectNodes(_xmlDoc.getTagWithPrefix("MD_Metadata/" & _xmlGroupTag), manager)
        Dim l As Integer = 0
        Dim gNode As XmlNode = Nothing

        For Each gNode1 As XmlNode In nodeList
            l = l + 1
            If l = _xmlGroupNo Then
                gNode = gNode1
                Exit For
            End If
        Next
        Return gNode
    End Function

#End Region


End Class

''' <summary>
''' Carries the help text for a focused control. RaiseMessage fills Description and Tags from the
''' tag metadata.
''' </summary>
Public Class selectMessageEventArgs
    Inherits EventArgs
    Public Property Description As String
    Public Property Tags As String

End Class

''' <summary>
''' Carries whether the control currently holds an entry. AddPropInput and RaiseEntryChange raise
''' EntryChange with it.
''' </summary>
Public Class entryEventArgs
    Inherits EventArgs
    Public Property isEntry As Boolean
    Public Sub New(ByVal isEntry As Boolean)
        ' Writes the auto-property's backing field directly, which has the same effect as
        ' assigning isEntry.
        _isEntry = isEntry
    End Sub
End Class
