Public Class Frmmain
    ' The text that frmSearch puts into its Find box when it loads.
    Public searchString As String

    Private Sub Frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The code form saves Color.Black as the activated state.
        If My.Settings.Settingraf1 <> Color.Black Then
            activation.Show(Me)
        End If
    End Sub

    Private Sub ResearcherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResearcherToolStripMenuItem.Click
        Form1.Show()
    End Sub

    Private Sub FindReplaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindReplaceToolStripMenuItem.Click
        searchString = RtbDoc.SelectedText
        frmSearch.Show()
    End Sub

    Private Sub DateTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeToolStripMenuItem.Click
        frmDateTime.Show()
    End Sub
End Class
