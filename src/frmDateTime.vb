''' <summary>
''' Lists the current time in each format GetDateTimeFormats returns and appends the chosen one,
''' after a space, to Frmmain's RtbDoc. Enter or a double-click in the list acts as btnSelect.
''' btnSelect disables itself after each insert until another item is chosen.
''' </summary>
Public Class frmDateTime

    Private Sub frmDateTime_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Rebuilt from its parts, so milliseconds are dropped and whole seconds remain.
        Dim currentDate As New Date(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
        Dim formats() As String = Nothing
        formats = currentDate.GetDateTimeFormats()
        lstFormats.Items.AddRange(formats)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect.Click
        ' SelectedItem is Nothing when no item is selected, so this needs a selection.
        Frmmain.RtbDoc.AppendText(" " & lstFormats.SelectedItem.ToString)
        If chkCloseSelect.Checked Then
            Me.Close()
        End If
        Me.btnSelect.Enabled = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub lstFormats_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstFormats.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSelect.PerformClick()
        End If
    End Sub

    Private Sub lstFormats_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFormats.MouseDoubleClick
        btnSelect.PerformClick()
    End Sub

    Private Sub lstFormats_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFormats.SelectedIndexChanged
        btnSelect.Enabled = True
    End Sub
End Class
