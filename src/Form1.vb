''' <summary>
''' Loads the address typed in TextBox1 into WebBrowser1 and shows the page's source in RichTextBox1
''' once loading finishes. Button2 then pastes the copied source at the end of Frmmain's RtbDoc.
''' Button1 also reveals Button2 and Label2.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            WebBrowser1.Navigate(TextBox1.Text)
            Button2.Visible = True
            Label2.Visible = True
            ' Old source is cleared here, and DocumentCompleted refills it after the new page
            ' loads.
            RichTextBox1.Clear()
        Finally

        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        RichTextBox1.Text = WebBrowser1.DocumentText
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The text goes through the clipboard, which is cleared at the end, so anything already on
        ' it is lost.
        RichTextBox1.Copy()
        Frmmain.RtbDoc.Paste()
        Frmmain.RtbDoc.Focus()
        ' Puts the caret after the pasted text and scrolls to it.
        Frmmain.RtbDoc.SelectionStart = Frmmain.RtbDoc.TextLength
        Frmmain.RtbDoc.SelectionLength = 0
        Frmmain.RtbDoc.ScrollToCaret()

        My.Computer.Clipboard.Clear()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
