' Edits a polygon as an ordered list of X,Y string pairs, kept in two dictionaries keyed by row
' index and mirrored in a two-column DataGridView and in the bound XML node's inner text as
' space-separated "x,y" tokens. setXMLNode parses the node text into the dictionaries, and
' setRowDatasToDataGridView fills the grid from them. User edits flow back through the grid's
' editing TextBox handler, row deletion and focus leave, and each of these ends in setNodes, which
' rewrites the node text and the input flag. Both dictionaries must hold the same keys, numbered 0
' to Count-1 without gaps, because every reader indexes them by loop counter.
Option Strict On
Option Explicit On
Imports System.ComponentModel
Public Class ucPolygon
    Inherits ucControlCommon
    ''' <summary>
    ''' The grid's editing TextBox, captured when a cell edit starts; it is Nothing until the first
    ''' edit, which is why CellLeave checks it.
    ''' </summary>
    Private _DataGridText As TextBox
    ''' <summary>
    ''' Each method in this class adds, removes and clears the X and Y dictionaries together, so a
    ''' row index present in one is present in the other.
    ''' </summary>
    Private _RowDatasX As IDictionary(Of Integer, String) = New Dictionary(Of Integer, String)
    Private _RowDatasY As IDictionary(Of Integer, String) = New Dictionary(Of Integer, String)

    Private Const CNST_COLNO_X As Integer = 0 '項目数にとり囲まれた点のX値のカラム
    Private Const CNST_COLNO_Y As Integer = 1 '項目数にとり囲まれた点のY値のカラム

#Region "プロパティ"

    '親Panelに表示するか否か
    Public Overrides Property AddPropMustPictureVisible() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropMustPictureVisible = value
            ' Whatever value is set, the panel is placed 26 pixels from the top and stretched to
            ' the control's width.
            Panel1.Location = New Point(0, 26)
            Panel1.Width = Width
        End Set
        Get
            Return MyBase.AddPropMustPictureVisible
        End Get
    End Property

    '入力可能かどうか
    Public Overrides Property AddPropEnabeld() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            DataGridView1.Enabled = MyBase.AddPropEnabeld
        End Set
        Get
            Return MyBase.AddPropEnabeld
        End Get
    End Property

    '保持しているデータ
    <Browsable(False)>
    Public Property RowDatasX() As IDictionary(Of Integer, String)
        Set(ByVal value As IDictionary(Of Integer, String))
            _RowDatasX = value
        End Set
        Get
            Return _RowDatasX
        End Get
    End Property
    <Browsable(False)>
    Public Property RowDatasy As IDictionary(Of Integer, String)
        Set(value As IDictionary(Of Integer, String))
            _RowDatasY = value
        End Set
        Get
            Return _RowDatasY
        End Get
    End Property
#End Region

