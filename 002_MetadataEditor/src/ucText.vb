' Free-text editor that mirrors its text box into the current XML node without any character
' filtering, and can switch to multi-line mode. Each text change is written to the node at once,
' creating the node on first input if needed. The input flag is then set from whether the text is
' empty. Assignments made while loading, initializing or copying also reach the node through that
' handler whenever they change the text.
Imports System.ComponentModel

Public Class ucText
    Private Const CNST_TEXT_HEIGHT_DEFAULT As Integer = 20
    Private _multiLine As Boolean = False
    Private _txtHeight As Integer = CNST_TEXT_HEIGHT_DEFAULT

    <Browsable(True), Description("TextのMultiLineプロパティ"), DefaultValue(False)>
    Public Property AddPropMultiLine() As Boolean
        Get
            Return Me._multiLine
        End Get
        Set(Value As Boolean)
            Me._multiLine = Value
            ' Turning multi-line off forces the control back to 20 pixels. Turning it on sizes the
            ' control to the text box's current height, read before Multiline changes.
            If Not Me._multiLine Then
                Me._txtHeight = CNST_TEXT_HEIGHT_DEFAULT
            Else
                Me._txtHeight = Me.txtText.Height
            End If
            Me.txtText.Multiline = Me._multiLine
            Me.Height = Me._txtHeight
        End Set
    End Property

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
        ' Assigns only on an actual change, so the setter does not run when the state already
        ' matches.
        If Me.AddPropInput <> value Then
            Me.AddPropInput = value
        End If
    End Sub
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If (Me.currentNode IsNot Nothing) Then
            Me.txtText.Text = Me.currentNode.InnerText
        Else
            ' Clearing non-empty text raises TextChanged while currentNode is Nothing, which calls
            ' createXMLNode.
            Me.txtText.Text = ""
            Me.AddPropInput = False
        End If
    End Sub
    ''' <summary>入力されている値を返す。値がない場合は""</summary>
    Public Overrides Function getValue() As String
        Return Me.txtText.Text
    End Function
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        ' Sources of any other type are ignored; the assignment itself updates the node through
        ' TextChanged.
        If (TypeOf originControl Is ucText) Then
            Me.txtText.Text =
                CType(originControl, ucText).txtText.Text
        End If
    End Sub
    Public Overrides Sub initializeValue()
        If Me.AddPropInitializeValue <> "" AndAlso
            Me.currentNode IsNot Nothing Then

            Me.txtText.Text = Me.AddPropInitializeValue
            Me.currentNode.InnerText = Me.txtText.Text
            Me.AddPropInput = True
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
        ' The node is created lazily on the first edit; if creation fails, nothing is stored and
        ' the input flag is left as it was.
        If Me.currentNode Is Nothing Then
            Call createXMLNode()
        End If
        If Me.currentNode IsNot Nothing Then
            Me.currentNode.InnerText = Me.txtText.Text
            If (Me.txtText.Text = "") Then
                Me.AddPropInput = False
            Else
                Me.AddPropInput = True
            End If
        End If
    End Sub

End Class
