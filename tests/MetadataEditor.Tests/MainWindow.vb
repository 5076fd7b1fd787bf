Imports System.Reflection

''' <summary>
''' Opens the main window as the program does (Load runs the start) and reads its document.
''' </summary>
Public Class MainWindow
    Implements IDisposable

    Public ReadOnly Form As New frm1

    Public Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Field(Of T)(ByVal name As String) As T
        Return CType(GetType(frm1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form), T)
    End Function

    Public ReadOnly Property Document As clsPanelsXmlDocment
        Get
            Return Field(Of clsPanelsXmlDocment)("_xmlDoc")
        End Get
    End Property

    Public ReadOnly Property Panels As clsFormPanels
        Get
            Return Form._panels
        End Get
    End Property

    ''' <summary>The text of the first element at a path from MD_Metadata, Nothing when there is none.</summary>
    Public Shared Function Value(ByVal doc As clsXmlDocment, ByVal path As String, Optional ByVal xml As XmlDocument = Nothing) As String
        Dim node = If(xml, doc.xmlDoc).SelectSingleNode(doc.getTagWithPrefix(path), doc.namespaceManager)
        Return If(node Is Nothing, Nothing, node.InnerText)
    End Function

    ''' <summary>Types into a text field between its Enter and Leave, so the edit is recorded for undo.</summary>
    Public Shared Sub Edit(ByVal field As ucText, ByVal text As String)
        field.recordClass.setStartValue(field)
        field.txtText.Text = text
        field.recordClass.setEndValue(field)
    End Sub

    ''' <summary>Runs a private handler of the main window as its button would.</summary>
    Public Sub Click(ByVal handler As String)
        GetType(frm1).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form, {Form, EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Field(Of clsRecord)("_clsRecord").clear()
        Form.Close()
        Form.Dispose()
    End Sub
End Class

''' <summary>
''' Answers the modal dialogs that open while it lives: a file dialog gets the file name and file
''' type and is confirmed; any other dialog is handed to the action, which may fill it, then the
''' button with the given result is pressed. The texts of what was shown are kept.
''' </summary>
Public Class DialogDriver
    Implements IDisposable

    Private WithEvents _timer As New Timer With {.Interval = 50}
    Private ReadOnly _result As DialogResult
    Private ReadOnly _fill As Action(Of Form)
    Public Property FileName As String
    Public Property FilterIndex As Integer = 1
    Public ReadOnly Shown As New List(Of String)

    Public Sub New(ByVal result As DialogResult, Optional ByVal fill As Action(Of Form) = Nothing)
        _result = result
        _fill = fill
        _timer.Start()
    End Sub

    Public Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Sub Answer(sender As Object, e As EventArgs) Handles _timer.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible).ToList()
            Dim controls = AllControls(dialog).ToList()
            Shown.Add(dialog.Text & ":" & String.Join(" ", controls.Select(Function(x) x.Text)))
            Dim confirm = controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text = "Save" OrElse x.Text = "Open")
            If confirm IsNot Nothing Then
                Dim boxes = controls.OfType(Of ComboBox).Where(Function(x) x.GetType() Is GetType(ComboBox)).ToList()
                boxes(0).SelectedIndex = FilterIndex - 1
                boxes(1).Text = FileName
                confirm.PerformClick()
                Continue For
            End If
            If _fill IsNot Nothing Then _fill(dialog)
            Dim button = controls.OfType(Of Button).FirstOrDefault(Function(x) x.DialogResult = _result AndAlso x.Visible)
            If button IsNot Nothing Then button.PerformClick() Else dialog.DialogResult = _result
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
