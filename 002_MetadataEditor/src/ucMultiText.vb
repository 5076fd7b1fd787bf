''' <summary>
''' Edits a list of text values, one per grid row, each bound to its own node in the XML document.
''' setXMLNode climbs AddPropRepeatLevel ancestors from the bound node, adds copies of that ancestor
''' until there are as many as the row count, gathers the node at the same relative path under each
''' copy into _currentNodes and loads their text into the rows. _RowDatas holds row text keyed by
''' zero-based row index; grid edits are stored there, and setNodes writes every entry to the node
''' of the same index and updates the input flag.
''' </summary>
Public Class ucMultiText
    Inherits ucControlCommon
    ''' <summary>行数</summary>
    Private _rowCount As Integer = 1
    ''' <summary>入力テキストボックス</summary>
    Private _DataGridText As TextBox
    ''' <summary>メタデータ行の値の管理用</summary>
    Private _RowDatas As IDictionary(Of Integer, String) = New Dictionary(Of Integer, String)
    ''' <summary>繰り返しレベル</summary>
    Private _repeatLevel As Integer

    ''' <summary>
    ''' Filled in document order by setXMLNode; setNodes writes _RowDatas(i) into item i, so this
    ''' list must be at least as long as _RowDatas.
    ''' </summary>
    Private _currentNodes As IList(Of Xml.XmlNode) = New List(Of Xml.XmlNode)
    ''' <summary>
    ''' 繰り返しレベル
    ''' </summary>
    ''' <remarks>0で指定されたタブを繰り返す。1でその親を繰り返す。以降数字が増える毎に繰り返す親が祖先になる。</remarks>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Description("繰り返しレベル。0で指定されたタブを繰り返す。1でその親を繰り返す。以降数字が増える毎に繰り返す親が祖先になる。"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property AddPropRepeatLevel() As Integer
        Get
            Return _repeatLevel
        End Get
        Set(ByVal value As Integer)
            _repeatLevel = value
        End Set
    End Property

    ''' <summary>
    ''' 行数の設定
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Description("行数の設定"), _
    System.ComponentModel.DefaultValue(1)> _
    Public Property AddPropRowCount() As Integer
        Get
            ' Reads the live grid rows, not _rowCount, which setXMLNode uses to decide how many
            ' nodes to create.
            Return Me.DataGridView1.Rows.Count
        End Get
        Set(ByVal value As Integer)
            ' Rebuilds the grid, discarding previous text: a value of 3 gives rows numbered 1 to 3
            ' in column 0 and empty entries under keys 0 to 2.
            _rowCount = value
            _RowDatas.Clear()
            DataGridView1.Rows.Clear()
            DataGridView1.Rows.Add(value)
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Me.DataGridView1.Rows(i).Cells(0).Value = i + 1
                _RowDatas.Add(i, "")
            Next
            DataGridView1.Columns(0).ReadOnly = True
        End Set
    End Property

    ''' <summary>
    ''' データグリッドの値を保持するコレクション
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property RowDatas() As IDictionary(Of Integer, String)
        Get
            Return _RowDatas
        End Get
        Set(ByVal value As IDictionary(Of Integer, String))
            _RowDatas = value
        End Set
    End Property


    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            DataGridView1.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    ''' <summary>
    ''' 値が入力されているか再チェック　任意のメタデータで使用
    ''' </summary>
    Public Overrides Sub refreshInputState()
        ' Input counts as present when any row is non-empty; the flag is assigned only when it
        ' changes.
        Dim values As ICollection(Of String) = _RowDatas.Values
        Dim checkV As Boolean = values.Any(Function(x) x <> "")
        If Not (Me.AddPropInput = checkV) Then
            Me.AddPropInput = checkV
        End If
    End Sub

    Public Sub setRowDatasToDataGridView()
        ' Keys must run from 0 to Count-1, and the grid must have that many rows. The rows are
        ' written to the XML too.
        For i As Integer = 0 To _RowDatas.Count - 1
            Me.DataGridView1.Rows(i).Cells(1).Value = _RowDatas(i)
        Next
        setNodes()
    End Sub

    ''' <summary>
    ''' xmlにセットする
    ''' </summary>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)

        'テキストボックスをクリア
        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            ' Grid and _RowDatas are reset to one empty entry per row before loading, so values
            ' from an earlier document never survive.
            Me.DataGridView1.Rows(i).Cells(1).Value = ""
        Next

        'データを保持する配列をクリア
        Me._RowDatas.Clear()

        'データ番号をセットする
        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            Me.DataGridView1.Rows(i).Cells(0).Value = i + 1
            Me._RowDatas.Add(i, "")
        Next

        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(0)

        If (currentNode Is Nothing) Then
            Me.AddPropInput = False
            Exit Sub
        End If

        '親ノードを取得する処理
        Dim node = Me.currentNode
        ' Builds the path from the repeated ancestor down to the bound node. With level 2 and c
        ' under b under a, it becomes "/c", then "/b/c" with node at a, and the leading slash is
        ' dropped to give "b/c"; level 0 leaves it empty, so the bound node itself repeats.
        Dim basePath As String = ""
        For i As Integer = 1 To Me._repeatLevel
            basePath = "/" & node.Name & basePath
            node = node.ParentNode
        Next

        If basePath <> "" Then
            basePath = basePath.Substring(1)
        End If

        'ノードリストを取得
        Dim nodeList As Xml.XmlNodeList
        _currentNodes.Clear()
        Dim xpath = xmlDoc.getTagWithPrefix(xmlDoc.getXPathWithPosition(node, xmlDoc.xmlDoc))
        nodeList = xmlDoc.xmlDoc.SelectNodes(xpath, xmlDoc.namespaceManager)

        'ノードの数が足りない場合は追加する
        If nodeList.Count < _rowCount Then

            '最後のノードをコピーする
            Dim lastNode = nodeList(nodeList.Count - 1)
            ' One deep clone has its bound text emptied, and a copy of it is inserted after the
            ' last node for each missing row, so 2 nodes and a row count of 4 add 2 blank copies.
            Dim cloneNode As Xml.XmlNode = lastNode.CloneNode(True)
            If basePath = "" Then
                cloneNode.InnerText = ""
            Else
                cloneNode.SelectSingleNode(xmlDoc.getTagWithPrefix(basePath), xmlDoc.namespaceManager).InnerText = ""
            End If
            For i = nodeList.Count To _rowCount - 1
                '親ノードの追加
                node.ParentNode.InsertAfter(cloneNode.Clone(), lastNode)
            Next
        End If

        ' Re-selects so the inserted copies are included before each ancestor is mapped to its
        ' bound descendant.
        nodeList = xmlDoc.xmlDoc.SelectNodes(xpath, xmlDoc.namespaceManager)
        For Each node In nodeList
            If basePath = "" Then
                _currentNodes.Add(node)
            Else
                Dim currentNode = node.SelectSingleNode(xmlDoc.getTagWithPrefix(basePath), xmlDoc.namespaceManager)
                _currentNodes.Add(currentNode)
            End If
        Next

        ' Node i is loaded into row i, so setNodes writes each row back to its own node. Nodes
        ' beyond the last row are not shown.
        Dim i2 As Integer = 0
        For Each node In Me._currentNodes
            ' Empty node text leaves the row blank, as reset above.
            If node.InnerText <> "" Then

                Dim value As String = node.InnerText
                Me.DataGridView1.Rows(i2).Cells(1).Value = value
                Me.AddPropInput = True
                Me._RowDatas(i2) = value
            End If

            i2 = i2 + 1

            If i2 >= Me.DataGridView1.Rows.Count Then
                Exit For
            End If

        Next

        '1度でも入力がされてると「済」にする
        Dim checkV As String = ""
        ' Recomputes the flag from all rows, which clears it when every bound node was empty.
        For i As Integer = 0 To Me._RowDatas.Count - 1
            If checkV = "" Then
                If Me._RowDatas(i) <> "" Then
                    checkV = Me._RowDatas(i)
                End If
            End If
        Next

        If checkV <> "" Then
            Me.AddPropInput = True
        Else
            Me.AddPropInput = False
        End If

    End Sub

    Public Overrides Sub initializeValue()
        If AddPropInitializeValue <> "" Then
            If (currentNode IsNot Nothing) Then
                ' Each comma-separated part becomes one row: "a,b,c" gives an upper bound of 2 and
                ' so three rows.
                Dim values As String() = AddPropInitializeValue.Split(",")
                AddPropRowCount = values.GetUpperBound(0) + 1
                ' Binds a node for each of the new rows.
                Me.setXMLNode(AddPropXMLDoc)
                ' Binding loaded document text into _RowDatas, so it is replaced by the initial
                ' values under keys 0 to n-1.
                _RowDatas.Clear()
                For i As Integer = 0 To values.GetUpperBound(0)
                    _RowDatas.Add(i, values(i))
                Next
                ' This also writes the rows to the nodes.
                Me.setRowDatasToDataGridView()
            End If
        End If
    End Sub

    Public Overrides Function getValue() As String
        ' Joins values with commas and drops the trailing one: "a", "", "b" gives "a,,b", while
        ' three empty rows give ",," rather than an empty string.
        Dim value As String = ""
        For Each s As String In _RowDatas.Values
            value = value & s & ","
        Next
        If value <> "" Then
            getValue = value.Substring(0, value.Length - 1)
        Else
            getValue = ""
        End If
    End Function

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
    End Sub

    Private Sub ucMultiText_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Ensures a row exists, since setXMLNode selects the first row's cell.
        If Me.DataGridView1.Rows.Count = 0 Then
            Me.DataGridView1.Rows.Add(1)
        End If
    End Sub

    Private Sub ucMultiText_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.DataGridView1.Columns(0).Width = 50
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        _DataGridText = CType(e.Control, TextBox)
        ' The grid reuses its editing box, so the handler is attached once.
        RemoveHandler _DataGridText.TextChanged, AddressOf DataGridTextChanged
        AddHandler _DataGridText.TextChanged, AddressOf DataGridTextChanged
    End Sub

    Private Sub DataGridView1_Enter(sender As Object, e As EventArgs) Handles DataGridView1.Enter
        ' Enter and Leave pair up, passing this control to recordClass at the start and end of
        ' editing when one is set.
        Me.RaiseMessage()
        If recordClass IsNot Nothing Then
            recordClass.setStartValue(Me)
        End If
    End Sub

    Private Sub DataGridView1_Leave(sender As Object, e As EventArgs) Handles DataGridView1.Leave
        If recordClass IsNot Nothing Then
            recordClass.setEndValue(Me)
        End If
    End Sub

    Private Sub DataGridTextChanged(sender As Object, e As EventArgs)
        ' The editing row's index picks the entry, and all rows are written to the XML on every
        ' keystroke.
        Me._RowDatas(CType(sender, DataGridViewTextBoxEditingControl).EditingControlRowIndex) = _DataGridText.Text
        setNodes()
    End Sub

    Private Sub setNodes()
        ' createXMLNode is tried only when no node is bound and a tag is configured; if still none
        ' is bound, nothing is written, though _RowDatas keeps the text.
        If (currentNode Is Nothing) AndAlso (Me.AddPropXMLTag <> "") Then
            createXMLNode()
        End If
        If Not (currentNode Is Nothing) Then
            Dim checkV As String = ""
            For i As Integer = 0 To _RowDatas.Count - 1
                _currentNodes(i).InnerText = _RowDatas(i)
                If checkV = "" Then
                    If _RowDatas(i) <> "" Then
                        checkV = Me._RowDatas(i)
                    End If
                End If
            Next

            '1度でも入力がされてると「済」にする
            If checkV <> "" Then
                Me.AddPropInput = True
            Else
                Me.AddPropInput = False
            End If
        End If
    End Sub
End Class
