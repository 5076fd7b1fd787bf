''' <summary>
''' 数値テキストボックス
''' </summary>
Public Class ucNumberText
    Inherits ucControlCommon

    ''' <summary>数値の型</summary>
    Private _valueType As enmNumberTextValueType = enmNumberTextValueType.nmDouble
    ''' <summary>最小値</summary>
    Private _minValue As Double = Integer.MinValue
    ''' <summary>最大値</summary>
    Private _maxValue As Double = Integer.MaxValue
    ''' <summary>
    ''' Set only while setXMLNode clears the box, so that TextChanged skips trimming and does not
    ''' create a missing node.
    ''' </summary>
    Private _isClear As Boolean = False

    ''' <summary>
    ''' フォーカス取得時に発生するイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    Public Event GotFocusTextBox(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' 数値の最大値を示します。
    ''' </summary>
    ''' <returns>数値の最大値</returns>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Description("数値の最大値を示します。")> _
    Public Property AddPropMaxValue() As Double
        Get
            Return _maxValue
        End Get
        Set(ByVal Val As Double)
            ' Bounds are inclusive and enforced by TextChanged as text is typed; the defaults are
            ' the Integer range even for the Double type.
            _maxValue = Val
        End Set
    End Property

    ''' <summary>
    ''' 数値の最小値を示します。
    ''' </summary>
    ''' <returns>数値の最小値</returns>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Description("数値の最小値を示します。")> _
    Public Property AddPropMinValue() As Double
        Get
            Return _minValue
        End Get
        Set(ByVal Val As Double)
            _minValue = Val
        End Set
    End Property

    ''' <summary>
    ''' 値を数値にする場合の数値の型を示します。
    ''' </summary>
    ''' <returns>数値の型</returns>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Description("数値の型を示します。")> _
    Public Property AddPropValueType() As enmNumberTextValueType
        Get
            Return _valueType
        End Get
        Set(ByVal Val As enmNumberTextValueType)
            _valueType = Val
        End Set
    End Property

    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            txtText.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    Public Overrides Sub refreshInputState()
        Dim checkV As Boolean = (txtText.Text <> "")
        If Not (Me.AddPropInput = checkV) Then
            Me.AddPropInput = checkV
        End If
    End Sub

    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If (currentNode IsNot Nothing) Then
            ' Assigning the text runs TextChanged, which trims it to a valid number and writes the
            ' result back to the node.
            Me.txtText.Text = currentNode.InnerText
        Else
            ' Clearing the box must not create the missing node.
            _isClear = True
            Me.txtText.Text = ""
            _isClear = False
            Me.AddPropInput = False
        End If
    End Sub

    Public Overrides Function getValue() As String
        getValue = txtText.Text
    End Function

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        If (TypeOf originControl Is ucNumberText) Then
            Me.txtText.Text = CType(originControl, ucNumberText).txtText.Text
        End If
    End Sub

    Public Overrides Sub initializeValue()
        If AddPropInitializeValue <> "" Then
            If (currentNode IsNot Nothing) Then
                ' The initial value is trimmed by TextChanged as it is assigned, so the node
                ' receives the trimmed text and not the raw setting.
                txtText.Text = AddPropInitializeValue
                currentNode.InnerText = txtText.Text
                Me.AddPropInput = True
            End If
        End If
    End Sub

    Private Sub txtText_Enter(sender As Object, e As EventArgs) Handles txtText.Enter
        RaiseEvent GotFocusTextBox(sender, e)
        Me.RaiseMessage()
        If recordClass IsNot Nothing Then
            recordClass.setStartValue(Me)
        End If
        'フォーカスを得たときに末尾にカーソルを移す
        If txtText.Text <> "" Then
            txtText.SelectionStart = txtText.Text.Length
        End If
    End Sub

    Private Sub txtText_Leave(sender As Object, e As EventArgs) Handles txtText.Leave
        ' Length is used as a Boolean, so an empty box skips the check. A trailing "." or "-" kept
        ' while typing is dropped on leaving: "12." becomes "12" and a lone "-" becomes empty; the
        ' change goes through TextChanged and so reaches the node.
        If (txtText.Text.Length) AndAlso ((txtText.Text.Substring(txtText.Text.Length - 1) = ".") _
        Or (txtText.Text.Substring(txtText.Text.Length - 1) = "-")) Then
            txtText.Text = txtText.Text.Substring(0, txtText.Text.Length - 1)
        End If
        If recordClass IsNot Nothing Then
            recordClass.setEndValue(Me)
        End If
    End Sub

    Private Sub txtText_TextChanged(sender As Object, e As EventArgs) Handles txtText.TextChanged
        If _isClear = True Then
            Exit Sub
        End If
        ' Drops characters from the end until the text parses as the configured type and lies
        ' within the inclusive bounds, or is empty. With the Integer type and a maximum of 100,
        ' typing "1000" parses but is out of range, so it is cut to "100". A lone "-" passes only
        ' because TryParse leaves 0 in the result on failure, so it survives only when 0 is within
        ' the bounds.
        Dim tempText As String = txtText.Text
        While tempText.Length <> 0
            Dim tempValue As Double
            ' Only the branch matching _valueType can end the loop.
            If _valueType = enmNumberTextValueType.nmDouble AndAlso (Double.TryParse(tempText, tempValue) Or tempText = "-") Then
                If (_minValue <= tempValue And tempValue <= _maxValue) Then
                    Exit While
                End If
            End If
            Dim tempValue2 As Integer
            If _valueType = enmNumberTextValueType.nmInteger AndAlso (Integer.TryParse(tempText, tempValue2) Or tempText = "-") Then
                If _minValue <= tempValue2 And tempValue2 <= _maxValue Then
                    Exit While
                End If
            End If
            tempText = tempText.Substring(0, tempText.Length - 1)
        End While

        ' Reassigning Text moves the caret to the start, so after a trim it is put back at the end.
        If tempText <> txtText.Text Then
            ' This assignment re-enters the handler, which finds the text valid and writes it to
            ' the node before returning here.
            txtText.Text = tempText
            txtText.SelectionStart = tempText.Length
        End If
        ' Unlike the clearing path in setXMLNode, typed text calls createXMLNode when no node is
        ' bound.
        If (currentNode Is Nothing) Then
            createXMLNode()
        End If
        If Not (currentNode Is Nothing) Then
            currentNode.InnerText = txtText.Text
            ' The input flag follows the box: empty text clears it, anything else sets it.
            If txtText.Text = "" Then
                Me.AddPropInput = False
            Else
                Me.AddPropInput = True
            End If
        End If
    End Sub
End Class
