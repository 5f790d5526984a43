''' <summary>
''' OpenAndGo opens the researcher window from the menu, sets the address, presses Button1 and waits
''' up to ten seconds for RichTextBox1 to fill. A temp file's raw HTML appears as the page text.
''' Button2 then inserts the selected "Some source" at the notes' caret and leaves the caret at the
''' end. An address without a host gives error text that mentions URI.
''' </summary>
Public Class ResearcherWindowTests
    Inherits FormsTest

    Private Function OpenAndGo(ByVal url As String) As Form1
        Main.ResearcherToolStripMenuItem.PerformClick()
        Dim window = Researcher.My.Forms.Form1
        window.TextBox1.Text = url
        window.Button1.PerformClick()
        WaitFor(Function() window.RichTextBox1.TextLength > 0)
        Return window
    End Function

    <Fact>
    Public Sub GoShowsThePageAndTheArrowCopiesTheSelectionIntoTheNotes()
        Dim page = IO.Path.GetTempFileName()
        IO.File.WriteAllText(page, "<html><body>Some source text</body></html>")
        Dim window = OpenAndGo(New Uri(page).AbsoluteUri)
        Assert.Equal("<html><body>Some source text</body></html>", window.RichTextBox1.Text)

        Main.RtbDoc.Text = "Notes"
        Main.RtbDoc.SelectionStart = 0
        window.RichTextBox1.Select(12, 11)
        window.Button2.PerformClick()

        Assert.StartsWith("Some sourceNotes", Main.RtbDoc.Text)
        Assert.Equal(Main.RtbDoc.TextLength, Main.RtbDoc.SelectionStart)
    End Sub

    <Fact>
    Public Sub GoWithoutAHostShowsAnErrorText()
        Dim window = OpenAndGo("http://")
        Assert.Contains("URI", window.RichTextBox1.Text)
    End Sub
End Class
