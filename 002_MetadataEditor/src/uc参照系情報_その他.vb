''' <summary>
''' A yes/no radio-button page that, on each change, sets the isAdding flag of the "参照系情報" entry in
''' AddingPanelList and calls RaiseAddingPanels, with its choice re-derived from inputedPanelList.
''' </summary>
Public Class uc参照系情報_その他


    Public Const CNST_TITLE As String = "入力有無の選択"
    Public Const CNST_BUNRUI As String = "データの座標参照系"

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

    End Sub

    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Reset to No before the scan, so Yes ends checked only when some input panel's page is a
        ' uc参照系情報_参照系情報.
        rbNo.Checked = True

        ' Count is read as a Boolean, so any nonzero count enters the loop and zero skips it.
        If inputedPanelList.Count Then
            For Each AddedPanel As AddingPanel In inputedPanelList
                If TypeOf AddedPanel.page Is uc参照系情報_参照系情報 Then
                    rbYes.Checked = True
                End If
            Next
        End If
    End Sub


    Private Sub rbYes_CheckedChanged(sender As Object, e As EventArgs) Handles rbYes.CheckedChanged
        ' Without this key nothing is changed and no event is raised.
        If AddingPanelList.ContainsKey("参照系情報") Then
            AddingPanelList.Item("参照系情報").isAdding = True
            RaiseAddingPanels()
        End If


    End Sub


    Private Sub rbNo_CheckedChanged(sender As Object, e As EventArgs) Handles rbNo.CheckedChanged

        If AddingPanelList.ContainsKey("参照系情報") Then
            AddingPanelList.Item("参照系情報").isAdding = False
            RaiseAddingPanels()
        End If
    End Sub
End Class
