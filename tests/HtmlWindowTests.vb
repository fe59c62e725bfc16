''' <summary>The HTML window's jobs, reached through the main window's Convert button.</summary>
Public Class HtmlWindowTests
    Inherits FormTest

    ''' <summary>Presses the button and closes any message box it shows; tells whether one showed.</summary>
    Private Function ClickAndCloseMessageBox(form As Form, name As String) As Boolean
        Dim shown = False
        ' The tick runs on the UI thread even inside the modal loop the click starts, so it can
        ' close the modal form and let Click return; Using disposes the timer afterwards.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           shown = True
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            Click(form, name)
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub CopyPutsTheMarkupOnTheClipboardAndSaysSo()
        Dim html = Convert("Red", "Color")
        Assert.True(ClickAndCloseMessageBox(html, "Button1"))
        ' The clipboard text must match the HTML box exactly, not just contain it.
        Assert.Equal(html.Controls("TextBox1").Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub CopyOfAnEmptyBoxCopiesNothingAndSaysNothing()
        ' Seeding the clipboard lets the last check prove that nothing was copied over it.
        Clipboard.SetText("before")
        Dim html = Convert("Red", "Color")
        html.Controls("TextBox1").Text = ""
        Assert.False(ClickAndCloseMessageBox(html, "Button1"))
        Assert.Equal("before", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub OpenInNotepadSavesTheMarkupUnderDocumentsAndReplacesTheLastSave()
        Dim saved = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Contoso Apps", "swift_select_tag_generator.txt")
        ' Two conversions in turn show that the second save replaces the first, so after Blue the
        ' file holds only the Blue markup.
        For Each list In {"Red", "Blue"}
            Dim html = Convert(list, "Color")
            ' The file is read right after the click, so the save has to be done before Click
            ' returns.
            Click(html, "Button2")
            Assert.Equal(html.Controls("TextBox1").Text, File.ReadAllText(saved))
        Next
    End Sub
End Class
