' Keeps a checked list of codes in step with a group of same-named sibling XML elements, one
' element per checked entry. setXMLNode records where the current element sits and checks the
' entries that match the existing elements. initializeValue and each user check then remove all
' those siblings and write a fresh set at the recorded position. setCode writes entries as
' "code:value" text, and getCodeValue turns an entry back into the code stored in the XML, so
' entries and element text meet on that code. _isClear keeps the ItemCheck handler from rewriting
' the XML while checks are changed by code.
Imports System.Xml

Public Class ucCheckedListBox
    Inherits ucControlCommon
#Region "メンバー変数"
    ''' <summary>
    ''' While True, clbList_ItemCheck returns at once, so checks changed by setXMLNode do not
    ''' rewrite the XML.
    ''' </summary>
    Private _isClear As Boolean = False
    ''' <summary>
    ''' Copy of the current element taken in setXMLNode; its name picks out the sibling elements
    ''' that are read back into checks.
    ''' </summary>
    Private _cloneNode As XmlNode
    ''' <summary>
    ''' _parentNode, _previousNode and _nextNode mark where rewritten elements go: after
    ''' _previousNode if there is one, else before _nextNode, else at the end of _parentNode.
    ''' </summary>
    Private _parentNode As XmlNode
    Private _previousNode As XmlNode
    Private _nextNode As XmlNode
    Private _codeList As IList(Of Code)
    ''' <summary>
    ''' Codes held checked: once checked, an entry whose code is in this list cannot be unchecked by
    ''' the user.
    ''' </summary>
    Private _fixValueList As IList(Of String) = New List(Of String)
#End Region
#Region "プロパティ"
    <System.ComponentModel.Browsable(False)> _
    Public Property AddPropFixValueList As IList(Of String)
        Get
            Return _fixValueList
        End Get
        Set(value As IList(Of String))
            _fixValueList = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property AddPropCodeList As IList(Of Code)
        Get
            Return _codeList
        End Get
        Set(value As IList(Of Code))
            _codeList = value
            ' Setting a list rebuilds the entries at once, which drops all checks; setting Nothing
            ' leaves the entries as they were.
            setCode()
        End Set
    End Property

    Public Overrides Property AddPropEnabeld As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(value As Boolean)
            MyBase.AddPropEnabeld = value
            Me.clbList.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property
