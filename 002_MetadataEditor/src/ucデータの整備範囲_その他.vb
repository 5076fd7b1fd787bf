''' <summary>
''' Shows three checkboxes for optional data-coverage pages and keeps them in step with the pages
''' already added. Each checkbox change is turned into an isAdding flag in AddingPanelList, and the
''' parent is then notified.
''' </summary>
Public Class ucデータの整備範囲_その他
    Inherits MetadataEditor.ucCommonSelectPanel

    Sub New()
        InitializeComponent()
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
    End Sub

    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' All three boxes are cleared first so that a page missing from inputedPanelList leaves
        ' its box unchecked. Each actual change of Checked fires CheckBoxCheck.
        chkMokuteki.Checked = False
        chkTime.Checked = False
        chkSuichoku.Checked = False

        For Each ucPanel As AddingPanel In inputedPanelList
            If TypeOf ucPanel.page Is ucデータの整備範囲_記述 Then
                chkMokuteki.Checked = True
            ElseIf TypeOf ucPanel.page Is ucデータの整備範囲_時間要素 Then
                chkTime.Checked = True
            ElseIf TypeOf ucPanel.page Is ucデータの整備範囲_垂直要素 Then
                chkSuichoku.Checked = True
            End If
        Next
    End Sub
    Public Const CNST_TITLE = "その他の項目の選択"
    Public Const CNST_BUNRUI = "データの整備範囲"
    Private Sub CheckBoxCheck(sender As Object, e As EventArgs) Handles chkTime.CheckedChanged, chkSuichoku.CheckedChanged, chkMokuteki.CheckedChanged

        RaiseAddingPanelEvent()
    End Sub

    Private Sub RaiseAddingPanelEvent()

        ' The string keys must match the names AddingPanelList uses for these pages.
        AddingPanelList("整備範囲に関する情報").isAdding = chkMokuteki.Checked
        AddingPanelList("時間要素").isAdding = chkTime.Checked
        AddingPanelList("垂直要素").isAdding = chkSuichoku.Checked


        RaiseAddingPanels()
    End Sub
End Class
