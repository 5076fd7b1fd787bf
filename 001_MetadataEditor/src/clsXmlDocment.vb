' Keeps one metadata XML document whose elements live in a fixed namespace, queried through the
' prefix "p", and always built from a template file next to the executable. Every load path first
' reloads that template and rebuilds the namespace manager. Then it fills the template: plain XML
' files are checked for the JMP 2.0 markers and their text values are merged in, while CSV and
' survey files are handed to helper classes. Saving writes a pruned copy rather than the live
' document: it round-trips through a temp file, drops empty nodes, turns "%now%" into today's date
' and picks the encoding from characterSet. Problems are reported through two alert callbacks,
' which do nothing unless the caller replaces them.
Imports System.Xml
Imports System.Xml.Schema
Imports System.Reflection
Imports System.IO

Public Class clsXmlDocment
    ''' <summary>
    ''' Read from application settings once, when the type is first used.
    ''' </summary>
    Public Shared ReadOnly CNST_DEFAULT_XML As String = My.Settings.OriginXmlFileName
    Public Shared ReadOnly CNST_SCHEMA_FILENAME As String = My.Settings.SchemaFileName
    Public Shared ReadOnly CNST_PRINTXSL_FILENAME As String = My.Settings.PrintXslFileName
    Public Const CNST_NAMESPACE As String = "http://zgate.gsi.go.jp/ch/jmp/"
    Public Const CNST_ROOTNODE As String = "MD_Metadata"
    Protected Const CNST_PREFIX As String = "p"

    Protected _namespaceManager As XmlNamespaceManager
    Protected _xmlDoc As XmlDocument
    Protected _schemaSet As XmlSchemaSet
    Protected _fileName As String
    Protected _initFileName As String

    Protected _isInitialized As Boolean
    Protected _initializer As clsInitializer
    Protected _isFileLoaded As Boolean = False
    ''' <summary>
    ''' Positional sibling-set paths already expanded by CreateSakiNode; cleared at the start of
    ''' each copyDocument so each repeating group is grown at most once per merge.
    ''' </summary>
    Protected _CheckedXPath As IDictionary(Of String, Boolean) = New Dictionary(Of String, Boolean)

    ''' <summary>
    ''' Leaves the document, manager and both alert actions unset; a subclass must assign them
    ''' before any load or alert.
    ''' </summary>
    Protected Sub New()
        '継承専用
    End Sub
    ''' <summary>
    ''' Template path is the executable's folder plus the configured file name; since it equals the
    ''' argument, loadXml takes its template branch, and _isInitialized records whether the template
    ''' existed.
    ''' </summary>
    Public Sub New(ByVal initializer As clsInitializer)
        _initializer = initializer
        _initFileName = System.IO.Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location) & "\" & CNST_DEFAULT_XML
        ' No-op defaults let every Invoke call run before the caller assigns real handlers.
        ErrorAlertAction = Sub(message, title)
                               '処理なし
                           End Sub
        WarningAlertAction = Sub(message, title)
                                 '処理なし
                             End Sub

        If File.Exists(_initFileName) = True Then
            loadXml(_initFileName)
            _isInitialized = True
        Else
            _isInitialized = False
        End If
    End Sub
    ''' <summary>
    ''' The given file becomes the template path, so loadXml loads it as-is with no JMP check or
    ''' merge; _isInitialized stays False.
    ''' </summary>
    Public Sub New(ByVal xmlFileName As String, ByVal initializer As clsInitializer)
        _initializer = initializer
        _initFileName = xmlFileName
        ErrorAlertAction = Sub(message, title)
                               '処理なし
                           End Sub
        WarningAlertAction = Sub(message, title)
                                 '処理なし
                             End Sub
        loadXml(xmlFileName)
    End Sub
    Public Property ErrorAlertAction As Action(Of String, String)
    Public Property WarningAlertAction As Action(Of String, String)
    Public ReadOnly Property initializer() As clsInitializer
        Get
            Return _initializer
        End Get
    End Property
    Public ReadOnly Property isFileLoaded() As Boolean
        Get
            Return _isFileLoaded
        End Get
    End Property
    Public ReadOnly Property isInitialized() As Boolean
        Get
            Return _isInitialized
        End Get
    End Property
    Public ReadOnly Property initFileName() As String
        Get
            Return _initFileName
        End Get
    End Property

    Public ReadOnly Property schemaSet() As XmlSchemaSet
        Get
            Return _schemaSet
        End Get
    End Property
    Public ReadOnly Property xmlDoc() As XmlDocument
        Get
            Return _xmlDoc
        End Get
    End Property
    Public ReadOnly Property namespaceManager() As XmlNamespaceManager
        Get
            Return _namespaceManager
        End Get
    End Property
    ''' <summary>
    ''' Reloads the template through loadXml's template branch, which also replaces "%now%";
    ''' _fileName is left as it was.
    ''' </summary>
    Public Sub loadNew()
        _isFileLoaded = False
        loadXml(_initFileName)
    End Sub
    Public Function loadCSV(ByVal fileName As String) As Boolean
        'CSV用のロード処理
        Dim clsCSV = New clsCSVXML(_initializer)
        If clsCSV.isJMP20CSV(fileName) = False Then
            Me.ErrorAlertAction.Invoke("指定したファイルはサポートしていません。", "確認")
            Return False
        End If
        ' The template and manager must be in place before import, because import receives this
        ' instance and writes into its document.
        _xmlDoc = New XmlDocument
        _xmlDoc.Load(_initFileName)    'リセット用の処理
        _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
        _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)
        clsCSV.import(Me, fileName)
        ' An empty name means the parameterless SaveXml has no path until SaveXml(fileName) is
        ' called.
        _fileName = "" '新規ファイル扱いとする
        setSchemaSet() 'スキーマに使用するファイル名が変わるため，再設定する
        _isFileLoaded = True
        Return True
    End Function
    Public Function loadSurveyXML(fileName As String) As Boolean
        '測量情報管理ファイル用のロード処理
        '存在チェック
        Dim clsSurvey = New clsSurveyXML(_initializer)
        If clsSurvey.isSurveyXML(fileName) = False Then
            Me.ErrorAlertAction.Invoke("指定したファイルは測量情報管理ファイルとしてサポートしていません。", "確認")
            Return False
        End If
        _xmlDoc = New XmlDocument
        _xmlDoc.Load(_initFileName)
        _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
        _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)
        ' The helper is pointed at this instance before loadSurvey, so the survey data lands in
        ' the freshly reset template.
        clsSurvey.xmlDoc = Me
        clsSurvey.loadSurvey(fileName)
        _fileName = "" '新規ファイル扱いとする
        setSchemaSet() 'スキーマに使用するファイル名が変わるため，再設定する
        _isFileLoaded = True
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the schema set on every call, then rejects survey files before choosing a branch.
    ''' </summary>
    Public Function loadXml(ByVal fileName As String) As Boolean

        'スキーマセットを設定
        setSchemaSet()
        Dim clsSurvey = New clsSurveyXML(_initializer)
        If clsSurvey.isSurveyXML(fileName) = True Then
            Me.ErrorAlertAction.Invoke("[" & fileName & "]は、測量情報管理ファイルです。", "確認")
            Return False
        End If
        ' Parses as (_initFileName = fileName) = False, so this branch runs only for a file other
        ' than the template.
        If _initFileName = fileName = False Then
            'デフォルトではない場合
            If isMetadata20(fileName) = False Then Return False

            _xmlDoc = New XmlDocument
            _xmlDoc.Schemas = _schemaSet
            _xmlDoc.Load(_initFileName)
            _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
            _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)

            Dim doc = New XmlDocument
            Try
                doc.Load(fileName)
            Catch ex As Exception
                Me.ErrorAlertAction.Invoke("[" & fileName & "]を開くときに、以下のエラーが発生しました。" & Environment.NewLine & ex.Message, "エラー")
                Return False
            End Try
            ' Only values that find a matching place in the template survive; CheckNode inside
            ' copyDocument warns when some do not.
            copyDocument(doc, _xmlDoc)
            _fileName = fileName
            _isFileLoaded = True
        Else
            _xmlDoc = New XmlDocument
            _xmlDoc.Schemas = _schemaSet
            _xmlDoc.Load(_initFileName)
            ' The "%now%" query uses no prefix, so it can run before the manager is rebuilt.
            ChangeNow(_xmlDoc)
            _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
            _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Any exception from the export is swallowed and reported only as False.
    ''' </summary>
    Public Function ExportCsv(ByVal fileName As String) As Boolean
        Try
            Dim clsCSV = New clsCSVXML(_initializer)
            clsCSV.export(Me, fileName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' _fileName changes only after the write succeeds; any exception, including a missing
    ''' characterSet node, returns False.
    ''' </summary>
    Public Function SaveXml(ByVal fileName As String) As Boolean
        Try
            Dim xml = ChangeNow(getCleanXmlDoc)
            SaveChangeCharactorSet(xml, fileName)
            _fileName = fileName
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Uses the remembered path, which is empty after loadCSV or loadSurveyXML, so that save fails
    ''' and returns False.
    ''' </summary>
    Public Function SaveXml() As Boolean
        Try
            Dim xml = ChangeNow(getCleanXmlDoc)
            '削除ノードがあっても複製されないため，
            SaveChangeCharactorSet(xml, _fileName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns a separate document; _xmlDoc itself is never pruned or date-stamped here.
    ''' </summary>
    Public Overridable Function getCleanXmlDoc() As XmlDocument
        '一度保存しないと，メモリ上の不要部分が削除されないため，
        '実行時一時フォルダに保存後クリーニングする
        Dim tempFileName As String = System.IO.Path.GetTempFileName
        ' GetTempFileName creates an empty file; it is removed so only the ".xml" name below is
        ' used.
        System.IO.File.Delete(tempFileName)

        Dim tempXmlfileName As String = tempFileName & ".xml"

        DirectCast(xmlDoc.Clone, XmlDocument).Save(tempXmlfileName)

        ' Passing the temp path as the template makes loadXml reparse it unchanged, which also
        ' replaces "%now%".
        Dim temoXmlDoc = New clsXmlDocment(tempXmlfileName, _initializer)
        System.IO.File.Delete(tempXmlfileName)
        Dim nodes = temoXmlDoc.xmlDoc.ChildNodes
        ' Prunes starting from the document's child nodes, so any top-level node with empty text
        ' is dropped too.
        DeleteNode(nodes)
        Return temoXmlDoc.xmlDoc


    End Function
#Region "XML関連処理"

    ''' <summary>
    ''' Prefixes every step, keeping predicates: "MD_Metadata/characterSet" becomes
    ''' "p:MD_Metadata/p:characterSet", and "a[2]/b" becomes "p:a[2]/p:b".
    ''' </summary>
    Public Function getTagWithPrefix(ByVal tag As String) As String
        Dim retStr = tag
        retStr = retStr.Replace("/", "/" & CNST_PREFIX & ":")
        retStr = CNST_PREFIX & ":" & retStr
        Return retStr
    End Function

    ''' <summary>
    ''' Climbs through element ancestors only and drops the trailing slash; the argument must be an
    ''' element, otherwise the path is empty and Substring throws.
    ''' </summary>
    Public Function getXpath(ByRef targetNode As XmlNode) As String
        Dim pNode = targetNode
        Dim Xpath As String = ""
        'Xpathを再構築
        While Not pNode Is Nothing And TypeOf pNode Is XmlElement
            Xpath = pNode.Name & "/" & Xpath
            pNode = pNode.ParentNode
        End While
        Return Xpath.Substring(0, Xpath.Length - 1)
    End Function
    ''' <summary>
    ''' Indexes every ancestor of the target by its 1-based place among same-named siblings, but not
    ''' the target itself. For a title in the second citation the result is
    ''' "MD_Metadata[1]/citation[2]/title". The loop stops at the document node, and a node outside
    ''' the "p" namespace gets index 0, which matches nothing.
    ''' </summary>
    Public Function getXPathWithPosition(ByRef targetNode As XmlNode, ByRef xmlDoc As XmlDocument) As String
        Dim pNode = targetNode.ParentNode
        Dim Xpath As String = ""
        'Xpathを再構築
        While Not pNode.ParentNode Is Nothing
            Dim nodesNode = pNode.ParentNode.SelectNodes(getTagWithPrefix(pNode.Name), Me.namespaceManager)
            '同じタグのノードの中で自分がどこにいるかを判断
            Dim position As Integer = 0
            For i = 1 To nodesNode.Count
                If nodesNode.Item(i - 1) Is pNode Then
                    position = i
                    Exit For
                End If
            Next
            Xpath = pNode.Name & "[" & position.ToString & "]/" & Xpath
            pNode = pNode.ParentNode
        End While
        Xpath = Xpath & targetNode.Name
        Return Xpath

    End Function
    ''' <summary>
    ''' Extends the path one step at a time from the root, and returns the first prefix that matches
    ''' several nodes, without the root, with its count in groupCount. If two MD_Metadata/a/b nodes
    ''' exist, "MD_Metadata/a/b/c" gives "a/b" and groupCount=2. When no step repeats, or the input
    ''' is blank, it returns "" and leaves groupCount unchanged.
    ''' </summary>
    Public Function getGroupTag(ByVal xmlTag As String, ByRef groupCount As Integer) As String
        '生成される可能性のあるノード数，groupcountを返す
        'rootNodeから自身までのグループ
        Dim allNodes() As String = xmlTag.Split("/")
        Dim search = CNST_ROOTNODE
        If xmlTag.Trim = "" Then Return ""
        For Each node In allNodes
            If node = CNST_ROOTNODE Then Continue For
            search = search & "/" & node
            Dim retNodes = _xmlDoc.SelectNodes(getTagWithPrefix(search), Me.namespaceManager)
            If retNodes.Count > 1 Then
                groupCount = retNodes.Count
                Return search.Substring(CNST_ROOTNODE.Length + 1)
            End If
        Next
        Return ""
    End Function
#End Region

#Region "ノード操作処理"
    ''' <summary>
    ''' Starts at the children of each top-level node, so the root element itself is never expanded
    ''' or copied.
    ''' </summary>
    Protected Overridable Sub copyDocument(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument)
        Me._CheckedXPath.Clear()
        For Each mNode As XmlNode In motoDoc.ChildNodes
            copyNodes(mNode.ChildNodes, sakiDoc, motoDoc, _initializer)
        Next
        CheckNode(sakiDoc, motoDoc)
    End Sub

    ''' <summary>
    ''' Pre-order walk: the target's repeating group is grown before any value in it is copied. A
    ''' leaf with text, in practice a text node, causes its parent element's text to be copied.
    ''' </summary>
    Private Sub copyNodes(ByRef nodes As XmlNodeList, ByRef sakiDoc As XmlDocument, ByRef motoDoc As XmlDocument, ByRef initializer As clsInitializer)
        For Each node As XmlNode In nodes
            CreateSakiNode(motoDoc, sakiDoc, node, initializer)
            If node.ChildNodes.Count = 0 AndAlso node.InnerText <> "" Then
                CopyNode(motoDoc, sakiDoc, node.ParentNode)
            End If
            copyNodes(node.ChildNodes, sakiDoc, motoDoc, initializer)
        Next
    End Sub
    ''' <summary>
    ''' Warns at most once per merge, however many values were dropped.
    ''' </summary>
    Private Sub CheckNode(ByRef sakiDoc As XmlDocument, ByRef motoDoc As XmlDocument)
        For Each mNode As XmlNode In motoDoc.ChildNodes
            If existsNode(sakiDoc, mNode.ChildNodes) = False Then
                Me.WarningAlertAction.Invoke("繰り返しの上限値を超えているため、取り込めないデータがあります。", "確認")
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each text leaf must resolve in the target through its parent's fully indexed path; the first
    ''' one that does not ends the check with False.
    ''' </summary>
    Private Function existsNode(ByRef sakiDoc As XmlDocument, ByVal motoNodes As XmlNodeList) As Boolean
        Dim checkxpath As String = ""
        For Each mNode As XmlNode In motoNodes
            If mNode.ChildNodes.Count = 0 AndAlso TypeOf mNode Is XmlText Then
                checkxpath = getXPathWithPosition(mNode.ParentNode, mNode.OwnerDocument)
                If sakiDoc.SelectNodes(getTagWithPrefix(checkxpath), Me.namespaceManager).Count = 0 Then Return False
            End If
            If existsNode(sakiDoc, mNode.ChildNodes) = False Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Builds the target path upward, adding an index only where several same-named siblings exist.
    ''' The second keyword under a single keywords element becomes ".../keywords/keyword[2]", while
    ''' a unique node keeps its bare name. A path with no match is skipped silently here.
    ''' </summary>
    Private Sub CopyNode(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument, ByRef targetNode As Xml.XmlNode)

        Dim xPathBase As String = ""
        Dim wNode = targetNode
        While Not wNode.ParentNode Is Nothing
            Dim xPath = getXPathWithPosition(wNode, motoDoc)
            Dim ns = motoDoc.SelectNodes(getTagWithPrefix(xPath), Me.namespaceManager)

            Dim position = 0
            If ns.Count > 1 Then
                For i = 1 To ns.Count
                    If ns.Item(i - 1) Is wNode Then
                        position = i
                        Exit For
                    End If
                Next
            End If
            If position <> 0 Then
                xPathBase = wNode.Name & "[" & position.ToString & "]/" & xPathBase
            Else
                xPathBase = wNode.Name & "/" & xPathBase
            End If
            wNode = wNode.ParentNode
        End While
        xPathBase = xPathBase.Substring(0, xPathBase.Length - 1)
        Dim sNode = sakiDoc.SelectSingleNode(getTagWithPrefix(xPathBase), Me.namespaceManager)
        If sNode Is Nothing Then
            '生成可能な場所に入らないケース
            Exit Sub
        End If
        ' Setting InnerText replaces whatever children the template node had with one text node.
        sNode.InnerText = targetNode.InnerText


    End Sub
    '複写可能なノードの場合は複写する。
    Private Sub CreateSakiNode(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument, ByRef targetNode As Xml.XmlNode, ByRef initializer As clsInitializer)

        ' Path of the parent's sibling set, since the parent itself carries no index, so each
        ' child of that parent maps to the same key.
        Dim xpath = getTagWithPrefix(getXPathWithPosition(targetNode.ParentNode, motoDoc))
        If Me._CheckedXPath.ContainsKey(xpath) = True Then Exit Sub
        Me._CheckedXPath.Add(xpath, True)

        Dim motoNodes = motoDoc.SelectNodes(xpath, Me.namespaceManager)
        ' A single source node means no repetition is needed; this also returns early for children
        ' of the root, before the Substring below could fail on the root path.
        If motoNodes.Count = 1 Then Exit Sub
        ' Only groups that the initializer knows by their tag path, with the root removed, may be
        ' repeated.
        If initializer.getInitDataKeyIsTagName(getXpath(targetNode.ParentNode).Substring(CNST_ROOTNODE.Length + 1)) Is Nothing Then
            '繰り返しがないノードの場合，元ノードのカウントが１以上の場合を除く
            Exit Sub
        End If
        '繰り返し準備がなければノードを複製
        Dim sakiNodes = sakiDoc.SelectNodes(xpath, Me.namespaceManager)
        ' Grows the target up to the source count only if the template already holds at least one
        ' copy. With 3 source keywords and 1 template keyword, two deep clones, including any
        ' template values, are inserted after the first.
        If sakiNodes.Count <> 0 AndAlso sakiNodes.Count < motoNodes.Count Then
            For pNodecount = 1 To motoNodes.Count - sakiNodes.Count
                Dim newNode = sakiNodes.Item(0).Clone
                sakiNodes.Item(0).ParentNode.InsertAfter(newNode, sakiNodes.Item(0))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reads the next sibling before any removal so the walk is not broken. Nodes whose whole
    ''' subtree has empty text are removed, and others are descended into: in
    ''' &lt;a&gt;&lt;b/&gt;&lt;c&gt;x&lt;/c&gt;&lt;/a&gt;, b goes and c stays. Attributes do not
    ''' count toward InnerText, and an empty list does nothing.
    ''' </summary>
    Protected Sub DeleteNode(ByRef pNodes As XmlNodeList)
        Dim refNode As XmlNode
        refNode = pNodes.Item(0)
        While Not refNode Is Nothing
            Dim currentNode As XmlNode = refNode
            refNode = refNode.NextSibling
            If currentNode.InnerText = "" Then
                currentNode.ParentNode.RemoveChild(currentNode)
            Else
                DeleteNode(currentNode.ChildNodes)
            End If
        End While
    End Sub
#End Region

#Region "ファイル操作処理"
    ''' <summary>
    ''' A new set each call, binding the namespace to the schema file beside the executable; a
    ''' missing file makes Add throw.
    ''' </summary>
    Private Sub setSchemaSet()
        _schemaSet = New XmlSchemaSet
        Dim assem As [Assembly] = [Assembly].GetExecutingAssembly()
        Dim strSchemaFilePath = System.IO.Path.GetDirectoryName(assem.Location) & "\" & CNST_SCHEMA_FILENAME
        _schemaSet.Add(CNST_NAMESPACE, strSchemaFilePath)
    End Sub
    Private Function isMetadata20(ByVal fileName As String) As Boolean
        Dim tempDoc = New XmlDocument
        ' The extension check ignores case, so ".xml" and ".XML" both pass.
        If IO.Path.GetExtension(fileName).ToUpper <> ".XML" Then
            Me.ErrorAlertAction.Invoke("[" & fileName & "]は、JMP2.0形式のファイルではありません。", "確認")
            Return False
        End If
        Try
            tempDoc.Load(fileName)
        Catch ex As Exception
            Me.ErrorAlertAction.Invoke("[" & fileName & "]を開くときに、以下のエラーが発生しました。" & Environment.NewLine & ex.Message, "エラー")
            Return False
        End Try

        ' Both values must match exactly, with no trimming, so a version of "2.00" is rejected.
        Dim searchNodeList As IDictionary(Of String, String) = New Dictionary(Of String, String)
        searchNodeList.Add(CNST_ROOTNODE & "/metadataStandardName", "JMP")
        searchNodeList.Add(CNST_ROOTNODE & "/metadataStandardVersion", "2.0")

        For Each Nodes In searchNodeList
            Dim tempnode As XmlNode
            Try
                ' Uses the current namespace manager; any exception from the query is reported as
                ' the file not being JMP 2.0.
                tempnode = tempDoc.SelectSingleNode(getTagWithPrefix(Nodes.Key), Me.namespaceManager)
            Catch ex As Exception
                Me.ErrorAlertAction.Invoke("[" & fileName & "]は、JMP2.0形式のファイルではありません。", "確認")
                Return False
            End Try

            If tempnode Is Nothing OrElse tempnode.InnerText <> Nodes.Value Then
                Me.ErrorAlertAction.Invoke("[" & fileName & "]は、JMP2.0形式のファイルではありません。", "確認")
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Takes the fileIdentifier text and drops every character that is invalid in a file name, for
    ''' example "ab/c:d" becomes "abcd". The node must exist, otherwise InnerText throws.
    ''' </summary>
    Protected Function getDefaultFileName() As String
        Dim RetFileNameNode As XmlNode = _xmlDoc.SelectSingleNode(getTagWithPrefix(CNST_DEFAULT_SAVEFILENAMENODE), _namespaceManager)
        Dim RetVal As String = ""
        If RetFileNameNode.InnerText <> "" Then
            RetVal = RetFileNameNode.InnerText
        End If
        Dim invalidNames() As Char = System.IO.Path.GetInvalidFileNameChars
        Dim ResultStr As String = ""
        Dim eq As Boolean = False
        For i = 0 To RetVal.Length - 1
            eq = False
            For Each flag In invalidNames
                If RetVal.Substring(i, 1).IndexOf(flag) <> -1 Then
                    eq = True
                    Exit For
                End If
            Next
            If eq = False Then
                ResultStr = ResultStr & RetVal.Substring(i, 1)
            End If
        Next
        Return ResultStr
    End Function
    Protected Const CNST_DEFAULT_SAVEFILENAMENODE = CNST_ROOTNODE & "/" & "fileIdentifier"
#End Region


    Public Function ChangeNow(ByVal xmlDoc As XmlDocument) As XmlDocument
        Dim nodes As XmlNodeList
        ' Matches only elements with a text child exactly "%now%"; the same document is changed
        ' and returned.
        nodes = xmlDoc.SelectNodes(".//*[text()='%now%']", _namespaceManager)
        For Each node As XmlNode In nodes
            ' Zero-padded, so month 3 and day 5 become "03" and "05"; uses the local date.
            node.InnerText = Today.Year.ToString("0000") & "-" & Today.Month.ToString("00") & "-" & Today.Day.ToString("00")
        Next
        Return xmlDoc
    End Function
    ''' <summary>
    ''' Code "004" writes UTF-8 and "023" writes Shift_JIS, both indented; any other code writes no
    ''' file, and a missing characterSet node throws.
    ''' </summary>
    Private Sub SaveChangeCharactorSet(ByVal xmlDoc As XmlDocument, ByVal fileName As String)
        Dim charNode As XmlNode = xmlDoc.SelectSingleNode(getTagWithPrefix("MD_Metadata/characterSet"), _namespaceManager)
        If charNode.InnerText = "004" Then
            Using xw As XmlTextWriter = New XmlTextWriter(fileName, System.Text.Encoding.GetEncoding("UTF-8"))
                '改行とインデントを設定する
                xw.Formatting = Formatting.Indented
                xmlDoc.Save(xw)
            End Using
        ElseIf charNode.InnerText = "023" Then
            Using xw As XmlTextWriter = New XmlTextWriter(fileName, System.Text.Encoding.GetEncoding("Shift_Jis"))
                '改行とインデントを設定する
                xw.Formatting = Formatting.Indented
                xmlDoc.Save(xw)
            End Using
        End If

    End Sub
End Class
