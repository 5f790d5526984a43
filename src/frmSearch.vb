''' <summary>
''' Find-and-replace dialog that works directly on the text and selection of Frmmain.RtbDoc. Find
''' Next resumes from the cursorPosition field. Replace rewrites the current selection only if it
''' equals the search text. Replace All walks the whole document from the start. All three share the
''' comparison mode in strCompare, which Load and the match-case box set. The TextChanged and
''' checkbox handlers keep the buttons disabled while the search text is empty, so no search runs
''' with an empty pattern.
''' </summary>
Public Class frmSearch
    Dim strCompare As StringComparison = StringComparison.OrdinalIgnoreCase
    ''' <summary>
    ''' Start index for the next Find Next, kept between clicks: one past the last match start, or 0
    ''' after a restart.
    ''' </summary>
    Dim cursorPosition As Integer
    ''' <summary>
    ''' Set by Cancel and checked after each Replace All iteration; nothing in this class sets it
    ''' back to False.
    ''' </summary>
    Dim cancel As Boolean = False

    Private Sub btnFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindNext.Click

        Try
            ' Keeps the start index within 0..TextLength before the search. IndexOf throws if the
            ' start is past the end, which can happen once the document has been shortened since
            ' the last find.
            If cursorPosition > Frmmain.RtbDoc.TextLength Then
                cursorPosition = Frmmain.RtbDoc.TextLength
            End If
            Dim i As Integer = Frmmain.RtbDoc.Text.IndexOf(txtFind.Text, cursorPosition, strCompare)

            If i <> -1 Then
                Frmmain.RtbDoc.Focus()
                Frmmain.RtbDoc.Select(i, txtFind.TextLength)
                Frmmain.RtbDoc.ScrollToCaret()
                ' Advancing by one rather than by the match length lets the next search find
                ' overlapping hits, e.g. "aa" in "aaa" matches at 0 and then at 1.
                cursorPosition = Frmmain.RtbDoc.SelectionStart + 1
            Else
                DialogResult = MessageBox.Show("Search cannot find: " & ControlChars.Quote & txtFind.Text & ControlChars.Quote & " - Do you want to start the search from the beginning?", " Text not found", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                ' On Yes the search restarts from index 0 by clicking the button again; if the
                ' text is still absent the same prompt appears again, so the user ends the cycle
                ' by answering No.
                If DialogResult = Windows.Forms.DialogResult.Yes Then
                    cursorPosition = 0
                    Frmmain.RtbDoc.SelectionStart = 0
                    btnFindNext.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplace.Click
        ' Only a selection that equals the search text under the current comparison is replaced,
        ' so pressing Replace before Find Next does nothing. The selection is not advanced
        ' afterwards; Find Next moves on.
        If Frmmain.RtbDoc.SelectedText.Length > 0 AndAlso String.Equals(Frmmain.RtbDoc.SelectedText, txtFind.Text, strCompare) Then
            Frmmain.RtbDoc.SelectedText = txtReplace.Text
            Frmmain.RtbDoc.Focus()
        End If
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click

        Dim i As Integer
        Dim count As Integer = 0
        ' Starting at 0 means the whole document is processed wherever the caret was.
        Frmmain.RtbDoc.SelectionStart = 0

        Do
            ' DoEvents lets a Cancel click run between replacements, which is the only way cancel
            ' becomes True while the loop runs.
            My.Application.DoEvents()
            ' After SelectedText is assigned, SelectionStart sits just past the inserted text, so
            ' a replacement that contains the search text is not searched again: replacing "cat"
            ' with "cats" in "cat cat" hits 0, resumes at 4, then hits 5.
            i = Frmmain.RtbDoc.Text.IndexOf(txtFind.Text, Frmmain.RtbDoc.SelectionStart, strCompare)
            If i <> -1 Then
                Frmmain.RtbDoc.Select(i, txtFind.TextLength)
                Frmmain.RtbDoc.ScrollToCaret()
                Frmmain.RtbDoc.SelectedText = txtReplace.Text
                count = count + 1
            Else

                ' The summary shows once, on the pass that finds no further match; i is then -1,
                ' which also ends the loop.
                If count = 0 Then
                    MessageBox.Show("Your doument doesn't appear to have any accurances of: " + txtFind.Text, " None Found", MessageBoxButtons.OK, MessageBoxIcon.None)
                Else
                    MessageBox.Show("Finished searching your document for: " + txtFind.Text + vbCrLf + vbCrLf + "Found and Replaced: " + count.ToString + " accurances.", " Finished Replace All", MessageBoxButtons.OK, MessageBoxIcon.None)

                End If
            End If
            Me.Text = "Find/Search and Replace - Replaced: " + count.ToString + " occurances"
        Loop While ((i >= 0) AndAlso (Not cancel))

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancel = True
        Me.Close()

    End Sub

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Find Next starts enabled only when Frmmain supplied a search string to prefill.
        If String.IsNullOrEmpty(Frmmain.searchString) Then
            btnFindNext.Enabled = False
        Else
            txtFind.Text = Frmmain.searchString
            btnFindNext.Enabled = True

        End If
        ' Overrides the field default with a culture-aware, case-insensitive comparison, which
        ' holds until the match-case box is toggled.
        strCompare = StringComparison.CurrentCultureIgnoreCase
        ' Replace stays off until chkEnableReplace is checked.
        txtReplace.Enabled = False
        btnReplace.Enabled = False
        btnReplaceAll.Enabled = False
    End Sub

    Private Sub txtFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        If String.IsNullOrEmpty(txtFind.Text) Then
            btnFindNext.Enabled = False
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
        Else
            btnFindNext.Enabled = True
            ' In Visual Basic, comparing a String with Nothing treats Nothing as an empty string,
            ' so this tests for non-empty replacement text.
            If txtReplace.Text <> Nothing Then
                btnReplace.Enabled = True
                btnReplaceAll.Enabled = True
            End If
        End If
    End Sub

    Private Sub txtReplace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReplace.TextChanged
        If String.IsNullOrEmpty(txtReplace.Text) Then
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
        Else
            If txtFind.Text <> Nothing Then
                btnReplace.Enabled = True
                btnReplaceAll.Enabled = True
            End If
        End If
    End Sub

    Private Sub chkEnableAutoComplete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableAutoComplete.CheckedChanged
        If chkEnableAutoComplete.Checked Then
            ' Suggest mode shows a drop-down of matching entries drawn from all system sources.
            txtFind.AutoCompleteSource = AutoCompleteSource.AllSystemSources
            txtFind.AutoCompleteMode = AutoCompleteMode.Suggest
            txtReplace.AutoCompleteSource = AutoCompleteSource.AllSystemSources
            txtReplace.AutoCompleteMode = AutoCompleteMode.Suggest
        Else
            txtFind.AutoCompleteSource = AutoCompleteSource.None
            txtFind.AutoCompleteMode = AutoCompleteMode.None
            txtReplace.AutoCompleteSource = AutoCompleteSource.None
            txtReplace.AutoCompleteMode = AutoCompleteMode.None
        End If
    End Sub

    Private Sub chkMatchCase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMatchCase.CheckedChanged
        If chkMatchCase.Checked = True Then
            strCompare = StringComparison.Ordinal
        Else
            ' Unchecking returns to ordinal case-insensitive comparison, not to the culture-aware
            ' mode set in Load.
            strCompare = StringComparison.OrdinalIgnoreCase
        End If
    End Sub

    Private Sub chkEnableReplace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableReplace.CheckedChanged
        If chkEnableReplace.Checked = True Then
            txtReplace.Enabled = True
            ' Only the search text is required here, so with an empty replacement Replace and
            ' Replace All would delete each match.
            btnReplace.Enabled = Not String.IsNullOrEmpty(txtFind.Text)
            btnReplaceAll.Enabled = Not String.IsNullOrEmpty(txtFind.Text)
        Else
            txtReplace.Enabled = False
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False

        End If
    End Sub
End Class
