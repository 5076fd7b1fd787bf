''' <summary>
''' Yes/No panel that controls whether the "データのお問合せ先" panel is added. CheckChildControlEnabeld
''' shows Yes when any already-input panel is a ucお問合せ先_データのお問合せ先. Each radio handler sets that
''' entry's isAdding flag and calls RaiseAddingPanels.
''' </summary>
Public Class ucお問合せ先_その他
    Inherits ucCommonSelectPanel

    Public Const CNST_TITLE As String = "入力有無の選択"
    Public Const CNST_BUNRUI As String = "お問合せ先"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

    End Sub
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Defaults to No before scanning. CheckedChanged fires only when the state actually
        ' changes.
        rbNo.Checked = True

        If Me.inputedPanelList.Count = 0 Then
            Exit Sub
        End If
        For Each p As AddingPanel In Me.inputedPanelList
            If TypeOf (p.page) Is ucお問合せ先_データのお問合せ先 Then
                rbYes.Checked = True
            End If
        Next

    End Sub

    Private Sub rbYes_CheckedChanged(sender As Object, e As EventArgs) Handles rbYes.CheckedChanged

        ' Does nothing when the entry is not in AddingPanelList.
        If Me.AddingPanelList.ContainsKey("データのお問合せ先") = True Then
            Me.AddingPanelList("データのお問合せ先").isAdding = True
            Me.RaiseAddingPanels()
        End If

    End Sub

    Private Sub rbNo_CheckedChanged(sender As Object, e As EventArgs) Handles rbNo.CheckedChanged

        If Me.AddingPanelList.ContainsKey("データのお問合せ先") = True Then
            Me.AddingPanelList("データのお問合せ先").isAdding = False
            Me.RaiseAddingPanels()
        End If

    End Sub
End Class
