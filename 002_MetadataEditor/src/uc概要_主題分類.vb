''' <summary>
''' Sets the subject-classification title and category and builds its common child control list at
''' construction.
''' </summary>
Public Class uc概要_主題分類
    Inherits ucCommon

    Public Const CNST_TITLE As String = "主題分類"
    Public Const CNST_BUNRUI As String = "データの概要"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        createChildControlCommonList()
    End Sub

    Private Sub uc概要_主題分類_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On load, the classification list's initial value joins its fixed values.
        Me.UcClbDataBunrui.AddPropFixValueList.Add(Me.UcClbDataBunrui.AddPropInitializeValue)
    End Sub

End Class
