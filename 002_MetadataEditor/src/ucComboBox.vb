' Wraps a single combo box, cmbCombo, so that it edits the inner text of an XML node held by the
' ucControlCommon base. Items are built from a Code list. They show as "code:value", or as the
' value alone when AddPropIsShowCode is False, and the node always receives the code where one can
' be found. setXMLNode copies node text into the combo. The TextChanged/SelectedIndexChanged
' handler writes the combo back, and _isClear suppresses that write-back while clearing. A
' dependent parent control can drive the selection through its EntryChange event. Style and the
' show-code flag should be set before AddPropCodeList, because items are built only when the list
' is assigned.
Imports System.ComponentModel

''' <summary>
''' コンボボックスを表すコントロール管理用クラス。
''' </summary>
Public Class ucComboBox
    Inherits ucControlCommon

    ''' <summary>
    ''' True only while setXMLNode clears the selection, so the change handler neither creates a
    ''' node nor writes back.
    ''' </summary>
    Private _isClear As Boolean

    Private _style As ComboBoxStyle
    ''' <summary>
    ''' Source of the combo items and of every code/value translation, so the translation helpers
    ''' need it to be non-null.
    ''' </summary>
    Private _codeList As IList(Of Code)
    Private _parentValue As DependentParentValue
    Private _isShowCode As Boolean = True

    ''' <summary>
    ''' コントロールの初期化メソッドです。
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' [プロパティ]リストにコードを表示するかどうかを示します。
    ''' </summary>
    ''' <returns>リストにコードを表示するかどうか</returns>
    <Browsable(True)> _
    <DefaultValue(True)> _
    <Description("リストにコードを表示するかどうかを示します。")> _
Public Property AddPropIsShowCode() As Boolean
        Get
            Return Me._isShowCode
        End Get
        Set(ByVal value As Boolean)
            Me._isShowCode = value
        End Set
    End Property

    ''' <summary>
    ''' [プロパティ] 親コントロールの値に依存して変更する値のクラスです。
    ''' </summary>
    ''' <value>親コントロールの値に依存して変更する値のクラス</value>
    ''' <returns>親コントロールの値に依存して変更する値のクラス</returns>
    <Browsable(False)> _
