' Holds the details of one registered panel: its ucCommon page, its display name, the name of its
' parent panel and an isAdding flag. The constructors set these details, and ucCommonSelectPanel
' then reads them, filing each instance under the page's titleValue.
Option Strict On
Option Explicit On

Public Class AddingPanel
    '![追加・キャンセル候補リスト追加可否]
    'このコントロールがネストされ、条件に適合する場合物理、OPLが自動的に決定された場合にfalseとする
    Private _isAdding As Boolean

    '[パネル・コントロールの使用]
    'パネル名
    Private _name As String

    ''' <summary>
    ''' This page's Controls tree is what ucCommonSelectPanel scans to decide whether the panel
    ''' holds input.
    ''' </summary>
    Private _page As ucCommon

    Private _parentPage As String 'AddingPanelのネストで使用

    '![パネル・コントロールの使用]
    '"メタ項目「親パネル名」が存在しない場合、追加したパネル・コントロールの存在する親パネルの名称
    Public Property parentPage() As String
        Get
            Return _parentPage
        End Get
        Set(ByVal value As String)
            _parentPage = value
        End Set
    End Property

   
    '![パネル・コントロールの使用]
    'メタ項目'パネル表示名」
    'ヘルプ画面に表示する項目名称
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property

    '![追加・キャンセル候補リスト追加可否]
    'このコントロールがネストされ、条件に適合する場合物理、OPLが自動的に決定された場合にfalseとする
    Public Property isAdding() As Boolean
        Get
            Return _isAdding
        End Get
        Set(ByVal value As Boolean)
            _isAdding = value
        End Set
    End Property

    '![追加・キャンセル候補リスト追加可否]
    '実架・パネルコントロールを管理するクラス
    Public Property page() As ucCommon
        Get
            Return _page
        End Get
        Set(ByVal value As ucCommon)
            Me._page = value
        End Set
    End Property
    ''' <summary>
    ''' With this constructor, isAdding keeps its default value of False.
    ''' </summary>
    Public Sub New(ByVal page As ucCommon, ByVal pageName As String, ByVal parentPageName As String)
        Me._page = page
        Me._name = pageName
        Me._parentPage = parentPageName
    End Sub

    ''' <summary>
    ''' Matches the three-argument constructor, and also sets isAdding so the caller can mark the
    ''' panel up front.
    ''' </summary>
    Public Sub New(ByVal page As ucCommon, ByVal pageName As String, ByVal parentPageName As String, ByVal isAdding As Boolean)
        Me._page = page
        Me._name = pageName
        Me._parentPage = parentPageName
        Me._isAdding = isAdding
    End Sub

End Class