#End Region
#Region "public Method"
    Public Overrides Sub refreshInputState()
        '項目選択がされているか調査
        Dim checkedChildInnerTexts = From pNode In Me._parentNode.SelectNodes(AddPropXMLDoc.getTagWithPrefix(Me.currentNode.Name), AddPropXMLDoc.namespaceManager).Cast(Of XmlNode)()
                                     Where pNode.InnerText <> ""
                                     Select pNode.InnerText
        ' Input counts as made when any entry starts with the text of a non-empty same-named
        ' element, e.g. entry "01:A" matches element text "01"; this needs _parentNode from
        ' setXMLNode.
        Dim isChecked As Boolean = Me.clbList.Items.Cast(Of Object)().
                            Where(Function(cibItem) checkedChildInnerTexts.Any(Function(childInnerText) cibItem.ToString().StartsWith(childInnerText))).Any()
        If Me.AddPropInput <> isChecked Then
            Me.AddPropInput = isChecked
        End If
    End Sub
    ''' <summary>
    ''' ノードの情報を変更する
    ''' </summary>
    ''' <param name="xmlDoc"></param>
    ''' <remarks></remarks>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        'xmlDocを保持してるか
        MyBase.setXMLNode(xmlDoc)
        ' Raised before the unchecking and lowered only at the end, so neither the clearing nor
        ' the re-checking below reaches the ItemCheck handler.
        _isClear = True
        'すべての項目を初期化
        For cnt As Integer = 0 To Me.clbList.Items.Count - 1
            Me.clbList.SetItemChecked(cnt, False)
        Next
        _cloneNode = Nothing
        _parentNode = Nothing
        _previousNode = Nothing
        _nextNode = Nothing

        ' With no element the references stay Nothing; clbList_ItemCheck creates the element and
        ' fills them in on the first user check.
        If Me.currentNode Is Nothing Then
            _isClear = False
            Me.AddPropInput = False
            Return
        End If

        '初期データ用にクローンを作成
        _cloneNode = Me.currentNode.Clone()
        ' The parent and previous sibling are the insertion points used when the elements are
        ' rewritten.
        _parentNode = Me.currentNode.ParentNode
        _previousNode = Me.currentNode.PreviousSibling
        _nextNode = Me.currentNode.NextSibling
        ' The anchor is the first sibling after every element of this name, as those are removed
        ' when a check changes.
        Do While _nextNode IsNot Nothing AndAlso _nextNode.Name = Me.currentNode.Name
            _nextNode = _nextNode.NextSibling
        Loop
        Me.AddPropInput = False
        ' Each same-named sibling checks every entry starting with its text, so several elements
        ' give several checks, and AddPropInput ends True if any entry matched.
        For Each _childNode As XmlNode In _parentNode.ChildNodes
            If _childNode.Name = _cloneNode.Name AndAlso _childNode.InnerText <> "" Then
                Dim innerText As String = _childNode.InnerText
                For cnt As Integer = 0 To Me.clbList.Items.Count - 1
                    If Me.clbList.Items(cnt).ToString().StartsWith(innerText) Then
                        Me.clbList.SetItemChecked(cnt, True)
                        Me.AddPropInput = True
                    End If
                Next
            End If
        Next
        _isClear = False
    End Sub
    ''' <summary>
    ''' コントロールの値を初期設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub initializeValue()

        ' Nothing happens for an empty initial value or when no element is bound.
        If Me.AddPropInitializeValue <> "" Then
            If currentNode Is Nothing Then
                Return
            End If
            ' Tokens are separated by single spaces, e.g. "01 03" checks entries "01:..." and
            ' "03:..."; a repeated token makes Dictionary.Add throw.
            Dim targetValues As String() = Me.AddPropInitializeValue.Split(" "c)
            Dim targetList = New Dictionary(Of String, String)
            For Each value As String In targetValues
                targetList.Add(value, value)
            Next
            'clbに値があるかを調査し設定する
            For cnt As Integer = 0 To Me.clbList.Items.Count - 1
                Dim sep As Integer = Me.clbList.Items(cnt).ToString().IndexOf(":"c)
                ' An entry matches when its code before the first colon or, failing that, its
                ' whole text is among the tokens; SelectedIndex ends on the last match.
                If sep <> -1 AndAlso targetList.ContainsKey(Me.clbList.Items(cnt).ToString().Substring(0, sep)) Then
                    Me.clbList.SetItemChecked(cnt, True)
                    Me.clbList.SelectedIndex = cnt
                ElseIf targetList.ContainsKey(Me.clbList.Items(cnt).ToString()) Then
                    Me.clbList.SetItemChecked(cnt, True)
                    Me.clbList.SelectedIndex = cnt

                End If
            Next

            ' All same-named elements under the parent are removed, then one clone of the current
            ' element is written per checked entry, holding that entry's code.
            Dim cloneNode As XmlNode = Me.currentNode.Clone()
            For Each _childNode As XmlNode In Me._parentNode.SelectNodes(AddPropXMLDoc.getTagWithPrefix(cloneNode.Name), AddPropXMLDoc.namespaceManager)
                Me._parentNode.RemoveChild(_childNode)
            Next

            Dim addNode As XmlNode = Nothing
            ' Each element goes after the one written before it, so they keep the list order.
            Dim anchorNode As XmlNode = Me._previousNode

            Me.AddPropInput = False
            For cnt As Integer = 0 To Me.clbList.Items.Count - 1
                If Me.clbList.GetItemChecked(cnt) = True Then
                    addNode = cloneNode.Clone()
                    addNode.InnerText = getCodeValue(Me.clbList.Items(cnt).ToString())
                    If Me._previousNode IsNot Nothing Then
                        Me._parentNode.InsertAfter(addNode, anchorNode)
                        anchorNode = addNode
                    ElseIf Me._nextNode IsNot Nothing Then
                        ' With no previous sibling each element goes before the same following
                        ' node, which also keeps list order.
                        Me._parentNode.InsertBefore(addNode, Me._nextNode)
                    Else
                        Me._parentNode.AppendChild(addNode)
                    End If
                    Me.AddPropInput = True
                End If
            Next
            Me.AddPropInput = True
        End If
    End Sub
    ''' <summary>
    ''' コントロールの現在の設定値を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function getValue() As String
        Dim retText As String = ""
        ' Codes of checked entries are joined by commas in list order, e.g. checked "01:A" and "B"
        ' give "01,B"; the last comma is cut off, and nothing checked gives "".
        For cntListIndex As Integer = 0 To Me.clbList.Items.Count - 1
            If Me.clbList.GetItemChecked(cntListIndex) = True Then
                retText &= getCodeValue(Me.clbList.Items(cntListIndex).ToString()) & ","
            End If
        Next
        If retText = "" Then
            Return retText
        End If
        Return retText.Substring(0, retText.Length - 1)
    End Function

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)

    End Sub

#End Region
#Region "Private Method"
    ''' <summary>
    ''' コードをコントロールにとりこむ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setCode()
        ' Entries read "code:value", or just the value when the code is empty, the form
        ' getCodeValue reads back; clearing the items also drops every check.
        If _codeList Is Nothing = False Then
            clbList.Items.Clear()
            For Each _code As Code In _codeList
                If _code.code = "" Then
                    clbList.Items.Add(_code.value, False)
                Else
                    clbList.Items.Add(_code.code & ":" & _code.value, False)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' targetValueに一致するコードを返す
    ''' </summary>
    ''' <param name="targetValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getCodeValue(ByVal targetValue As String) As String
        ' Returns the text before the first colon, or the whole text when there is none, e.g.
        ' "01:A" gives "01".
        Dim sep As Integer = targetValue.IndexOf(":"c)
        If sep = -1 Then
            Return targetValue
        End If
        Return targetValue.Substring(0, sep)
    End Function
#End Region
#Region "イベント"
    Private Sub clbList_Enter(sender As Object, e As EventArgs) Handles clbList.Enter
        RaiseMessage()
        ' recordClass receives the starting value on entry and the end value in clbList_Leave.
        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setStartValue(Me)
        End If
    End Sub

    Private Sub clbList_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles clbList.ItemCheck
        If _isClear = True Then
            Return
        End If
        Dim senderClb As CheckedListBox = CType(sender, CheckedListBox)
        ' Unchecking an entry whose code is in _fixValueList is undone by forcing NewValue back to
        ' Checked; entries without a colon are never held.
        If senderClb.Items(e.Index).ToString().IndexOf(":"c) <> -1 AndAlso _fixValueList.Contains(senderClb.Items(e.Index).ToString().Substring(0, senderClb.Items(e.Index).ToString().IndexOf(":"c))) AndAlso e.CurrentValue = CheckState.Checked AndAlso e.NewValue = CheckState.Unchecked Then
            '固定値の為修正しない
            e.NewValue = CheckState.Checked
            Return
        End If

        ' A first check with no bound element creates one; if that still gives none, the check
        ' changes only the list.
        If currentNode Is Nothing Then
            createXMLNode()
        End If

        If Me.currentNode Is Nothing Then
            Return
        End If

        ' References left Nothing because setXMLNode had no element are taken from the new element
        ' here.
        If _cloneNode Is Nothing Then
            _cloneNode = Me.currentNode.Clone()
        End If
        If _parentNode Is Nothing Then
            _parentNode = Me.currentNode.ParentNode
        End If
        If _previousNode Is Nothing Then
            _previousNode = Me.currentNode.PreviousSibling
        End If

        ' ItemCheck fires before the check changes, so the changed entry is judged by e.NewValue
        ' and the others by GetItemChecked.
        Dim cloneNode As XmlNode = Me.currentNode.Clone()

        For Each _childNode As XmlNode In Me._parentNode.SelectNodes(AddPropXMLDoc.getTagWithPrefix(cloneNode.Name), AddPropXMLDoc.namespaceManager)
            Me._parentNode.RemoveChild(_childNode)
        Next

        Dim addNode As XmlNode = Nothing

        Me.AddPropInput = False
        ' The list is walked from the end; in the _previousNode branch each element goes right
        ' after _previousNode, so the XML ends in list order, e.g. entries 2 then 0 inserted leave
        ' 0 before 2.
        For cnt As Integer = Me.clbList.Items.Count - 1 To 0 Step -1
            If e.Index = cnt And e.NewValue = CheckState.Checked Then
                addNode = cloneNode.Clone()
                addNode.InnerText = getCodeValue(Me.clbList.Items(cnt).ToString())
                If Me._previousNode IsNot Nothing Then
                    Me._parentNode.InsertAfter(addNode, Me._previousNode)
                ElseIf Me._nextNode IsNot Nothing Then
                    Me._parentNode.InsertBefore(addNode, Me._nextNode)
                Else
                    Me._parentNode.AppendChild(addNode)
                End If
                Me.AddPropInput = True
            ElseIf e.Index <> cnt And Me.clbList.GetItemChecked(cnt) = True Then
                addNode = cloneNode.Clone()
                addNode.InnerText = getCodeValue(Me.clbList.Items(cnt).ToString())
                If Me._previousNode IsNot Nothing Then
                    Me._parentNode.InsertAfter(addNode, Me._previousNode)
                ElseIf Me._nextNode IsNot Nothing Then
                    Me._parentNode.InsertBefore(addNode, Me._nextNode)
                Else
                    Me._parentNode.AppendChild(addNode)
                End If
                Me.AddPropInput = True
            End If

        Next
    End Sub

    Private Sub clbList_Leave(sender As Object, e As EventArgs) Handles clbList.Leave
        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setEndValue(Me)
        End If
    End Sub
#End Region
End Class
