''' <summary>
''' Telephone-number editor that mirrors its text box into the current XML node and reports whether
''' anything is entered. Each text change is filtered to digits and hyphens, with no
''' hyphen-separated part longer than five characters. The result is then written to the node, which
''' is created on first input if absent. Focus enter and leave report start and end values to
''' recordClass when one is set.
''' </summary>
Public Class ucTel
    Private Const CNST_PERMIT_CHARS As String = "0123456789-"
    ''' <summary>
    ''' While True, TextChanged skips filtering and leaves the XML node untouched.
    ''' </summary>
    Private _isClear As Boolean = False
    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(value As Boolean)
            MyBase.AddPropEnabeld = value
            Me.txtText.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property
    Public Overrides Sub refreshInputState()
        Dim value As Boolean = Not (Me.txtText.Text = "")
        If Me.AddPropInput <> value Then
            Me.AddPropInput = value
        End If
    End Sub
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If (Me.currentNode IsNot Nothing) Then
            ' Assigning Text raises TextChanged, so node text that breaks the digit rules is
            ' trimmed and the trimmed value written back to the node.
            Me.txtText.Text = Me.currentNode.InnerText
        Else
            Me.txtText.Text = ""
            Me.AddPropInput = False
        End If
    End Sub
    Public Overrides Sub initializeValue()
        If Me.AddPropInitializeValue <> "" AndAlso
            Me.currentNode IsNot Nothing Then

            Me.txtText.Text = Me.AddPropInitializeValue
            ' Written explicitly because TextChanged does not fire when the box already shows the
            ' initial value.
            Me.currentNode.InnerText = Me.txtText.Text
            Me.AddPropInput = True
        End If
    End Sub
    ''' <summary>入力されている値を返す。値がない場合は""</summary>
    Public Overrides Function getValue() As String
        Return Me.txtText.Text
    End Function
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        If (TypeOf originControl Is ucTel) Then
            Me.txtText.Text =
                CType(originControl, ucTel).txtText.Text
        End If
    End Sub
    Private Sub txtText_Enter(sender As Object, e As EventArgs) Handles txtText.Enter
        Call MyBase.RaiseMessage()
        If (Me.recordClass IsNot Nothing) Then
            Me.recordClass.setStartValue(Me)
        End If

        If (Me.txtText.Text <> "") Then
            Me.txtText.SelectionStart = Me.txtText.Text.Length
        End If
    End Sub

    Private Sub txtText_Leave(sender As Object, e As EventArgs) Handles txtText.Leave

        If (Me.recordClass IsNot Nothing) Then
            Me.recordClass.setEndValue(Me)
        End If
    End Sub
    Private Sub txtText_TextChanged(sender As Object, e As EventArgs) Handles txtText.TextChanged
        If Not Me._isClear Then
            Dim wText As String = Me.txtText.Text
            ' Drops one trailing character at a time until every part passes; isValid turns True
            ' when some part fails. Examples: "03-123456" becomes "03-12345", while "a12" shrinks
            ' to "" because only the end is trimmed.
            Do While wText.Length <> 0
                '数字とハイフンのみ
                Dim isValid As Boolean = False
                For Each targetText As String In wText.Split("-"c)

                    If Not targetText.All(Function(c) "0"c <= c AndAlso c <= "9"c) _
                        And targetText <> "" Then
                        isValid = True
                        Exit For
                    End If

                    If (targetText.Length > 5) Then
                        isValid = True
                        Exit For
                    End If
                Next

                If Not isValid Then
                    Exit Do
                End If

                wText = wText.Substring(0, wText.Length - 1)
            Loop

            ' When trimming changed the text, this assignment re-enters the handler once and the
            ' nested pass finds it valid. The caret then moves to the end, since assigning Text
            ' resets it.
            Me.txtText.Text = wText
            Me.txtText.SelectionStart = wText.Length
            If Me.currentNode Is Nothing Then
                Call createXMLNode()
            End If
            ' If createXMLNode still yields no node, the text stays in the box but neither the
            ' node nor the input flag changes.
            If Me.currentNode IsNot Nothing Then
                Me.currentNode.InnerText = Me.txtText.Text
                If (Me.txtText.Text = "") Then
                    Me.AddPropInput = False
                Else
                    Me.AddPropInput = True
                End If
            End If
        End If

    End Sub

End Class
