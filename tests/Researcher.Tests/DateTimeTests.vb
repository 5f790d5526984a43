Public Class DateTimeTests
    Inherits FormsTest

    <Fact>
    Public Sub SelectAppendsTheFormatAndCloses()
        Main.RtbDoc.Text = "Notes"
        Main.DateTimeToolStripMenuItem.PerformClick()
        Dim picker = Researcher.My.Forms.frmDateTime
        picker.lstFormats.SelectedIndex = 1
        Dim format As String = picker.lstFormats.Items(1).ToString()

        picker.btnSelect.PerformClick()

        Assert.Equal("Notes " & format, Main.RtbDoc.Text)
        Assert.True(picker.IsDisposed)
    End Sub
End Class
