''' <summary>
''' The final "完了" panel: each SetXmlNode call runs clsPanelsValidater over every form panel and the
''' XML document and shows in txtResult either a success message or the validator's list of invalid
''' data.
''' </summary>
Public Class ucEnd
    Inherits ucCommon

    Public Const CNST_TITLE As String = "完了"
    Public Const CNST_BUNRUI As String = ""


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        VisibleLabelCpation2 = False

    End Sub

    ''' <summary>
    ''' ParentChangedイベントハンドラ
    ''' </summary>
    Private Sub ucEnd_ParentChanged(sender As Object, e As EventArgs) Handles MyBase.ParentChanged
        ' Raises an empty message whenever the panel is placed in a different parent.
        RaiseMessage("", "")
    End Sub

    Private Sub txtResult_Enter(sender As Object, e As EventArgs) Handles txtResult.Enter
        ' Entering the result box puts the caret at the end of its text.
        txtResult.SelectionStart = txtResult.Text.Length

    End Sub

    Public Overrides Sub SetXmlNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.SetXmlNode(xmlDoc)

        ' Validation runs after the base call, so the result reflects the document at that moment.
        Dim panelsValidater As New clsPanelsValidater
        panelsValidater.formPanels = formPanels
        panelsValidater.xmlDoc = xmlDoc
        panelsValidater.Validate()

        If panelsValidater.ResultString = "" Then
            txtResult.Text = "メタデータは正しく入力されています。"
        Else
            txtResult.Text = "以下のデータが不正です。" & System.Environment.NewLine & panelsValidater.ResultString
        End If

    End Sub

End Class
