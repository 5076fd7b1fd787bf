''' <summary>
''' A user control that edits an angle as three text boxes, whole degrees in txtDo, minutes in
''' txtFun and seconds with up to four decimals in txtByo, and keeps their combined decimal value in
''' _do, read through D. Initialize sets the length, sign and range rules and splits a starting
''' decimal value into the boxes. KeyPress filters each character and saves the box's text;
''' TextChanged then checks all three boxes against the range, restores the saved text if the check
''' fails, recomputes D, raises ChangeValue and moves focus on when a box is full. KeyDown moves
''' focus on Enter, or back on Backspace in an empty box.
''' </summary>
Public Class ucDoFunByo
    Public Event ChangeValue()
    Public Event EnterByo()
    Public Event FullByo()

    Public Property Title() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal value As String)
            lblTitle.Text = value
        End Set
    End Property
    Public ReadOnly Property D() As Double
        Get
            Return _do
        End Get
    End Property
    ''' <summary>
    ''' Sentinel for "no valid value": GetValue returns it for three empty boxes or an out-of-range
    ''' angle, and _do starts at it, so D reads invalid until a value is entered.
    ''' </summary>
    Public Const CNST_NG_VALUE As Double = -9999
    Private _do As Double = CNST_NG_VALUE
    Private _useMinus As Boolean
    Private _min As Double
    Private _max As Double
    Private _preValue As String = ""
    ''' <summary>
    ''' doLength is the digit count for txtDo, and one more character is allowed for a minus sign
    ''' when useMinus is set. If initVal does not parse, the boxes and D are left as they were.
    ''' </summary>
    Public Sub Initialize(ByVal doLength As Integer, ByVal useMinus As Boolean, ByVal min As Double, ByVal max As Double, ByVal initVal As String)
        txtDo.MaxLength = doLength
        _useMinus = useMinus

        If _useMinus Then
            txtDo.MaxLength += 1
        End If

        _min = min
        _max = max

        Dim myVal As Double

        If Double.TryParse(initVal, myVal) Then
            Dim isSet As Boolean = False
            ' The sign is removed so that Floor splits the magnitude; flooring -35.5 directly
            ' would give -36 instead of 35.
            If myVal < 0 Then
                isSet = True
                myVal = myVal * -1
            End If
            ' Example: initVal "35.5125" gives myDo 35, myTemp 0.5125 × 60 = 30.75, myFun 30, and
            ' myByo 0.75 × 60 = 45.
            Dim myDo As Integer = Math.Floor(myVal)
            Dim myTemp As Double = (myVal - myDo) * 60
            Dim myFun As Integer = Math.Floor(myTemp)
            Dim myByo As Double = Math.Round((myTemp - myFun) * 60, 4)
            ' Rounding to four places can turn 59.99999 seconds into 60, so the 60 is carried into
            ' minutes, and 60 minutes are carried into degrees.
            If myByo = 60 Then
                myByo = 0
                myFun = myFun + 1
            End If
            If myFun = 60 Then
                myFun = 0
                myDo = myDo + 1
            End If

            ' The sign is put on the text, so an angle above -1 keeps it as "-0".
            Dim myDoText As String = myDo.ToString
            If isSet Then
                myDoText = "-" & myDoText
            End If


            ' The boxes and D are filled only when the split value passes the range check;
            ' otherwise nothing changes and ChangeValue is not raised.
            If IsOKHani(myDoText, myFun.ToString, myByo.ToString) Then
                txtDo.Text = myDoText
                txtFun.Text = myFun.ToString
                txtByo.Text = myByo.ToString
                txtDo.SelectionStart = txtDo.Text.Length
                _do = Math.Round(GetValue(myDoText, myFun.ToString, myByo.ToString), 8, MidpointRounding.AwayFromZero)
                RaiseEvent ChangeValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the text the boxes would hold if keyVal were appended to sender's box, then checks it
    ''' with the string overload.
    ''' </summary>
    Private Function IsOKHani(ByVal sender As Object, ByVal keyVal As Char) As Boolean
        Dim myDo As String = txtDo.Text
        Dim myFun As String = txtFun.Text
        Dim myByo As String = txtByo.Text

        If sender Is txtDo Then
            myDo = myDo & keyVal
        End If
        If sender Is txtFun Then
            myFun = myFun & keyVal
        End If
        If sender Is txtByo Then
            myByo = myByo & keyVal
        End If
        Return IsOKHani(myDo, myFun, myByo)
    End Function
    Private Function IsOKHani(ByVal DoString As String, ByVal FunString As String, ByVal ByoString As String) As Boolean
        ' These locals hide the _do field, so the check never changes D.
        Dim _do As Integer = 0
        Dim _fun As Integer = 0
        Dim _byo As Double = 0
        Integer.TryParse(DoString, _do)
        Integer.TryParse(FunString, _fun)
        ' A part that is empty or does not parse counts as 0, so "" or a lone "-" in txtDo passes
        ' as zero degrees.
        Double.TryParse(ByoString, _byo)

        If _fun >= 60 OrElse _byo >= 60 Then
            Return False
        End If

        If ByoString.IndexOf("."c) <> -1 Then
            ' This allows at most four digits after the point: "12.3456" gives 7 − 2 = 5 and
            ' passes, while "12.34567" gives 6 and fails.
            If ByoString.Length - ByoString.IndexOf("."c) > 5 Then
                Return False
            End If
        End If

        Dim _LatDeg As Double

        ' For negative degrees, "-0" included, minutes and seconds are subtracted so the whole
        ' angle stays negative.
        If Not DoString.StartsWith("-") Then
            _LatDeg = _do + _fun / 60 + _byo / 3600
        Else
            _LatDeg = _do - _fun / 60 - _byo / 3600
        End If

        If _LatDeg >= _min AndAlso _LatDeg <= _max Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns the sentinel when all boxes are empty, 0 when every part is zero, even if 0 lies
    ''' outside the range, and otherwise the combined angle or the sentinel when out of range.
    ''' Example: "-10", "30", "0" gives -10.5.
    ''' </summary>
    Private Function GetValue(ByVal DoString As String, ByVal FunString As String, ByVal ByoString As String) As Double
        If DoString = "" AndAlso FunString = "" AndAlso ByoString = "" Then
            Return CNST_NG_VALUE
        End If

        Dim _do As Integer = 0
        Dim _fun As Integer = 0
        Dim _byo As Double = 0
        Integer.TryParse(DoString, _do)
        Integer.TryParse(FunString, _fun)
        Double.TryParse(ByoString, _byo)

        If _do = 0 AndAlso _fun = 0 AndAlso _byo = 0 Then
            Return 0
        End If

        Dim _LatDeg As Double

        If Not DoString.StartsWith("-") Then
            _LatDeg = _do + _fun / 60 + _byo / 3600
        Else
            _LatDeg = _do - _fun / 60 - _byo / 3600
        End If

        If _LatDeg >= _min AndAlso _LatDeg <= _max Then
            Return _LatDeg
        Else
            Return CNST_NG_VALUE
        End If
    End Function

    Private Sub txtBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtDo.KeyDown, txtFun.KeyDown, txtByo.KeyDown
        If sender Is txtByo Then
            ' EnterByo is held back while D is the sentinel; zero still counts as a value here.
            If e.KeyCode = Keys.Enter AndAlso _do <> CNST_NG_VALUE Then
                RaiseEvent EnterByo()
            End If

            If e.KeyCode = Keys.Back AndAlso DirectCast(sender, TextBox).Text = "" Then
                txtFun.Focus()
                txtFun.SelectionStart = txtFun.Text.Length
            End If
        ElseIf sender Is txtFun Then
            If e.KeyCode = Keys.Back AndAlso DirectCast(sender, TextBox).Text = "" Then
                txtDo.Focus()
                txtDo.SelectionStart = txtDo.Text.Length
            End If
            If e.KeyCode = Keys.Enter Then
                txtByo.Focus()
                txtByo.SelectionStart = txtByo.Text.Length
            End If
        ElseIf sender Is txtDo Then
            If e.KeyCode = Keys.Enter Then
                txtFun.Focus()
                txtFun.SelectionStart = txtFun.Text.Length
            End If
        End If
    End Sub
    Private Sub txtBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDo.KeyPress, txtFun.KeyPress, txtByo.KeyPress
        ' Only digits, Backspace, '-' and '.' get past this first check.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack And e.KeyChar <> "-"c And e.KeyChar <> "."c Then
            e.Handled = True
        End If
        ' A point is accepted only in txtByo, after at least one character and only once.
        If e.KeyChar = "."c Then
            If sender Is txtDo OrElse sender Is txtFun Then
                e.Handled = True
            End If
            If sender Is txtByo AndAlso txtByo.Text.Length = 0 Then
                e.Handled = True
            End If
            If sender Is txtByo AndAlso txtByo.Text.IndexOf("."c) <> -1 Then
                e.Handled = True
            End If
        End If
        If e.KeyChar = "-"c Then
            If sender Is txtFun OrElse sender Is txtByo Then
                e.Handled = True
            End If
            ' A minus is accepted only in txtDo with the caret at the very start.
            If sender Is txtDo AndAlso txtDo.SelectionStart <> 0 Then
                e.Handled = True
            End If
        End If

        ' Saves the text before the key is applied so TextChanged can restore it.
        _preValue = DirectCast(sender, TextBox).Text
    End Sub
    Private Sub txtBox_TextChanged(sender As Object, e As EventArgs) Handles txtDo.TextChanged, txtFun.TextChanged, txtByo.TextChanged

        ' Putting _preValue back raises TextChanged again, and that nested pass succeeds when the
        ' saved text was valid.
        If Not IsOKHani(txtDo.Text, txtFun.Text, txtByo.Text) Then
            DirectCast(sender, TextBox).Text = _preValue
            DirectCast(sender, TextBox).SelectionStart = _preValue.Length
        End If

        ' Rounding to eight places leaves the sentinel and 0 unchanged.
        _do = Math.Round(GetValue(txtDo.Text, txtFun.Text, txtByo.Text), 8, MidpointRounding.AwayFromZero)
        RaiseEvent ChangeValue()

        ' With a sign, txtDo is full at MaxLength; without one, the slot kept for the sign is not
        ' counted. With doLength 3 and useMinus, both "-123" and "123" move focus to txtFun.
        If sender Is txtDo Then
            If txtDo.Text.StartsWith("-") Then
                If txtDo.MaxLength = txtDo.Text.Length Then
                    txtFun.Focus()
                    txtFun.SelectionStart = txtFun.Text.Length
                End If
            Else
                If txtDo.MaxLength - If(_useMinus, 1, 0) = txtDo.Text.Length Then
                    txtFun.Focus()
                    txtFun.SelectionStart = txtFun.Text.Length
                End If
            End If
        End If

        If sender Is txtFun Then
            If txtFun.MaxLength = txtFun.Text.Length Then
                txtByo.Focus()
                txtByo.SelectionStart = txtByo.Text.Length
            End If
        End If

        If sender Is txtByo Then
            ' FullByo lets the host react once the seconds box reaches its MaxLength.
            If txtByo.MaxLength = txtByo.Text.Length Then
                RaiseEvent FullByo()
            End If
        End If

    End Sub
End Class
