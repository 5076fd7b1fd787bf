''' <summary>
''' User control for a simple input mode. Its constructor sets the inherited name, title and
''' category values, hides child numbering and the selected-name caption, then builds the child
''' control list. One button opens a web page. Another opens the frmDoFunByoInput dialog with the
''' current east, west, north and south text, and writes back each bound the dialog returns. When a
''' bound's recordClass exists, that bound's text change is wrapped in setStartValue and setEndValue
''' calls.
''' </summary>
Public Class uc簡易
    Inherits ucCommon

    ''' <summary>
    ''' Assigned to myName in the constructor.
    ''' </summary>
    Public Const CNST_NAME As String = "簡易モード"
    Public Const CNST_TITLE As String = ""
    Public Const CNST_BUNRUI As String = "基本項目入力"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myName = CNST_NAME
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        VisibleCountLabel = False '子要素に連番を付けない
        VisibleLabelCpation2 = False '選択した名前を表示しない
        '②追加後、個々のコントロールを定義する
        createChildControlCommonList()

    End Sub

    Private Sub btnLink_Click(sender As Object, e As EventArgs) Handles btnLink.Click
        ' Process.Start hands the address to the system's default handler.
        System.Diagnostics.Process.Start("http://psgsv2.gsi.go.jp/koukyou/rect/index.html")
    End Sub

    Private Sub uc簡易_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnDoFunByo_Click(sender As Object, e As EventArgs) Handles btnDoFunByo.Click
        Dim frm As New frmDoFunByoInput
        ' The dialog is seeded with the four current texts in the order east, west, north, south.
        frm.Initialize(Me.ucEast.txtText.Text, Me.ucWest.txtText.Text, Me.ucNorth.txtText.Text, Me.ucSouth.txtText.Text)
        ' Any result other than OK leaves all four bounds unchanged.
        If frm.ShowDialog = DialogResult.OK Then
            ' The dialog reports CNST_NG_VALUE for a bound it did not set, so that bound keeps its current
            ' text.
            If frm.Do_E <> ucDoFunByo.CNST_NG_VALUE Then
                ' The start value is captured before the text changes and the end value after it,
                ' so recordClass sees both states; this is skipped when recordClass is Nothing.
                If ucEast.recordClass IsNot Nothing Then
                    ucEast.recordClass.setStartValue(CType(ucEast, Control))
                End If
                ucEast.txtText.Text = frm.Do_E.ToString
                If ucEast.recordClass IsNot Nothing Then
                    ucEast.recordClass.setEndValue(CType(ucEast, Control))
                End If
            End If
            ' Same bracketing for west; each bound is checked on its own, so a dialog may update
            ' any subset of the four.
            If frm.Do_W <> ucDoFunByo.CNST_NG_VALUE Then
                If ucWest.recordClass IsNot Nothing Then
                    ucWest.recordClass.setStartValue(CType(ucWest, Control))
                End If
                ucWest.txtText.Text = frm.Do_W.ToString
                If ucWest.recordClass IsNot Nothing Then
                    ucWest.recordClass.setEndValue(CType(ucWest, Control))
                End If
            End If
            If frm.Do_N <> ucDoFunByo.CNST_NG_VALUE Then
                If ucNorth.recordClass IsNot Nothing Then
                    ucNorth.recordClass.setStartValue(CType(ucNorth, Control))
                End If
                ucNorth.txtText.Text = frm.Do_N.ToString
                If Me.ucNorth.recordClass IsNot Nothing Then
                    ucNorth.recordClass.setEndValue(CType(ucNorth, Control))
                End If
            End If
            If frm.Do_S <> ucDoFunByo.CNST_NG_VALUE Then
                If ucSouth.recordClass IsNot Nothing Then
                    ucSouth.recordClass.setStartValue(CType(ucSouth, Control))
                End If
                ucSouth.txtText.Text = frm.Do_S.ToString
                If ucSouth.recordClass IsNot Nothing Then
                    ucSouth.recordClass.setEndValue(CType(ucSouth, Control))
                End If
            End If

        End If
    End Sub
End Class