#Region "実装プロパティ"

    '入力状態を変更する
    Public Overrides Sub refreshInputState()
        Dim currentState As Boolean
        ' Input is complete with at least three points whose rows 0, 1 and 2 have both coordinates
        ' non-empty; AndAlso keeps the six key lookups from running when fewer than three rows
        ' exist.
        currentState = _RowDatasX.Count >= 3 AndAlso (_RowDatasX(0) <> "" And _
                       _RowDatasY(0) <> "" And _
                       _RowDatasX(1) <> "" And _
                       _RowDatasY(1) <> "" And _
                       _RowDatasX(2) <> "" And _
                       _RowDatasY(2) <> "")

        If AddPropInput <> currentState Then
            AddPropInput = currentState
        End If

    End Sub

    '初期化
    Public Overrides Sub initializeValue()
    End Sub

    '値のコピー
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        _RowDatasX.Clear()
        _RowDatasY.Clear()
        ' Copies by index 0 to Count-1, so the source's keys must be gapless; the cast fails if
        ' the origin is not a ucPolygon.
        For i As Integer = 0 To CType(originControl, ucPolygon).RowDatasX.Count - 1
            _RowDatasX.Add(i, CType(originControl, ucPolygon).RowDatasX(i))
            _RowDatasY.Add(i, CType(originControl, ucPolygon).RowDatasy(i))
        Next
        ' Refreshing the grid also rewrites this control's XML node through setNodes.
        setRowDatasToDataGridView()
    End Sub

    '値の取得
    Public Overrides Function getValue() As String
        ' Example: X {0:"1",1:"3"} and Y {0:"2",1:"4"} build " 1,2 3,4", trimmed to "1,2 3,4";
        ' with no points the result is an empty string.
        getValue = ""
        For i As Integer = 0 To _RowDatasX.Count - 1
            getValue += " " & _RowDatasX(i) & "," & _RowDatasY(i)
        Next
        Return getValue.Trim
    End Function

    'XML値の設定
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)

        '基本処理
        Call MyBase.setXMLNode(xmlDoc)

        'XMLに該当箇所がない場合
        If currentNode Is Nothing Then
            ' Without a node the stored points are left as they were; only the input flag drops.
            AddPropInput = False
            Return
        End If

        '値格納
        _RowDatasX.Clear()
        _RowDatasY.Clear()

        ' Empty text empties the grid, and setNodes then writes the empty text back and clears the
        ' input flag.
        If currentNode.InnerText = "" Then
            setRowDatasToDataGridView()
            Return
        Else
            ' Tokens without exactly one comma are skipped, and rowIdx advances only for kept
            ' tokens, so keys stay gapless. Example: "1,2  3 4,5" keeps row 0 = (1,2) and row 1 =
            ' (4,5); the empty token and "3" are dropped.
            Dim position As String() = currentNode.InnerText.Split(" "c)
            Dim rowIdx As Integer = 0
            For Each ptPosition As String In position
                Dim pt As String() = ptPosition.Split(","c)
                If pt.GetUpperBound(0) = 1 Then
                    _RowDatasX.Add(rowIdx, pt(0))
                    _RowDatasY.Add(rowIdx, pt(1))
                    rowIdx += 1
                End If
            Next
            setRowDatasToDataGridView()
        End If

    End Sub
