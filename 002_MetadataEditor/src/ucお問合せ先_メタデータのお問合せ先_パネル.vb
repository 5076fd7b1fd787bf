' Ties the contact panel's controls together through events. Choosing a prefecture in ucPref
' refills ucCity with matching city names, and a change in UcSelect2 sets chkHissugai, which in
' turn shows or hides pnlHissugai. GroupBox1 can also be filled with a gradient.
Imports System.Drawing.Drawing2D

Public Class ucお問合せ先_メタデータのお問合せ先_パネル
    Inherits ucPanelCommon

    ''' <summary>
    ''' True leaves GroupBox1 as drawn; False makes GroupBox1_Paint fill it with a gradient.
    ''' </summary>
    Private _isBorderPaint As Boolean = True

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        ' ↑参照項目対応  2011/04/22 --------------------------------------------------
        InitializeComponent()
        ' Must come after InitializeComponent, since UcSelect2 is created there.
        AddHandler UcSelect2.EntryChange, AddressOf selectEnterChange
        ' ↑参照項目対応  2011/04/22 --------------------------------------------------
        ' InitializeComponent() の呼び出しの後で初期化を追加します。

    End Sub

    Public Property IsGroupBox1BorderPaint() As Boolean
        Get
            Return Me._isBorderPaint
        End Get
        Set(ByVal value As Boolean)
            Me._isBorderPaint = value
        End Set
    End Property

    Private Sub chkHissugai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHissugai.CheckedChanged
        ' Setting Checked from selectEnterChange also runs this, so the panel follows UcSelect2
        ' too.
        Me.pnlHissugai.Visible = Me.chkHissugai.Checked

    End Sub


    Private Sub ucPref_EntryChange(ByVal sender As Object, ByVal e As MetadataEditor.entryEventArgs) Handles ucPref.EntryChange
        setCityCode()
    End Sub

    Private Sub ucお問合せ先_メタデータのお問合せ先_パネル_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The city list starts empty until a prefecture is chosen.
        ucCity.cmbCombo.Items.Clear()
    End Sub

    Private Sub selectEnterChange(ByVal sender As System.Object, ByVal e As entryEventArgs)
        Me.chkHissugai.Checked = UcSelect2.AddPropInput
    End Sub
    ''' <summary>
    ''' 市区町村コードのセット
    ''' </summary>
    Private Sub setCityCode()
        ' Cleared first so no cities from an earlier prefecture remain; if the code list is
        ' Nothing, the combo stays empty.
        Me.ucCity.cmbCombo.Items.Clear()
        If ucCity.AddPropCodeList IsNot Nothing Then
            For Each code_wk As Code In ucCity.AddPropCodeList
                ' Entries whose code matches the prefecture text are added in list order, e.g. two
                ' matches give two items.
                If code_wk.code = ucPref.cmbCombo.Text Then
                    ucCity.cmbCombo.Items.Add(code_wk.value)
                End If
            Next
        End If
    End Sub


    Private Sub GroupBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint

        If _isBorderPaint = False Then

            Dim g As Graphics = e.Graphics
            Dim brush As LinearGradientBrush = New LinearGradientBrush(DirectCast(sender, GroupBox).ClientRectangle, Color.FromArgb(255, 244, 246, 248), Color.FromArgb(255, 230, 237, 248), LinearGradientMode.Horizontal)
            ' The fill covers the whole visible clip area of the group box.
            g.FillRectangle(brush, g.VisibleClipBounds)
            brush.Dispose()
        End If
    End Sub

End Class
