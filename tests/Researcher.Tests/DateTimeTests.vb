''' <summary>
''' Drives the date/time picker opened from the notes window's menu. Picking a format with btnSelect
''' appends it to the notes after a space and disposes the picker, so "Notes" becomes "Notes " plus
''' the item's text. With chkCloseSelect cleared, the picker stays open. Each pick, whether by the
''' button or by Enter sent through the protected OnKeyDown via reflection, is then appended with
''' its own separating space.
''' </summary>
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

    <Fact>
    Public Sub WithoutCloseAfterSelectEachPickIsAppended()
        Main.RtbDoc.Text = "Notes"
        Main.DateTimeToolStripMenuItem.PerformClick()
        Dim picker = Researcher.My.Forms.frmDateTime
        picker.chkCloseSelect.Checked = False

        picker.lstFormats.SelectedIndex = 0
        picker.btnSelect.PerformClick()
        picker.lstFormats.SelectedIndex = 1
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onKeyDown.Invoke(picker.lstFormats, {New KeyEventArgs(Keys.Enter)})

        Assert.Equal("Notes " & picker.lstFormats.Items(0).ToString() & " " & picker.lstFormats.Items(1).ToString(), Main.RtbDoc.Text)
        Assert.True(picker.Visible)
    End Sub
End Class
