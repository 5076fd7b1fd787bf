''' <summary>
''' Opens the main window as the program starts and checks that the simple panel is current, that
''' its text fields are bound to the nodes their tags name under MD_Metadata, and that a typed title
''' reaches the document beside its default values.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartBindsSimplePanelToNewDocument()
        Using window As New MainWindow
            Assert.True(window.Field(Of clsPanelsInitializer)("_initializer").isInitialized)
            Assert.True(window.Document.isInitialized)
            Dim simple = CType(window.Panels.DefaultPanel, uc簡易)
            Assert.Same(simple, window.Panels.CurrentPanel)

            ' Select and checked-list fields are left out of the path check.
            For Each field In simple.GetAllUcControlSequence().Where(Function(x) Not TypeOf x Is ucSelect AndAlso Not TypeOf x Is ucCheckedListBox)
                Assert.Equal("MD_Metadata/" & field.AddPropXMLTag, window.Document.getXpath(field.currentNode))
            Next

            simple.ucTxtTitle.txtText.Text = "河川測量"
            Assert.Equal("河川測量", MainWindow.Value(window.Document, "MD_Metadata/identificationInfo/MD_DataIdentification/citation/title"))
            Assert.Equal("JMP", MainWindow.Value(window.Document, "MD_Metadata/metadataStandardName"))
            Assert.Equal("010", MainWindow.Value(window.Document, "MD_Metadata/identificationInfo/MD_DataIdentification/topicCategory"))
        End Using
    End Sub
End Class
