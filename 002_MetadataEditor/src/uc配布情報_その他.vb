' Keeps three check boxes in step with panels that can be added. A user tick first passes through
' changingCheck, which forces the format box on whenever online or offline is ticked.
' RaiseAddingPanelEvent then copies each box state into its keyed AddingPanelList entry and calls
' RaiseAddingPanels. CheckChildControlEnabeld goes the other way, clearing the boxes and
' re-ticking them from the page types found in inputedPanelList.
Option Strict On
Public Class uc配布情報_その他
    Inherits ucCommonSelectPanel

    Public Const CNST_TITLE As String = "項目の選択"
    Public Const CNST_BUNRUI As String = "データの配布情報"

    Private _changing As Boolean = False

    Public Sub New()
        MyBase.New()
        'この呼び出しはデザイナーで必要です。
        Me.InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        createChildControlCommonList()
    End Sub

    Private Sub CheckBoxCheck(sender As Object, e As EventArgs) Handles chkOffLine.CheckedChanged, chkOnline.CheckedChanged, chkSyosiki.CheckedChanged
        ' Returns early for the nested event that changingCheck causes, so only the outer call
        ' updates the panels.
        If _changing Then Return
        changingCheck()

        RaiseAddingPanelEvent()
    End Sub
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        chkOnline.Checked = False
        chkOffLine.Checked = False
        chkSyosiki.Checked = False

        For Each p As AddingPanel In inputedPanelList
            If TypeOf p.page Is uc配布情報_書式 Then
                chkSyosiki.Checked = True
            ElseIf TypeOf p.page Is uc配布情報_オンライン配布 Then
                chkOnline.Checked = True
            ElseIf TypeOf p.page Is uc配布情報_オフライン配布 Then
                chkOffLine.Checked = True
            End If
        Next
    End Sub

    Private Sub RaiseAddingPanelEvent()
        AddingPanelList("書式").isAdding = chkSyosiki.Checked
        AddingPanelList("オンライン配布").isAdding = chkOnline.Checked
        AddingPanelList("オフライン配布").isAdding = chkOffLine.Checked

        RaiseAddingPanels()
    End Sub
    Private Sub changingCheck()
        _changing = True
        If chkOnline.Checked Or chkOffLine.Checked Then
            chkSyosiki.Checked = True
        End If
        _changing = False
    End Sub
End Class
