' A modal dialog that collects four boundary values (east, west, north and south) through four
' input controls. The caller must call Initialize once before showing it; that call wires the
' controls' events and sets longitude limits on east and west and latitude limits on north and
' south. Enter or a filled field moves focus through the fields in the order east, west, north,
' south. Enter in the south field closes the dialog with OK. After that the caller reads Do_E,
' Do_W, Do_N and Do_S.
Imports System.Drawing.Drawing2D

Public Class frmDoFunByoInput

    Public ReadOnly Property Do_E As Double
        Get
            Return UcDoFunByoE.D
        End Get
    End Property

    Public ReadOnly Property Do_W As Double
        Get
            Return UcDoFunByoW.D
        End Get
    End Property

    Public ReadOnly Property Do_N As Double
        Get
            Return UcDoFunByoN.D
        End Get
    End Property

    Public ReadOnly Property Do_S As Double
        Get
            Return UcDoFunByoS.D
        End Get
    End Property


    ''' <summary>
    ''' Handlers are attached with AddHandler on each call, so calling this more than once makes
    ''' every event run its handler more than once. The initial strings are passed through to each
    ''' control's own Initialize.
    ''' </summary>
    Public Sub Initialize(ByVal initValE As String, ByVal initValW As String, ByVal initValN As String, ByVal initValS As String)
        AddHandler UcDoFunByoE.ChangeValue, AddressOf ChangeValueEventHanlder
        AddHandler UcDoFunByoW.ChangeValue, AddressOf ChangeValueEventHanlder
        AddHandler UcDoFunByoN.ChangeValue, AddressOf ChangeValueEventHanlder
        AddHandler UcDoFunByoS.ChangeValue, AddressOf ChangeValueEventHanlder

        AddHandler UcDoFunByoE.EnterByo, AddressOf EnterByoE_EventHandler
        AddHandler UcDoFunByoW.EnterByo, AddressOf EnterByoW_EventHandler
        AddHandler UcDoFunByoN.EnterByo, AddressOf EnterByoN_EventHandler
        AddHandler UcDoFunByoS.EnterByo, AddressOf EnterByoS_EventHandler

        AddHandler UcDoFunByoE.FullByo, AddressOf FullByoE_EventHandler
        AddHandler UcDoFunByoW.FullByo, AddressOf FullByoW_EventHandler
        AddHandler UcDoFunByoN.FullByo, AddressOf FullByoN_EventHandler
        '-180<Longitude<+180
        UcDoFunByoE.Initialize(3, True, -180, 180, initValE)
        UcDoFunByoW.Initialize(3, True, -180, 180, initValW)
        '-90<Latitude<+90
        UcDoFunByoN.Initialize(2, True, -90, 90, initValN)
        UcDoFunByoS.Initialize(2, True, -90, 90, initValS)

    End Sub

    ''' <summary>
    ''' Paints a diagonal gradient from near-white at the top-left to pale blue at the bottom-right.
    ''' The brush spans the whole client rectangle, so a partial repaint still matches the rest of
    ''' the form.
    ''' </summary>
    Private Sub frm1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles Me.Paint
        Try
            Dim g As Graphics = e.Graphics
            'Form全体に塗りつぶしのグラデーションを描く
            Dim gb As New System.Drawing.Drawing2D.LinearGradientBrush( _
                DirectCast(sender, Form).ClientRectangle, _
                Color.FromArgb(255, 250, 250, 248), _
                Color.FromArgb(255, 216, 228, 248), _
                System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            ' Filling only VisibleClipBounds repaints just the invalidated area, while the
            ' gradient stays anchored to the full client area.
            g.FillRectangle(gb, g.VisibleClipBounds)
            gb.Dispose()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' A full north field hands focus to the south field, the last one in the chain.
    ''' </summary>
    Private Sub FullByoN_EventHandler()
        UcDoFunByoS.Focus()
    End Sub

    Private Sub FullByoW_EventHandler()
        UcDoFunByoN.Focus()
    End Sub

    Private Sub FullByoE_EventHandler()
        UcDoFunByoW.Focus()
    End Sub


    ''' <summary>
    ''' Enter in the last field finishes input by closing with DialogResult OK, so the caller's
    ''' ShowDialog returns OK and it can read the four properties.
    ''' </summary>
    Private Sub EnterByoS_EventHandler()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub EnterByoN_EventHandler()
        UcDoFunByoS.Focus()
    End Sub

    Private Sub EnterByoW_EventHandler()
        UcDoFunByoN.Focus()
    End Sub

    Private Sub EnterByoE_EventHandler()
        UcDoFunByoW.Focus()
    End Sub

    ''' <summary>
    ''' btnOK stays disabled only while all four boundaries read CNST_NG_VALUE; any single other value
    ''' enables it.
    ''' </summary>
    Private Sub ChangeValueEventHanlder()
        If UcDoFunByoE.D = ucDoFunByo.CNST_NG_VALUE AndAlso
            UcDoFunByoW.D = ucDoFunByo.CNST_NG_VALUE AndAlso
            UcDoFunByoN.D = ucDoFunByo.CNST_NG_VALUE AndAlso
            UcDoFunByoS.D = ucDoFunByo.CNST_NG_VALUE Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

End Class
