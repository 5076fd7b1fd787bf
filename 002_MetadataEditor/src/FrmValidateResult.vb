''' <summary>
''' メタデータチェックの結果を一覧表示するダイアログ
''' </summary>
Public Class FrmValidateResult
    Inherits Form

    Private ReadOnly lblMessage As New Label
    Private ReadOnly txtResult As New TextBox
    Private ReadOnly btnOK As New Button
    Private ReadOnly btnCancel As New Button

    ''' <summary>
    ''' Lays the dialog out by fixed pixel bounds. Each button's DialogResult makes a click close
    ''' the modal form, and ShowDialog then returns that value.
    ''' </summary>
    Public Sub New()
        Me.Text = "メタデータチェック結果"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(520, 360)
        lblMessage.SetBounds(12, 12, 496, 36)
        txtResult.SetBounds(12, 52, 496, 256)
        txtResult.Multiline = True
        txtResult.ReadOnly = True
        txtResult.ScrollBars = ScrollBars.Both
        btnOK.SetBounds(352, 320, 75, 28)
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnCancel.SetBounds(433, 320, 75, 28)
        btnCancel.Text = "キャンセル"
        btnCancel.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange({lblMessage, txtResult, btnOK, btnCancel})
        ' Enter presses OK. CancelButton is not set here because it depends on the button mode
        ' chosen in ShowModal.
        Me.AcceptButton = btnOK
    End Sub

    ''' <summary>
    ''' isDefault: the messages come from the simple panel's check. OKCancel shows Cancel too, which
    ''' the save commands take as "do not save".
    ''' </summary>
    Public Shared Function ShowModal(ByVal owner As IWin32Window, ByVal resultText As String, ByVal isDefault As Boolean, ByVal buttons As ValidateBaseButtons) As DialogResult
        ' Using disposes the form once ShowDialog has returned. The result is a plain enum value,
        ' so it stays valid after disposal.
        Using frm As New FrmValidateResult
            If isDefault Then
                frm.lblMessage.Text = "基本項目入力で、以下の必須項目が入力されていません。"
            Else
                frm.lblMessage.Text = "メタデータに、以下の不備があります。"
            End If
            ' With OKCancel, Esc maps to Cancel. In the other mode, Cancel is hidden and Esc
            ' closes with OK, so OK is the only result.
            If buttons = ValidateBaseButtons.OKCancel Then
                frm.lblMessage.Text &= Environment.NewLine & "このまま保存する場合は[OK]、保存しない場合は[キャンセル]を押してください。"
                frm.CancelButton = frm.btnCancel
            Else
                frm.btnCancel.Visible = False
                ' OK moves into the hidden Cancel button's slot at x 433, so the single button
                ' sits at the right edge.
                frm.btnOK.Left = frm.btnCancel.Left
                frm.CancelButton = frm.btnOK
            End If
            frm.txtResult.Text = resultText
            Return frm.ShowDialog(owner)
        End Using
    End Function
End Class
