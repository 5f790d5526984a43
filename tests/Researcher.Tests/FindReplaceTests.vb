''' <summary>
''' Exercises the Find/Replace window, whose Find box is filled from the notes' selection when
''' OpenSearch opens it. Find Next ignores case unless Match Case is set: in "a cat, a Cat, a cat"
''' with "cat" selected at 2, clicks select 2 and then 9, where Replace writes "dog". Replace All
''' changes every match and reports the count in a message box and the window title, or names the
''' text when there is no match. Past the last match, a Yes answer restarts from the beginning, and
''' shortened notes still search. Replace stays disabled while Find is empty.
''' </summary>
Public Class FindReplaceTests
    Inherits FormsTest

    ' Opens Find/Replace from the menu with the notes' selected text in its Find box.
    Private Function OpenSearch(ByVal notes As String, ByVal selectStart As Integer, ByVal selectLength As Integer) As frmSearch
        Main.RtbDoc.Text = notes
        Main.RtbDoc.Select(selectStart, selectLength)
        Main.FindReplaceToolStripMenuItem.PerformClick()
        Return Researcher.My.Forms.frmSearch
    End Function

    <Fact>
    Public Sub FindNextSelectsSuccessiveMatchesAndReplaceReplacesTheSelectedOne()
        Dim search = OpenSearch("a cat, a Cat, a cat", 2, 3)
        Assert.Equal("cat", search.txtFind.Text)

        search.btnFindNext.PerformClick()
        Assert.Equal(2, Main.RtbDoc.SelectionStart)
        search.btnFindNext.PerformClick()
        Assert.Equal(9, Main.RtbDoc.SelectionStart)

        search.chkEnableReplace.Checked = True
        search.txtReplace.Text = "dog"
        search.btnReplace.PerformClick()
        Assert.Equal("a cat, a dog, a cat", Main.RtbDoc.Text)
    End Sub

    <Fact>
    Public Sub ReplaceAllReplacesEveryMatchAndReportsTheNumberReplaced()
        Dim search = OpenSearch("a cat and a Cat", 2, 3)
        search.chkEnableReplace.Checked = True
        search.txtReplace.Text = "dog"

        Dim message = AnswerMessageBox(Sub() search.btnReplaceAll.PerformClick(), DialogResult.OK)

        Assert.Equal("a dog and a dog", Main.RtbDoc.Text)
        Assert.Contains("Found and Replaced: 2 accurances.", message)
        Assert.EndsWith("Replaced: 2 occurances", search.Text)
    End Sub

    <Fact>
    Public Sub ReplaceAllWithNoMatchSaysNoneWasFound()
        Dim search = OpenSearch("a dog", 0, 0)
        search.txtFind.Text = "cat"
        search.chkEnableReplace.Checked = True
        search.txtReplace.Text = "bird"

        Dim message = AnswerMessageBox(Sub() search.btnReplaceAll.PerformClick(), DialogResult.OK)

        Assert.Equal("Your doument doesn't appear to have any accurances of: cat", message)
        Assert.Equal("a dog", Main.RtbDoc.Text)
    End Sub

    <Fact>
    Public Sub AtTheEndItAsksAndStartsAgainFromTheBeginning()
        Dim search = OpenSearch("cat and cat", 0, 3)
        search.btnFindNext.PerformClick()
        search.btnFindNext.PerformClick()
        Assert.Equal(8, Main.RtbDoc.SelectionStart)

        Dim message = AnswerMessageBox(Sub() search.btnFindNext.PerformClick(), DialogResult.Yes)

        Assert.StartsWith("Search cannot find: ""cat""", message)
        Assert.Equal(0, Main.RtbDoc.SelectionStart)
        Assert.Equal(3, Main.RtbDoc.SelectionLength)
    End Sub

    <Fact>
    Public Sub MatchCaseFindsOnlyTheExactCase()
        Dim search = OpenSearch("Cat cat", 4, 3)
        search.chkMatchCase.Checked = True

        search.btnFindNext.PerformClick()

        Assert.Equal(4, Main.RtbDoc.SelectionStart)
    End Sub

    <Fact>
    Public Sub FindNextAfterTheNotesWereShortenedSearchesInsteadOfFailing()
        Dim search = OpenSearch("hello world hello", 0, 5)
        search.btnFindNext.PerformClick()
        search.btnFindNext.PerformClick()
        Main.RtbDoc.Text = "hello"

        Dim message = AnswerMessageBox(Sub() search.btnFindNext.PerformClick(), DialogResult.No)

        Assert.StartsWith("Search cannot find: ""hello""", message)
    End Sub

    <Fact>
    Public Sub EnableReplaceLeavesReplaceOffWhileFindIsEmpty()
        Dim search = OpenSearch("a cat", 0, 0)

        search.chkEnableReplace.Checked = True

        Assert.True(search.txtReplace.Enabled)
        Assert.False(search.btnReplace.Enabled)
        Assert.False(search.btnReplaceAll.Enabled)
    End Sub
End Class
