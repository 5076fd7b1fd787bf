''' <summary>
''' Edits one text value bound to an XML element, with a pop-up frmCitySelect form as input aid.
''' Each text change writes the text into the element, creating the element first if none is bound,
''' and sets AddPropInput by whether the text is empty. The button toggles the pop-up, handing it
''' the code list and current text, and the pop-up's OnChangeValue event writes its text back into
''' the box. The pop-up is placed under the button and moved again whenever any ancestor form moves.
''' getValue returns the text cut after a prefecture suffix.
''' </summary>
Public Class ucCity
    Inherits ucControlCommon
#Region "メンバー変数"
    ''' <summary>
    ''' テキストボックスデフォルト値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const CNST_TEXT_HEIGHT_DEFAULT As Integer = 20
    ''' <summary>
    ''' テキストボックス高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private _txtHeight As Integer = CNST_TEXT_HEIGHT_DEFAULT
    ''' <summary>
    ''' コードリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private _codeList As IList(Of Code)
    ''' <summary>
    ''' 入力補助フォーム
    ''' </summary>
    ''' <remarks></remarks>
    Private _frmCity As frmCitySelect = New frmCitySelect()
#End Region
#Region "プロパティ"
    <System.ComponentModel.Browsable(False)> _
    Public Property AddPropCodeList As IList(Of Code)
        Get
            Return _codeList
        End Get
        Set(value As IList(Of Code))
            ' Handed to the pop-up each time it is shown, and searched by getValue for the
            ' prefixes it accepts.
            _codeList = value
        End Set
    End Property
    Public Overrides Property AddPropEnabeld As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(value As Boolean)
            MyBase.AddPropEnabeld = value
            Me.txtText.Enabled = MyBase.AddPropEnabeld
            Me.btnShow.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property
#End Region
#Region "public Method"
    Public Overrides Sub refreshInputState()
        Dim estimateAddPropEnabled As Boolean
        ' Input counts as made whenever the box holds any text.
        estimateAddPropEnabled = Me.txtText.Text <> ""
        If Me.AddPropInput <> estimateAddPropEnabled Then
            Me.AddPropInput = estimateAddPropEnabled
        End If
    End Sub
    ''' <summary>
    ''' xmlNodeの情報でコントロールの表示を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        'xmlDocを保持してるか
        MyBase.setXMLNode(xmlDoc)
        If Me.currentNode Is Nothing = False Then
            ' Setting the same text raises no TextChanged, so an empty box with an empty element
            ' is set to "a" and back to make the handler run with empty text, updating
            ' AddPropInput and the element.
            If Me.txtText.Text = "" AndAlso Me.currentNode.InnerText = "" Then
                Me.txtText.Text = "a"
                Me.txtText.Text = ""
            End If
            ' A different text raises TextChanged, which writes it back to the element and sets
            ' AddPropInput.
            Me.txtText.Text = Me.currentNode.InnerText
        Else
            Me.txtText.Text = ""
            Me.AddPropInput = False
        End If
    End Sub

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        If TypeOf originControl Is ucCity Then
            ' The copied text goes through TextChanged, so the element is updated too; other
            ' control types are ignored.
            Me.txtText.Text = CType(originControl, ucCity).txtText.Text
        End If
    End Sub

    ''' <summary>
    ''' 追加属性初期値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub initializeValue()
        If Me.AddPropInitializeValue <> "" AndAlso Me.currentNode Is Nothing = False Then
            Me.txtText.Text = Me.AddPropInitializeValue
            ' The element is also written directly, covering the case where the text was already
            ' equal and TextChanged did not fire.
            Me.currentNode.InnerText = Me.txtText.Text
            Me.AddPropInput = True
        End If
    End Sub

    Public Overrides Function getValue() As String
        Dim retValue As String
        '値を取得
        'パターンを確認
        Dim index As Integer = -1
        ' Cuts after the first suffix found, searching 都, 道, 府, 県 in that order and moving on
        ' while the text up to it is not a listed prefecture, e.g. "京都府京都市" gives "京都府".
        ' With no suffix the whole text is returned.
        Dim isListed As Func(Of Integer, Boolean) = Function(i) _codeList.Any(Function(c) c.code = Me.txtText.Text.Substring(0, i + 1))
        index = Me.txtText.Text.IndexOf("都")
        If index = -1 OrElse Not isListed(index) Then
            index = Me.txtText.Text.IndexOf("道")
        End If
        If index = -1 OrElse Not isListed(index) Then
            index = Me.txtText.Text.IndexOf("府")
        End If
        If index = -1 OrElse Not isListed(index) Then
            index = Me.txtText.Text.IndexOf("県")
        End If
        ' The 県 step is not checked against the list, so any 県 found cuts the text there.
        If index = -1 Then
            retValue = Me.txtText.Text
        Else
            retValue = Me.txtText.Text.Substring(0, index + 1)
        End If
        Return retValue
    End Function
