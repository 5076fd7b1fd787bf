' Edits one date through three text boxes (year, month, day) that are kept in step with the
' DateTimePicker dtpDate, and stores the date in the XML node currentNode from the base class.
' Typing in any box trims that box to an in-range integer. When all three boxes form a valid date
' within the picker's range, the date is written to the node as year-month-day with hyphens and
' AddPropInput becomes True; otherwise the node text is emptied. Setting dtpDate.Value raises
' ValueChanged, which rewrites the boxes, which raises TextChanged again, so most paths that
' change the picker also update the node.
Imports System.ComponentModel

Public Class ucDate
    Inherits ucControlCommon

    ''' <summary>
    ''' Backing field for the dependency setting; its setter also subscribes parentChange to the
    ''' parent control's EntryChange.
    ''' </summary>
    Private _parentValue As DependentParentValue
    ''' <summary>
    ''' 依存親項目値
    ''' </summary>
    <Browsable(False)>
    Public Property AddPropDependentParentValue() As DependentParentValue
        Get
            Return _parentValue
        End Get
        Set(ByVal value As DependentParentValue)
            _parentValue = value
            If _parentValue IsNot Nothing Then
                ' Every change of the parent's entry now runs parentChange; assigning Nothing
                ' leaves any earlier subscription in place.
                AddHandler _parentValue.parentControl.EntryChange, AddressOf parentChange
            End If
        End Set
    End Property

    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(value As Boolean)
            MyBase.AddPropEnabeld = value
            ' The picker's enabled state follows the value read back from the base after the
            ' assignment.
            dtpDate.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    ''' <summary>
    ''' 初期化データ
    ''' </summary>
    Public Overrides Property AddPropInitializeValue() As String
        Get
            Return MyBase.AddPropInitializeValue
        End Get
        Set(value As String)
            MyBase.AddPropInitializeValue = value
            '日付としてパースできるならスラッシュをハイフンに
            Dim resultDate As Date = Date.MinValue
            ' A value that parses as a date has its slashes turned into hyphens, so "2020/1/5" is
            ' stored as "2020-1-5"; text that is not a date, such as "NOW", is kept unchanged for
            ' initializeValue to check.
            If Date.TryParse(MyBase.AddPropInitializeValue, resultDate) Then
                If MyBase.AddPropInitializeValue.IndexOf("/"c) <> -1 Then
                    MyBase.AddPropInitializeValue = MyBase.AddPropInitializeValue.Replace("/", "-")
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Dateコントロール入力状態チェック
    ''' </summary>
    Public Overrides Sub refreshInputState()
        ' Input counts as complete when all three boxes are non-empty; whether they form a valid
        ' date is not checked here.
        Dim inputState As Boolean = (txtYear.Text <> "" AndAlso txtMonth.Text <> "" AndAlso txtDay.Text <> "")
        If AddPropInput <> inputState Then
            AddPropInput = inputState
        End If
    End Sub

    ''' <summary>
    ''' XMLノードへの値設定
    ''' </summary>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        Dim nodeControlWithDateTime As Date
        'XMLノードが取得されていて
        If currentNode IsNot Nothing AndAlso currentNode.InnerText <> "" AndAlso Date.TryParse(currentNode.InnerText, nodeControlWithDateTime) Then '値が設定されているとき は、XMLノードの内容をコントロールに設定する
            ' Assigning dtpDate.Value outside MinDate..MaxDate throws ArgumentOutOfRangeException,
            ' so an out-of-range date is shown as empty boxes instead.
            If dtpDate.MinDate <= nodeControlWithDateTime AndAlso dtpDate.MaxDate >= nodeControlWithDateTime Then '日付を入力
                ' Month and day get two digits, so month 3 shows as "03"; each assignment raises
                ' Date_TextChanged, which writes the date back to the node.
                txtYear.Text = nodeControlWithDateTime.Year.ToString()
                txtMonth.Text = nodeControlWithDateTime.Month.ToString("00")
                txtDay.Text = nodeControlWithDateTime.Day.ToString("00")
                dtpDate.Value = nodeControlWithDateTime
            Else '範囲オーバーの時は表示は消す。
                txtYear.Text = ""
                txtMonth.Text = ""
                txtDay.Text = ""
            End If

        Else    'XMLノードがまだない場合は日付を消す
            ' Clearing boxes that held text raises Date_TextChanged, which empties the node text
            ' and sets AddPropInput to False.
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' コントロールの値を返す
    ''' </summary>
    Public Overrides Function getValue() As String
        ' Any empty box or an impossible day, such as 30 in February, fails TryParse and yields
        ' ""; otherwise year 2021, month "3" and day "7" come back as "2021/03/07", with the year
        ' padded to four digits.
        Dim checkDate As String = txtYear.Text + "/" + txtMonth.Text + "/" + txtDay.Text
        Dim resultDate As Date = Date.MinValue
        Dim resultValue As String
        If Date.TryParse(checkDate, resultDate) Then
            resultValue = String.Format("{0:0000}/{1:00}/{2:00}", Integer.Parse(txtYear.Text), Integer.Parse(txtMonth.Text), Integer.Parse(txtDay.Text))
        Else
            resultValue = ""
        End If

        Return resultValue
    End Function

    ''' <summary>
    ''' 転記処理
    ''' </summary>
    ''' <param name="originControl">転記元コントロール</param>
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        '転記されようとしているものが自分と同じ種類のコントロールだったら
        If TypeOf originControl Is ucDate Then
            '値をTry Parse してみて、成功したら(値の存在が確認されたら)
            Dim resultDate As Date
            ' The origin's value is read through getValue, so an incomplete origin date clears
            ' this control; origins of any other type are ignored.
            If Date.TryParse(CType(originControl, ucDate).getValue, resultDate) Then
                '値をコントロールに設定する
                dtpDate.Value = resultDate
                ' An unchanged picker raises no ValueChanged, so the boxes are filled here too.
                dtpDate_ValueChanged(dtpDate, EventArgs.Empty)
            Else
                txtYear.Text = ""
                txtMonth.Text = ""
                txtDay.Text = ""
            End If

        End If
    End Sub

    ''' <summary>
    ''' 値初期化
    ''' </summary>
    Public Overrides Sub initializeValue()
        ' Runs only with an initial value and an existing node; "NOW" matches in any letter case
        ' and gives today's date.
        If AddPropInitializeValue <> "" AndAlso currentNode IsNot Nothing Then
            If AddPropInitializeValue.ToUpper = "NOW" Then
                dtpDate.Value = Date.Today
            Else
                ' Date.Parse throws FormatException for text that is not a date, and a date
                ' outside the picker's range throws on assignment.
                dtpDate.Value = Date.Parse(AddPropInitializeValue)
            End If
            ' The node is written in the same hyphen form that Date_TextChanged uses, for example
            ' month 5 and day 1 as "05" and "01".
            currentNode.InnerText = dtpDate.Value.Year.ToString("0000") + "-" + dtpDate.Value.Month.ToString("00") + "-" + dtpDate.Value.Day.ToString("00")
            AddPropInput = True
        End If
    End Sub
    ''' <summary>
    ''' 日付年利用時のキー制御
    ''' </summary>
    Private Sub txtYear_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYear.KeyDown
        ' The arrow keys move between the boxes whatever the caret position; year is the leftmost
        ' box and day the rightmost.
        If e.KeyCode = Keys.Right Then
            txtMonth.Focus()
        End If
    End Sub
    ''' <summary>
    ''' 日付月利用時のキー制御
    ''' </summary>
    Private Sub txtMonth_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMonth.KeyDown

        If e.KeyCode = Keys.Left Then
            txtYear.Focus()
        ElseIf e.KeyCode = Keys.Right Then
            txtDay.Focus()
        End If
    End Sub
    ''' <summary>
    ''' 日付日利用時のキー制御
    ''' </summary>
    Private Sub txtDay_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDay.KeyDown
        If e.KeyCode = Keys.Left Then
            txtMonth.Focus()
        End If
    End Sub

    ''' <summary>
    ''' 年テキストボックス離れる時のイベントハンドラ
    ''' </summary>
    Private Sub txtYear_Leave(sender As Object, e As EventArgs) Handles txtYear.Leave
        Dim tempInt As Integer
        '年がないとき、範囲外の時は入力取り消し
        If Not (Integer.TryParse(txtYear.Text, tempInt) AndAlso tempInt >= 1900 AndAlso tempInt <= 2999) Then
            txtYear.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' 月テキストボックス離れる時のイベントハンドラ
    ''' </summary>
    Private Sub txtMonth_Leave(sender As Object, e As EventArgs) Handles txtMonth.Leave
        Dim txtInput As String = Me.txtMonth.Text
        Dim intMonth As Integer = 0
        ' A numeric month is padded to two digits on leaving, e.g. "3" becomes "03"; empty or
        ' other text is left as it is.
        If Integer.TryParse(txtInput, intMonth) Then
            intMonth = Integer.Parse(Me.txtMonth.Text)
            Me.txtMonth.Text = intMonth.ToString("00")
        End If
    End Sub
    ''' <summary>
    ''' 日テキストボックス離れる時のイベントハンドラ
    ''' </summary>
    Private Sub txtDay_Leave(sender As Object, e As EventArgs) Handles txtDay.Leave
        Dim txtinputDay As String = Me.txtDay.Text
        Dim intDay As Integer = 0
        ' Pads the day the same way as the month.
        If Integer.TryParse(txtinputDay, intDay) Then
            intDay = Integer.Parse(Me.txtDay.Text)
            Me.txtDay.Text = intDay.ToString("00")
        End If
    End Sub
    ''' <summary>
    ''' 日付テキストボックス文字列変更イベントハンドラ
    ''' </summary>
    Private Sub Date_TextChanged(sender As Object, e As EventArgs) _
        Handles txtYear.TextChanged, txtMonth.TextChanged, txtDay.TextChanged
        'XMLデータ保持用コントロールがない時は生成しておく
        If currentNode Is Nothing Then
            ' The node is created on the first keystroke if setXMLNode has not already provided
            ' one.
            createXMLNode()
        End If
        'XMLデータ保持用コントロールがある場合のみ値を設定に行く
        If currentNode IsNot Nothing Then
            Dim orgText As String = CType(sender, TextBox).Text
            '入力をチェックして、正しい範囲内になるまでループ
            Dim intvalue As Integer
            ' Drops trailing characters until the text is a non-negative integer within the box's
            ' limit (year 2999, month 12, day 31) or is empty; the box is identified by its Name,
            ' so typing "13" in the month leaves "1" and "3000" in the year leaves "300".
            Do Until orgText.Length = 0
                If Integer.TryParse(orgText, intvalue) AndAlso 0 <= intvalue And ((CType(sender, TextBox).Name = "txtYear" And intvalue <= 2999) Or (CType(sender, TextBox).Name = "txtMonth" And intvalue <= 12) Or (CType(sender, TextBox).Name = "txtDay" And intvalue <= 31)) Then
                    Exit Do
                Else
                    orgText = orgText.Substring(0, orgText.Length - 1)
                End If
            Loop
            '値をコントロールに設定する
            CType(sender, TextBox).Text = orgText
            ' Setting Text raises this handler again, and the second pass finds the text already
            ' valid; the caret is put at the end so typing continues after it.
            CType(sender, TextBox).SelectionStart = orgText.Length

            '全テキストボックスの値が日付にパースできるならXMLデータ保持用コントロールに設定
            Dim checkDate As Date
            Dim year As Integer
            ' The year check rejects partial years such as "20" while they are being typed, and
            ' TryParse rejects impossible days such as 31 in a 30-day month, which empties the
            ' node.
            If Integer.TryParse(txtYear.Text, year) AndAlso year >= 1900 AndAlso year <= 2999 AndAlso Date.TryParse(txtYear.Text + "/" + txtMonth.Text + "/" + txtDay.Text, checkDate) Then
                If dtpDate.MinDate <= checkDate AndAlso dtpDate.MaxDate >= checkDate Then 'checkDateが範囲内の日付の時は放り込む
                    currentNode.InnerText = checkDate.Year.ToString("0000") + "-" + checkDate.Month.ToString("00") + "-" + checkDate.Day.ToString("00")
                    ' This raises ValueChanged, which rewrites the boxes; a focused month or day
                    ' box is left without padding.
                    dtpDate.Value = checkDate
                    AddPropInput = True
                Else    '範囲外の時は値を破棄
                    currentNode.InnerText = ""
                    AddPropInput = False
                End If
            Else
                currentNode.InnerText = ""
                AddPropInput = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' 日付ucコントロールフォーカス取得イベントハンドラ
    ''' </summary>
    Private Sub ucDateOnly_Enter(sender As Object, e As EventArgs) Handles MyBase.Enter
        RaiseMessage()

        ' setStartValue on Enter and setEndValue on Leave bracket each edit of this control for
        ' recordClass.
        If recordClass IsNot Nothing Then
            recordClass.setStartValue(Me)
        End If
    End Sub
    ''' <summary>
    ''' 日付ucコントロールフォーカスロストイベントハンドラ
    ''' </summary>
    Private Sub ucDateOnly_Leave(sender As Object, e As EventArgs) Handles MyBase.Leave
        ' On leaving with an incomplete date, the picker is reset to now and the boxes are
        ' cleared; otherwise the month and day are padded, which relies on both boxes holding
        ' integers whenever AddPropInput is True.
        If Not AddPropInput Then
            dtpDate.Value = Now()
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        Else
            txtMonth.Text = Integer.Parse(txtMonth.Text).ToString("00")
            txtDay.Text = Integer.Parse(txtDay.Text).ToString("00")
        End If
        If recordClass IsNot Nothing Then
            recordClass.setEndValue(Me)
        End If
    End Sub
    ''' <summary>
    ''' コントロールフォーカス取得時のイベントハンドラ
    ''' </summary>
    Private Sub dtpDate_Enter(sender As Object, e As EventArgs) Handles dtpDate.Enter
        ' Focus given to the picker is passed to the day box, with the caret at the end of its
        ' text.
        txtDay.Focus()
        txtDay.SelectionStart = txtDay.TextLength
    End Sub
    ''' <summary>
    ''' DateTimePickerValueChangeイベントハンドラ
    ''' </summary>
    Private Sub dtpDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged
        txtYear.Text = dtpDate.Value.Year.ToString()
        ' A focused box is not padded, so a partly typed value such as "1" is not rewritten to
        ' "01" under the caret.
        If txtMonth.Focused Then
            txtMonth.Text = dtpDate.Value.Month.ToString()
        Else
            txtMonth.Text = dtpDate.Value.Month.ToString("00")
        End If
        If txtDay.Focused Then
            txtDay.Text = dtpDate.Value.Day.ToString()
        Else
            txtDay.Text = dtpDate.Value.Day.ToString("00")
        End If
    End Sub
    ''' <summary>
    ''' 依存先制御イベントハンドラ
    ''' </summary>
    Private Sub parentChange(sender As Object, e As entryEventArgs)
        ' The parent's current value is the key looked up in the values map to find the date text
        ' for this control.
        Dim currentKey As String = _parentValue.parentControl.getValue()

        If _parentValue IsNot Nothing AndAlso _parentValue.values.ContainsKey(currentKey) Then
            AddPropDependentValue = _parentValue.values(currentKey)
            Dim dependentDate As Date
            If Date.TryParse(AddPropDependentValue, dependentDate) Then 'Tryパースに成功したらここで操作する
                ' Month and day are set without padding; they are padded when the boxes are left.
                txtYear.Text = dependentDate.Year.ToString()
                txtMonth.Text = dependentDate.Month.ToString()
                txtDay.Text = dependentDate.Day.ToString()
            Else
                txtYear.Text = ""
                txtMonth.Text = ""
                txtDay.Text = ""
            End If
            Return
        End If
        ' A key that is not in the map clears the date.
        If _parentValue IsNot Nothing Then
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        End If
    End Sub

End Class
