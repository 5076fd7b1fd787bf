''' <summary>
''' Selection panel for the data-quality section, where seven check boxes choose which sub-panels
''' are added. A user click on a box runs changingCheck, which turns the level box on whenever any
''' other box is on. It then writes every box state into AddingPanelList and calls
''' RaiseAddingPanels. CheckChildControlEnabeld works the other way, rebuilding the boxes from the
''' page types in inputedPanelList.
''' </summary>
Public Class ucデータ品質情報_その他
    Inherits ucCommonSelectPanel

    Public Const CNST_TITLE As String = "項目の選択"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    ''' <summary>
    ''' True only while changingCheck sets boxes, so CheckBoxCheck ignores those changes.
    ''' </summary>
    Dim _changing As Boolean = False

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

    End Sub


    Private Sub CheckBoxCheck(sender As Object, e As EventArgs) Handles chkLevel.CheckedChanged, chkHoukoku.CheckedChanged, chkSuichoku.CheckedChanged, chkTime.CheckedChanged, chkKijyutu.CheckedChanged, chkTekiyoHani.CheckedChanged, chkKeifu.CheckedChanged
        If _changing Then Exit Sub

        Call changingCheck()
        Call RaiseAddingPanelEvent()

    End Sub


    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' All boxes are cleared first, so a box stays checked only if a matching page is found
        ' below.
        chkTekiyoHani.Checked = False
        chkKijyutu.Checked = False
        chkTime.Checked = False
        chkSuichoku.Checked = False
        chkHoukoku.Checked = False
        chkKeifu.Checked = False
        chkLevel.Checked = False

        For Each setPanel As MetadataEditor.AddingPanel In inputedPanelList

            If TypeOf (setPanel.page) Is ucデータ品質情報_レベル Then
                chkLevel.Checked = True
            ElseIf TypeOf (setPanel.page) Is ucデータ品質情報_整備範囲の緯度経度 Then
                chkTekiyoHani.Checked = True
            ElseIf TypeOf (setPanel.page) Is ucデータ品質情報_記述 Then
                chkKijyutu.Checked = True
            ElseIf TypeOf (setPanel.page) Is ucデータ品質情報_時間要素 Then
                chkTime.Checked = True
            ElseIf TypeOf (setPanel.page) Is ucデータ品質情報_垂直要素 Then
                chkSuichoku.Checked = True
            ElseIf TypeOf (setPanel.page) Is ucデータ品質情報_報告 Then
                chkHoukoku.Checked = True
            ElseIf TypeOf (setPanel.page) Is ucデータ品質情報_系譜 Then
                chkKeifu.Checked = True
            End If
        Next

    End Sub


    Private Sub RaiseAddingPanelEvent()
        ' Each key must name an entry in AddingPanelList, and all seven flags are written before
        ' the single RaiseAddingPanels call.
        Me.AddingPanelList("レベル").isAdding = chkLevel.Checked
        Me.AddingPanelList("適用範囲").isAdding = chkTekiyoHani.Checked
        Me.AddingPanelList("適用範囲に関する情報").isAdding = chkKijyutu.Checked
        Me.AddingPanelList("時間要素").isAdding = chkTime.Checked
        Me.AddingPanelList("垂直要素").isAdding = chkSuichoku.Checked
        Me.AddingPanelList("報告").isAdding = chkHoukoku.Checked
        Me.AddingPanelList("系譜").isAdding = chkKeifu.Checked
        RaiseAddingPanels()
    End Sub

    Private Sub changingCheck()
        _changing = True

        If chkTekiyoHani.Checked Or
            chkKijyutu.Checked Or
            chkTime.Checked Or
            chkSuichoku.Checked Or
            chkHoukoku.Checked Or
            chkKeifu.Checked Then

            ' For example, checking only chkTime also checks chkLevel here, and the CheckedChanged
            ' this raises exits early because _changing is True.
            chkLevel.Checked = True
        End If
        _changing = False

    End Sub
End Class