#End Region
#Region "Private Method"
#End Region
#Region "イベント"
    Private Sub txtText_Enter(sender As Object, e As EventArgs) Handles txtText.Enter, btnShow.Enter
        RaiseMessage()
        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setStartValue(Me)
        End If
        ' On entry the caret moves to the end of any existing text.
        If Me.txtText.Text <> "" Then

            Me.txtText.SelectionStart = Me.txtText.Text.Length
        End If
    End Sub

    Private Sub txtText_Leave(sender As Object, e As EventArgs) Handles txtText.Leave, btnShow.Leave
        ' Leaving the box or the button hides an open pop-up.
        If Me._frmCity.Visible Then
            Me._frmCity.Hide()
        End If

        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setEndValue(Me)
        End If
    End Sub

    Private Sub txtText_TextChanged(sender As Object, e As EventArgs) Handles txtText.TextChanged
        ' Typing with no bound element creates one; if none can be made, the text is not stored.
        If currentNode Is Nothing Then
            createXMLNode()
        End If
        If Me.currentNode Is Nothing = False Then
            Me.currentNode.InnerText = Me.txtText.Text
            If Me.txtText.Text = "" Then
                Me.AddPropInput = False
            Else
                Me.AddPropInput = True
            End If
        End If
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        '入力補助フォームは表示されているか
        Dim curControl = CType(Me, Control)
        If Me._frmCity.Visible = False Then
            '入力補助フォームは表示されていない為表示
            Dim form As Form = Nothing
            ' Walks every ancestor: each Form gets a LocationChanged handler so the pop-up follows
            ' any of them, and form ends as the outermost Form, which owns the pop-up.
            While curControl IsNot Nothing
                If TypeOf curControl Is Form Then
                    form = CType(curControl, Form)
                    ' Handlers from an earlier showing are removed first, so each is attached once.
                    RemoveHandler CType(curControl, Form).LocationChanged, AddressOf formLocationChanged
                    AddHandler CType(curControl, Form).LocationChanged, AddressOf formLocationChanged
                End If
                curControl = curControl.Parent
            End While
            RemoveHandler Me._frmCity.OnChangeValue, AddressOf cityFormChangeValueEvent
            AddHandler Me._frmCity.OnChangeValue, AddressOf cityFormChangeValueEvent
            ' Placement, code list and text are set before Show, so the pop-up opens in place with
            ' the current value.
            setLocation()
            Me._frmCity.setCodeList(_codeList)
            Me._frmCity.textValue = Me.txtText.Text
            Me._frmCity.Show(form)
        Else
            '入力補助フォームは表示されている為非表示
            While curControl IsNot Nothing
                If TypeOf curControl Is Form Then
                    RemoveHandler CType(curControl, Form).LocationChanged, AddressOf formLocationChanged
                End If
                curControl = curControl.Parent
            End While
            ' Hiding detaches the same handlers, so a hidden pop-up no longer moves or writes back
            ' into the box.
            RemoveHandler Me._frmCity.OnChangeValue, AddressOf cityFormChangeValueEvent
            Me._frmCity.Visible = False
        End If
    End Sub

    Private Sub setLocation()
        Dim leftLocation As Integer
        Dim topLocation As Integer
        Dim curControl = CType(Me, Control)
        ' Sums the locations of the control and its ancestors; at a Form it adds the border widths
        ' and caption height to step from the window corner to its client area.
        While curControl IsNot Nothing
            If TypeOf curControl Is Form Then
                leftLocation += CType(curControl, Form).Location.X
                topLocation += CType(curControl, Form).Location.Y
                leftLocation += SystemInformation.Border3DSize.Width + SystemInformation.BorderSize.Width
                topLocation += SystemInformation.Border3DSize.Height + SystemInformation.BorderSize.Height
                topLocation += SystemInformation.CaptionHeight
            Else
                leftLocation += curControl.Location.X
                topLocation += curControl.Location.Y
            End If
            curControl = curControl.Parent
        End While
        Me._frmCity.Size = New System.Drawing.Size(Me.Panel1.Width, Me._frmCity.Height)
        ' The pop-up takes Panel1's width, its right edge lines up with the button's right edge
        ' and its top with the button's bottom, e.g. a 300-wide pop-up with the button's right
        ' edge at x 900 starts at x 600.
        Me._frmCity.Location = New System.Drawing.Point(leftLocation + Me.Panel1.Location.X + Me.btnShow.Location.X + Me.btnShow.Width - Me._frmCity.Width, topLocation + Me.btnShow.Location.Y + Me.btnShow.Height)
    End Sub
    Private Sub formLocationChanged(sender As Object, e As EventArgs)
        setLocation()
    End Sub
    Private Sub cityFormChangeValueEvent()
        ' Raises TextChanged when the text differs, so a value picked in the pop-up reaches the
        ' element.
        Me.txtText.Text = Me._frmCity.textValue
    End Sub
#End Region

End Class
