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