Public Property AddPropDependentParentValue() As DependentParentValue
        Get
            Return Me._parentValue
        End Get
        Set(ByVal value As DependentParentValue)
            Me._parentValue = value

            If Not Me._parentValue Is Nothing Then
                ' Each non-null assignment attaches parentChange to that parent's EntryChange
                ' event.
                AddHandler Me._parentValue.parentControl.EntryChange, AddressOf Me.parentChange
            End If
        End Set
    End Property

    ''' <summary>
    ''' [プロパティ] このコントロールに表示するコードのリストです。
    ''' </summary>
    ''' <value>表示するコードのリスト</value>
    ''' <returns>表示するコードのリスト</returns>
    <Browsable(False)> _
Public Property AddPropCodeList() As IList(Of Code)
        Get
            Return Me._codeList
        End Get
        Set(ByVal value As IList(Of Code))
            Me._codeList = value
            ' Items are rebuilt right away, using the current style and show-code flag; changing
            ' either later does not rebuild them.
            Me.setCode()
        End Set
    End Property

    ''' <summary>
    ''' [プロパティ] コンボボックスのスタイルです。
    ''' </summary>
    ''' <value>変更対象のスタイル</value>
    ''' <returns>現在のスタイル</returns>
  <Browsable(True)> _
    <DefaultValue(1)> _
    <Description("コンボボックスのスタイルです。")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    Public Property AddPropDropDownStyle() As ComboBoxStyle
        Get
            Return Me._style
        End Get
        Set(ByVal value As ComboBoxStyle)
            Me._style = value
            Me.cmbCombo.DropDownStyle = Me._style
        End Set
    End Property

    ''' <summary>
    ''' [プロパティ] コントロールの操作可否を示すフラグです。
    ''' </summary>
    ''' <value>操作可否を示すフラグ</value>
    ''' <returns>操作可否を示すフラグ</returns>
    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            Me.cmbCombo.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    ''' <summary>
    ''' 現在の入力状態を更新します。
    ''' </summary>
    Public Overrides Sub refreshInputState()
        ' Input counts as present whenever the visible text is non-empty, and the property is
        ' written only when that state changes.
        Dim ret = Me.cmbCombo.Text <> ""

        If Me.AddPropInput <> ret Then
            Me.AddPropInput = ret
        End If
    End Sub

    ''' <summary>
    ''' 現在参照しているXMLNodeを変更します。
    ''' </summary>
    ''' <param name="xmlDoc">変更先のXMLKode</param>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        Dim tmp As String
        Dim innerStr As String
        Dim existFlg As Boolean

        MyBase.setXMLNode(xmlDoc)

        ' With no node, the selection is cleared under _isClear so that the change handler does
        ' not create a fresh node.
        If MyBase.currentNode Is Nothing Then
            Me._isClear = True
            Me.cmbCombo.SelectedIndex = -1
            Me._isClear = False
            Me.AddPropInput = False
            Return
        End If

        innerStr = MyBase.currentNode.InnerText

        If innerStr = "" Then
            Me.cmbCombo.SelectedIndex = -1
            ' A DropDownList combo cannot hold free text, so only editable styles have their typed
            ' text cleared.
            If Me.cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then Me.cmbCombo.Text = ""
            Return
        End If

        tmp = ""

        ' When codes are hidden, items show values, so the stored code is translated first; an
        ' unknown code yields "" and falls back to the raw text.
        If Me._isShowCode = False Then
            tmp = Me.changeCodeToValue(innerStr)
        End If

        If tmp = "" Then
            tmp = innerStr
        End If

        existFlg = False

        For i As Integer = 0 To Me.cmbCombo.Items.Count - 1
            ' Matches an item either by its whole text or by the part before its first colon, e.g.
            ' node "01" selects item "01:Tokyo".
            If tmp = Me.cmbCombo.Items(i).ToString Or (Me.cmbCombo.Items(i).ToString.IndexOf(":"c) <> -1 AndAlso tmp = Me.cmbCombo.Items(i).ToString.Substring(0, Me.cmbCombo.Items(i).ToString.IndexOf(":"c))) Then
                Me.cmbCombo.SelectedIndex = i
                Me.AddPropInput = True
                existFlg = True
                Exit For
            End If
        Next

        ' If nothing matched, a DropDownList combo is left unchanged, while an editable combo
        ' shows the raw node text without a selection.
        If existFlg = False Then
            If Me.cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then
                If Me.cmbCombo.Text <> innerStr AndAlso Me.cmbCombo.SelectedIndex >= 0 Then
                    Me.cmbCombo.SelectedIndex = -1
                End If

                Me.cmbCombo.Text = innerStr
            End If
        End If
    End Sub

    ''' <summary>
    ''' 値の初期化処理を行います。
    ''' </summary>
    Public Overrides Sub initializeValue()
        Dim tmp, val As String

        ' Runs only when an initial value is configured and a node exists; otherwise nothing
        ' changes.
        If MyBase.AddPropInitializeValue <> "" Then
            If MyBase.currentNode Is Nothing Then
            Else
                tmp = ""
                If Me._isShowCode = False Then
                    tmp = Me.changeCodeToValue(MyBase.AddPropInitializeValue)
                End If

                val = ""

                ' The loop does not stop early, so the last matching item wins. Items are cast to
                ' String, so the list must hold strings. A code-prefix match, a translated-value
                ' match or an exact match each selects the item.
                For Each str As String In Me.cmbCombo.Items
                    If str.IndexOf(":"c) <> -1 AndAlso str.Substring(0, str.IndexOf(":"c)) = MyBase.AddPropInitializeValue Then
                        Me.cmbCombo.SelectedItem = str
                    ElseIf str <> "" AndAlso str = tmp Then
                        Me.cmbCombo.SelectedItem = str
                        ' With hidden codes, initial "01" translates to "Tokyo", which selects
                        ' "Tokyo" and keeps "01" for the node.
                        val = MyBase.AddPropInitializeValue
                    ElseIf str = MyBase.AddPropInitializeValue Then
                        Me.cmbCombo.SelectedItem = str
                        val = str
                    End If
                Next

                If MyBase.currentNode IsNot Nothing Then
                    ' A "code:value" selection stores its code; otherwise val is stored, which
                    ' stays "" when nothing matched.
                    If Me.cmbCombo.Text.IndexOf(":"c) <> -1 Then
                        MyBase.currentNode.InnerText = Me.cmbCombo.Text.Substring(0, Me.cmbCombo.Text.IndexOf(":"c))
                    Else
                        MyBase.currentNode.InnerText = val
                    End If
                End If

                ' Set even when no item matched the initial value.
                Me.AddPropInput = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 値のコピー処理を行います。
    ''' </summary>
    ''' <param name="originControl">コピー元のコントロール</param>
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        If TypeOf originControl Is ucComboBox Then
            Dim control As ucComboBox = CType(originControl, ucComboBox)

            ' Copies by index, so it relies on both controls listing the same items in the same
            ' order. An out-of-range or empty selection falls back to copying text for editable
            ' styles.
            If control.cmbCombo.SelectedIndex <> -1 AndAlso control.cmbCombo.SelectedIndex <= Me.cmbCombo.Items.Count - 1 Then
                Me.cmbCombo.SelectedIndex = control.cmbCombo.SelectedIndex
            ElseIf Me._style <> ComboBoxStyle.DropDownList Then
                Me.cmbCombo.Text = control.cmbCombo.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' コントロールに現在設定されている値を返します。
    ''' </summary>
    ''' <returns>コントロールの設定値</returns>
    Public Overrides Function getValue() As String
        Dim tmp As String

        ' The text before the first colon is returned, e.g. "01:Tokyo" gives "01"; typed text
        ' containing a colon is cut the same way.
        If Me.cmbCombo.Text <> "" AndAlso Me.cmbCombo.Text.IndexOf(":"c) <> -1 Then
            Return Me.cmbCombo.Text.Substring(0, Me.cmbCombo.Text.IndexOf(":"c))
        ElseIf Me._isShowCode = False Then
            ' Hidden codes: a shown value is mapped back to its code, or the text itself is
            ' returned when no Code has that value.
            tmp = Me.changeValueToCode(Me.cmbCombo.Text)
            If tmp <> "" Then
                Return tmp
            Else
                Return Me.cmbCombo.Text
            End If
        Else
            Return Me.cmbCombo.Text
        End If
    End Function

    ''' <summary>
    ''' コントロールに値を設定します。
    ''' </summary>
    ''' <param name="value">設定する値</param>
    Public Sub setValue(ByVal value As String)
        ' Every item is checked without stopping, so a later match overrides an earlier one.
        For Each str As String In Me.cmbCombo.Items
            If str.IndexOf(":"c) <> -1 AndAlso str.Substring(0, str.IndexOf(":"c)) = value Then
                Me.cmbCombo.SelectedItem = str
            ElseIf Me._isShowCode = False Then
                ' With hidden codes the items hold values only, so the code is translated to its
                ' value before selection.
                Me.cmbCombo.SelectedItem = Me.changeCodeToValue(value)
            ElseIf str.IndexOf(":"c) = -1 Then
                Me.cmbCombo.SelectedItem = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' コントロールに表示するコードを設定します。
    ''' </summary>
    Private Sub setCode()
        ' A null list leaves the existing items untouched.
        If Me._codeList Is Nothing Then
        Else
            Me.cmbCombo.Items.Clear()

            ' A DropDownList combo cannot be typed into, so a leading blank item gives the user a
            ' way to choose an empty value.
            If Me.AddPropDropDownStyle = ComboBoxStyle.DropDownList Then Me.cmbCombo.Items.Add("")

            For Each cd As Code In Me._codeList
                ' Entries without a code show their value alone, even when codes are shown.
                If cd.code = "" Then
                    Me.cmbCombo.Items.Add(cd.value)
                ElseIf Me._isShowCode = False Then
                    Me.cmbCombo.Items.Add(cd.value)
                Else
                    Me.cmbCombo.Items.Add(cd.code & ":" & cd.value)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' 親コントロールの値変更時の処理になります。
    ''' </summary>
    ''' <param name="sender">イベント発生したオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub parentChange(ByVal sender As Object, ByVal e As entryEventArgs)
        Dim tmp As String

        ' The parent's current value is the key into the values map, and the dependent value is
        ' reset before the lookup.
        tmp = Me._parentValue.parentControl.getValue
        Me.AddPropDependentValue = ""

        If Not Me._parentValue Is Nothing AndAlso Me._parentValue.values.ContainsKey(tmp) = True Then
            Me.AddPropDependentValue = Me._parentValue.values(tmp)

            For Each str As String In Me.cmbCombo.Items
                ' The mapped value selects an item whose code prefix or whole text equals it.
                If str.IndexOf(":"c) <> -1 AndAlso Me.AddPropDependentValue = str.Substring(0, str.IndexOf(":"c)) Then
                    Me.cmbCombo.SelectedItem = str
                ElseIf str.IndexOf(":"c) = -1 AndAlso Me.AddPropDependentValue = str Then
                    Me.cmbCombo.SelectedItem = str
                End If
            Next

            ' No item matched, so an editable combo shows the mapped value as free text.
            If Me.cmbCombo.SelectedIndex = -1 AndAlso Me.cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then
                Me.cmbCombo.Text = Me.AddPropDependentValue
            End If
        ElseIf Not Me._parentValue Is Nothing AndAlso Me.cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then
            Me.cmbCombo.Text = ""
        ElseIf Not Me._parentValue Is Nothing AndAlso Me.cmbCombo.DropDownStyle = ComboBoxStyle.DropDownList Then
            Me.cmbCombo.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' 開始値を取得するイベント処理。
    ''' </summary>
    ''' <param name="sender">イベント発生したオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub cmbCombo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCombo.Enter
        Me.RaiseMessage()

        ' The control is passed to recordClass on entry, paired with setEndValue on leave, so it
        ' can capture the value before and after editing.
        If Not MyBase.recordClass Is Nothing Then
            MyBase.recordClass.setStartValue(Me)
        End If
    End Sub

    ''' <summary>
    ''' 終了値を取得するイベント処理。
    ''' </summary>
    ''' <param name="sender">イベント発生したオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub cmbCombo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCombo.Leave
        If Not MyBase.recordClass Is Nothing Then
            MyBase.recordClass.setEndValue(Me)
        End If
    End Sub

    ''' <summary>
    ''' テキストの変更時のイベント処理。
    ''' </summary>
    ''' <param name="sender">イベント発生したオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub cmbCombo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCombo.TextChanged, cmbCombo.SelectedIndexChanged
        Dim tmp As String

        ' Handles both text and selection changes; while _isClear is True nothing is written.
        If Me._isClear = False Then
            ' A missing node is created on first edit; if creation still yields none, only the
            ' input flag follows the text.
            If MyBase.currentNode Is Nothing Then MyBase.createXMLNode()

            If MyBase.currentNode Is Nothing Then
                If Me.cmbCombo.Text = "" Then
                    Me.AddPropInput = False
                Else
                    Me.AddPropInput = True
                End If
            Else
                ' Stores the code part, e.g. "01:Tokyo" stores "01"; with hidden codes "Tokyo"
                ' stores its code "01", and unknown text is stored as typed.
                If Me.cmbCombo.Text.IndexOf(":"c) <> -1 Then
                    MyBase.currentNode.InnerText = Me.cmbCombo.Text.Substring(0, Me.cmbCombo.Text.IndexOf(":"c))
                ElseIf Me._isShowCode = False Then
                    tmp = Me.changeValueToCode(Me.cmbCombo.Text)
                    If tmp <> "" Then
                        MyBase.currentNode.InnerText = tmp
                    Else
                        MyBase.currentNode.InnerText = Me.cmbCombo.Text
                    End If
                Else
                    MyBase.currentNode.InnerText = Me.cmbCombo.Text
                End If

                If Me.cmbCombo.Text = "" Then
                    Me.AddPropInput = False
                Else
                    Me.AddPropInput = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 指定されたコードが存在する値を返します。
    ''' </summary>
    ''' <param name="code">確認するコード</param>
    ''' <returns>コードに関連する値</returns>
    Private Function changeCodeToValue(ByVal code As String) As String
        ' Returns the value of the first Code with this code, or "" when none is found; callers
        ' treat "" as not found, so a Code whose value is empty looks the same as a missing code.
        For Each cd As Code In Me._codeList
            If cd.code = code Then
                Return cd.value
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' 指定された値が存在するコードを返します。
    ''' </summary>
    ''' <param name="value">確認する値</param>
    ''' <returns>値に関連するコード</returns>
    Private Function changeValueToCode(ByVal value As String) As String
        ' Mirror of changeCodeToValue: the first Code with this value supplies its code, and ""
        ' means no match.
        For Each cd As Code In Me._codeList
            If cd.value = value Then
                Return cd.code
            End If
        Next

        Return ""
    End Function
End Class
