' Derives this control's input flag from the input flags of other ucControlCommon controls chosen
' by control number. setControlList must run first: it finds the topmost ancestor and the nearest
' ucPanelCommon, then collects matching controls from the whole tree that sit under that same
' panel and subscribes to their EntryChange event. Each change re-evaluates the group as NotXOR
' (none or all set), AND (all set) or OR (any set), with NotXOR taking precedence over the AND/OR
' switch.
Imports System.ComponentModel
Public Class ucSelect
    Inherits ucControlCommon

    Private _selectControls As String
    Private _isAnd As Boolean
    Private _isNotXOR As Boolean

    Private _ucCommons As IList(Of ucControlCommon) = New List(Of ucControlCommon)
    ''' <summary>
    ''' Upper-cased control numbers from AddPropSelectControls; they are compared with
    ''' AddPropControlNo as is, so a control number only matches when written in upper case.
    ''' </summary>
    Private _selectControlNames As IList(Of String) = New List(Of String)

    Private _panel As ucPanelCommon

#Region "新規プロパティ"

    <Browsable(True), Description("選択に使うコントロールＮＯをカンマ区切りで。")>
    Public Property AddPropSelectControls() As String
        Set(ByVal value As String)
            _selectControls = value
            ' An empty value keeps the previous name list; otherwise the list is rebuilt, e.g.
            ' "a1,b2" gives A1 and B2, and spaces around commas are kept.
            If _selectControls <> "" Then
                _selectControlNames.Clear()
                For Each selectControlName In _selectControls.Split(",")
                    _selectControlNames.Add(selectControlName.ToUpper)
                Next
            End If
        End Set
        Get
            Return _selectControls
        End Get
    End Property

    <Browsable(True), Description("And判定かOr判定か。TrueでAnd判定。FalseでOr判定。")>
    Public Property AddPropIsAnd() As Boolean
        Get
            Return _isAnd
        End Get
        Set(ByVal value As Boolean)
            _isAnd = value
        End Set
    End Property


    <Browsable(True), ComponentModel.DefaultValue(False), Description("NotXORかどうか。TrueでNotXOR,Falseで通常。後付のプロパティなので、IsAndより優先。このプロパティがFalseの場合にIsAndを使う。")>
    Public Property AddPropIsXOR() As Boolean
        Get
            Return _isNotXOR
        End Get
        Set(ByVal value As Boolean)
            _isNotXOR = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' コントロールリストのセットアップを行う
    ''' </summary>
    Public Sub setControlList()
        ' _panel is the nearest ucPanelCommon, the one getUcPanel gives for the candidates. The
        ' search then starts from the topmost ancestor.
        _panel = Nothing
        Dim parentControl As Control = Me
        ' Climbs to the topmost ancestor, recording the first ucPanelCommon met on the way up.
        While parentControl.Parent IsNot Nothing
            If TypeOf parentControl.Parent Is ucPanelCommon AndAlso _panel Is Nothing Then
                _panel = CType(parentControl.Parent, ucPanelCommon)
            End If
            parentControl = parentControl.Parent
        End While
        getControlList(parentControl.Controls)

    End Sub

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)

    End Sub

    Public Overrides Sub initializeValue()

    End Sub

    Public Overrides Sub refreshInputState()
        ' Recomputes the flag by running the change handler directly; the handler ignores its
        ' arguments.
        EntryChangeEvent(Me, New entryEventArgs(True))
    End Sub


    Private Sub getControlList(ByRef targetControls As Control.ControlCollection)
        ' Depth-first over every control, searching children even when the parent matched; matches
        ' are appended to _ucCommons.
        For Each sContorl As Control In targetControls
            If TypeOf sContorl Is ucControlCommon Then
                If _selectControlNames.Contains(CType(sContorl, ucControlCommon).AddPropControlNo) Then
                    ' With no enclosing panel any matching control qualifies; otherwise only those
                    ' whose nearest ucPanelCommon is the same instance as this control's.
                    If _panel Is Nothing Or (_panel IsNot Nothing AndAlso _panel Is getUcPanel(sContorl)) Then
                        '自分の配下にある場合のみコントロールを取得
                        Dim ucCommon As ucControlCommon = CType(sContorl, ucControlCommon)
                        _ucCommons.Add(ucCommon)
                        AddHandler ucCommon.EntryChange, AddressOf EntryChangeEvent
                    End If
                End If
            End If
            getControlList(sContorl.Controls)
        Next
    End Sub

    Private Function getUcPanel(ByRef targetControl As Control) As ucPanelCommon

        ' Returns the nearest ucPanelCommon ancestor, or Nothing for a control that is not a
        ' ucControlCommon or has no such ancestor.
        If Not (TypeOf targetControl Is ucControlCommon) Then
            Return Nothing
        End If

        Dim indexControl As Control = targetControl
        While indexControl.Parent IsNot Nothing
            If TypeOf indexControl.Parent Is ucPanelCommon Then
                Return CType(indexControl.Parent, ucPanelCommon)
            End If
            indexControl = indexControl.Parent
        End While
        Return Nothing
    End Function

    Private Sub EntryChangeEvent(sender As Object, e As entryEventArgs)
        ' With 3 watched controls, 0 or 3 set gives True and 1 or 2 gives False; an empty list
        ' gives True.
        If _isNotXOR Then
            Dim count As Integer
            For Each ucCommon As ucControlCommon In _ucCommons
                If ucCommon.AddPropInput Then
                    count += 1
                End If
            Next
            If count = 0 Or count = _ucCommons.Count Then
                AddPropInput = True
            Else
                AddPropInput = False
            End If
        Else
            ' AND stops at the first unset control; an empty list gives True.
            If _isAnd Then
                For Each ucCommon As ucControlCommon In _ucCommons
                    If Not ucCommon.AddPropInput Then
                        AddPropInput = False
                        Return
                    End If
                Next
                AddPropInput = True
            Else
                ' OR stops at the first set control; an empty list gives False.
                For Each ucCommon As ucControlCommon In _ucCommons
                    If ucCommon.AddPropInput Then
                        AddPropInput = True
                        Return
                    End If
                Next
                AddPropInput = False
            End If
        End If

    End Sub

End Class
