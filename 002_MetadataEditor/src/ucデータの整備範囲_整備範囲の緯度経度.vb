' Initializes the designer-built components, assigns the fixed title and category strings, and
' then builds the list of common child controls.
Option Explicit On
Option Infer Off

Public Class ucデータの整備範囲_整備範囲の緯度経度

    Public Const CNST_TITLE As String = "整備範囲の緯度経度"

    Public Const CNST_BUNRUI As String = "データの整備範囲"

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
        'デザイナの初期化
        InitializeComponent()
        'デザイナで初期化した後コード追加
        '第1階層
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        'ucメンバーリスト作成
        createChildControlCommonList()

    End Sub

End Class