#End Region

    '_RowDatasをDataGridViewに反映する
    Public Sub setRowDatasToDataGridView()
        '保持データをクリア
        DataGridView1.Rows.Clear()

        ' setNodes runs even with no points, so the node text and input flag follow the emptied
        ' state.
        If _RowDatasX.Count < 1 Then
            setNodes()
            Return
        End If
        ' Adds all rows in one call, then fills column 0 with X and column 1 with Y for the same
        ' index.
        DataGridView1.Rows.Add(_RowDatasX.Count)
        For i As Integer = 0 To _RowDatasX.Count - 1
            DataGridView1.Rows(i).Cells(CNST_COLNO_X).Value = _RowDatasX(i)
            DataGridView1.Rows(i).Cells(CNST_COLNO_Y).Value = _RowDatasY(i)
        Next

        setNodes()
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Drops one trailing "." or "-" that the parse filter lets through, e.g. "12." becomes
        ' "12" and "-" becomes empty; changing the text raises TextChanged, so DataGridTextChanged
        ' stores the shortened value.
        If _DataGridText IsNot Nothing AndAlso _DataGridText.Text.Length <> 0 AndAlso (_DataGridText.Text.Substring(_DataGridText.Text.Length - 1) = "." Or _DataGridText.Text.Substring(_DataGridText.Text.Length - 1) = "-") Then
            _DataGridText.Text = _DataGridText.Text.Substring(0, _DataGridText.Text.Length - 1)
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        ' Assumes the editing control is a TextBox; CType throws for any other kind of editor.
        _DataGridText = CType(e.Control, TextBox)
        ' The grid reuses its editing box, so the handler is attached once.
        RemoveHandler _DataGridText.TextChanged, AddressOf DataGridTextChanged
        AddHandler _DataGridText.TextChanged, AddressOf DataGridTextChanged
    End Sub

    Private Sub DataGridView1_Enter(sender As Object, e As EventArgs) Handles DataGridView1.Enter
        ' The start value recorded on entry pairs with setEndValue in the Leave handler.
        RaiseMessage()
        If recordClass IsNot Nothing Then recordClass.setStartValue(CType(Me, Control))
    End Sub

    Private Sub DataGridView1_Leave(sender As Object, e As EventArgs) Handles DataGridView1.Leave
        ' Removes the last point when both its coordinates are empty, such as a row typed into and
        ' then erased; only one trailing pair goes per leave. It runs before setEndValue, so the
        ' recorded end value excludes that pair.
        If _RowDatasX.Count >= 1 AndAlso (_RowDatasX(_RowDatasX.Count - 1) = "" And _RowDatasY(_RowDatasY.Count - 1) = "") Then
            _RowDatasX.Remove(_RowDatasX.Count - 1)
            _RowDatasY.Remove(_RowDatasY.Count - 1)
            setNodes()
        End If
        If recordClass IsNot Nothing Then recordClass.setEndValue(CType(Me, Control))
    End Sub

    Private Sub DataGridView1_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView1.UserDeletedRow
        _RowDatasX.Clear()
        _RowDatasY.Clear()

        ' Rebuilds both dictionaries from the grid rows, renumbering from 0 so the deleted row
        ' leaves no gap in the keys; the grid's last row is not read.
        For i As Integer = 0 To DataGridView1.Rows.Count - 2
            _RowDatasX.Add(i, Convert.ToString(DataGridView1.Rows(i).Cells(CNST_COLNO_X).Value))
            _RowDatasY.Add(i, Convert.ToString(DataGridView1.Rows(i).Cells(CNST_COLNO_Y).Value))
        Next
        setNodes()
    End Sub

    ''' <summary>
    ''' DataGridView内のテキストの変更が行われた際のイベントメソッド
    ''' </summary>
    Private Sub DataGridTextChanged(sender As Object, e As EventArgs)

        ' With no selected cell there is no target row, so nothing is stored.
        If DataGridView1.SelectedCells.Count = 0 Then Return
        Dim InnerText As String = _DataGridText.Text

        ' Cuts characters from the end until the text parses as a Double, is a lone "-", or is
        ' empty. Example: "1.5a" becomes "1.5" and "-x" becomes "-"; keeping a lone "-" lets a
        ' negative number be typed.
        Do Until InnerText.Length = 0
            Dim doubleValue As Double
            If Double.TryParse(InnerText, doubleValue) Or InnerText = "-" Then
                Exit Do
            End If
            InnerText = InnerText.Substring(0, InnerText.Length - 1)
        Loop

        ' When the text was shortened, this assignment raises TextChanged again; that pass finds
        ' valid text and stops. The caret moves to the end so typing continues after the cut.
        _DataGridText.Text = InnerText
        _DataGridText.SelectionStart = InnerText.Length

        ' A first edit in a new grid row creates an empty pair for that row, keeping the X and Y
        ' keys matched.
        If Not _RowDatasX.ContainsKey(DataGridView1.SelectedCells(0).RowIndex) Then
            _RowDatasX.Add(DataGridView1.SelectedCells(0).RowIndex, "")
            _RowDatasY.Add(DataGridView1.SelectedCells(0).RowIndex, "")
        End If

        ' Any column other than CNST_COLNO_X is treated as the Y column.
        If DataGridView1.SelectedCells(0).ColumnIndex = CNST_COLNO_X Then
            _RowDatasX(DataGridView1.SelectedCells(0).RowIndex) = _DataGridText.Text
        Else
            _RowDatasY(DataGridView1.SelectedCells(0).RowIndex) = _DataGridText.Text
        End If

        setNodes()
    End Sub

    Private Sub setNodes()

        ' When no node exists yet but a tag is configured, createXMLNode is called before writing.
        If currentNode Is Nothing AndAlso AddPropXMLTag <> "" Then
            Call createXMLNode()
        End If

        If currentNode IsNot Nothing Then
            Dim strs As String = ""
            For i As Integer = 0 To _RowDatasX.Count - 1
                strs += " " & _RowDatasX(i) & "," & _RowDatasY(i)
            Next
            ' Substring(1) strips the leading space the loop puts before the first pair, giving
            ' the same format as getValue.
            If strs.Length >= 1 Then
                currentNode.InnerText = strs.Substring(1)
            Else
                currentNode.InnerText = ""
            End If

            ChangeInputPicture()
        End If
    End Sub

    ''' <summary>
    ''' Inputの状態（true or false)で、PictureBoxを変更する
    ''' </summary>
    Private Sub ChangeInputPicture()

        ' Same three-complete-points test as refreshInputState, but the flag is assigned even when
        ' unchanged.
        If _RowDatasX.Count >= 3 AndAlso (_RowDatasX(0) <> "" And _
                        _RowDatasY(0) <> "" And _
                       _RowDatasX(1) <> "" And _
                       _RowDatasY(1) <> "" And _
                       _RowDatasX(2) <> "" And _
                       _RowDatasY(2) <> "") Then
            AddPropInput = True
        Else
            AddPropInput = False
        End If
    End Sub
End Class
