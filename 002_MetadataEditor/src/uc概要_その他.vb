''' <summary>
''' Lets the user choose which optional data-overview sections to add, with five checkboxes. Any box
''' change copies all five states into the matching AddingPanelList entries and then calls
''' RaiseAddingPanels. CheckChildControlEnabeld works the other way, resetting the boxes from the
''' panels already in inputedPanelList.
''' </summary>
Public Class uc概要_その他
    Inherits ucCommonSelectPanel

    Public Const CNST_TITLE As String = "その他の項目の選択"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI


    End Sub

    ''' <summary>
    ''' 子コントロールの「checked」状態に応じて、
    ''' 有効状態の切り替えなどを行う
    ''' </summary>
    ''' <remarks>オーバーライドした記述で</remarks>
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Clear all five first so that a box ends up checked only if a matching panel is found
        ' below; each assignment that changes a box also fires CheckBoxCheck.
        chkMokuteki.Checked = False
        chkGaiyo.Checked = False
        chkKijyutu.Checked = False
        chkRiyo.Checked = False
        chkKuukann.Checked = False

        '入力パネルが存在している項目については、チェックの有無を反映する
        For Each addP As AddingPanel In Me.inputedPanelList
            ' Panels are matched by the type of their page, so one box covers every panel of that
            ' type.
            If TypeOf addP.page Is uc概要_目的と状態 Then
                chkMokuteki.Checked = True
            ElseIf TypeOf addP.page Is uc概要_概要の図示 Then
                chkGaiyo.Checked = True
            ElseIf TypeOf addP.page Is uc概要_記述的キーワード Then
                chkKijyutu.Checked = True
            ElseIf TypeOf addP.page Is uc概要_利用制限 Then
                chkRiyo.Checked = True
            ElseIf TypeOf addP.page Is uc概要_空間解像度 Then
                chkKuukann.Checked = True
            End If

        Next
    End Sub

    Private Sub CheckBoxCheck(sender As Object, e As EventArgs) Handles chkMokuteki.CheckedChanged, _
        chkGaiyo.CheckedChanged, _
        chkKijyutu.CheckedChanged, _
        chkRiyo.CheckedChanged, _
        chkKuukann.CheckedChanged
        Call RaiseAddingPanelEvent()
    End Sub
    Private Sub RaiseAddingPanelEvent()
        ' All five flags are set from the current boxes before RaiseAddingPanels, so one call
        ' reflects the whole selection.
        Me.AddingPanelList.Item("目的と状態").isAdding = chkMokuteki.Checked
        Me.AddingPanelList.Item("概要の図示").isAdding = chkGaiyo.Checked
        Me.AddingPanelList.Item("記述的キーワード").isAdding = chkKijyutu.Checked
        Me.AddingPanelList.Item("利用制限").isAdding = chkRiyo.Checked
        Me.AddingPanelList.Item("空間解像度").isAdding = chkKuukann.Checked

        Call RaiseAddingPanels()

    End Sub
End Class
