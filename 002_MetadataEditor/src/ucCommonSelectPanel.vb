' Registers child ucCommon pages under their titles and works out which of them the user has
' filled in. AddUcCommon fills the dictionary. CheckChildControlEnabeld rebuilds inputedPanelList
' by searching each page's control tree, so it must run before that list is read.
' RaiseAddingPanels passes the dictionary to event handlers.
Option Strict On
Option Explicit On

Public Class ucCommonSelectPanel
    Inherits ucCommon

    Public Event AddingPanels(ByVal sender As Object, ByVal e As AddingPanelArgs)

    ''' <summary>
    '''子コントロールの入力を確認し、先祖リスト生成に反映させる
    ''' </summary>
    Private _AddingPanels As IDictionary(Of String, AddingPanel) = New Dictionary(Of String, AddingPanel)

    '入力状態にしたコントロールのタイトルを保持
    Private _inputPageList As IList(Of AddingPanel) = New List(Of AddingPanel)

    Public Property inputedPanelList() As IList(Of AddingPanel)
        Get
            Return _inputPageList
        End Get
        Set(value As IList(Of AddingPanel))
            _inputPageList = value
        End Set
    End Property


    Public Property AddingPanelList() As IDictionary(Of String, AddingPanel)
        Get
            Return _AddingPanels
        End Get
        Set(value As IDictionary(Of String, AddingPanel))
            _AddingPanels = value
        End Set
    End Property
    Public Sub AddUcCommon(ByRef pCommon As ucCommon)
        ' The page's myName becomes the panel name and its BunruiValue the parent name, while
        ' isAdding stays False.
        Me.AddAddingPanel(New AddingPanel(pCommon, pCommon.myName, pCommon.BunruiValue))
    End Sub
    Public Sub RaiseAddingPanels()
        Dim arg As New AddingPanelArgs
        ' The dictionary is passed by reference, so handlers see the same entries and any changes
        ' they make.
        arg.AddingPanels = _AddingPanels
        RaiseEvent AddingPanels(Me, arg)
    End Sub
    Public Overridable Sub CheckChildControlEnabeld()
        ' The list is cleared first so that it holds only the pages found in this scan.
        _inputPageList.Clear()
        For Each pPage As AddingPanel In Me._AddingPanels.Values
            If Me.isControlInput(pPage.page.Controls) Then
                _inputPageList.Add(pPage)
            End If
        Next
    End Sub
    Private Sub AddAddingPanel(ByVal AddingPanel As AddingPanel)
        ' Dictionary.Add throws if two pages share a titleValue or the title is Nothing.
        _AddingPanels.Add(AddingPanel.page.titleValue, AddingPanel)
    End Sub
    ''' <summary>
    ''' This is a depth-first search. It returns True at the first ucControlCommon whose node text
    ''' is not empty, differs from AddPropInitializeValue, and either has no dependent value or has
    ''' a getValue that differs from that value.
    ''' </summary>
    Private Function isControlInput(ByRef targetControls As Control.ControlCollection) As Boolean
        For Each pControl As Control In targetControls
            If TypeOf (pControl) Is ucControlCommon Then
                Dim puc As ucControlCommon = DirectCast(pControl, ucControlCommon)
                If puc.currentNode Is Nothing Then
                    GoTo childCheck
                ElseIf Not puc.currentNode.InnerText = "" AndAlso Not puc.AddPropInitializeValue = puc.currentNode.InnerText _
                       AndAlso (puc.AddPropDependentValue = "" Or (Not puc.AddPropDependentValue = "" And Not puc.AddPropDependentValue = puc.getValue)) Then
                    Return True
                End If
            End If
childCheck:
            ' Every control reaches this point, including one with no currentNode, so controls
            ' nested below it are still checked.
            If isControlInput(pControl.Controls) Then
                Return True
            End If
        Next
        Return False
    End Function


    Private Sub ucCommonSelectPanel_ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' This runs on every parent change: it passes two empty strings to RaiseMessage and sets
        ' VisibleLabelCpation2 to False.
        Me.RaiseMessage("", "")
        Me.VisibleLabelCpation2 = False
    End Sub
End Class
