''' <summary>
''' Checks that a wrong activation code is refused. The notice shows because Settingraf1 isn't
''' black, and Button1 opens the code form. A wrong code there brings an "incorrect!" message box,
''' while Settingraf1 and all three windows stay as they were.
''' </summary>
Public Class ActivationTests
    Inherits FormsTest

    <Fact>
    Public Sub WrongCodeIsRefusedAndChangesNothing()
        Dim before As Drawing.Color = Researcher.My.Settings.Settingraf1
        Dim notice = Researcher.My.Forms.activation
        Assert.True(notice.Visible)

        notice.Button1.PerformClick()
        Dim codeForm = Researcher.My.Forms.Form25346678889940950560606
        Assert.True(codeForm.Visible)
        codeForm.TextBox1.Text = "wrong code"
        Dim message = AnswerMessageBox(Sub() codeForm.Button1.PerformClick(), DialogResult.OK)

        Assert.Equal("incorrect!", message)
        Assert.Equal(before, Researcher.My.Settings.Settingraf1)
        Assert.True(codeForm.Visible)
        Assert.True(notice.Visible)
        Assert.True(Main.Visible)
    End Sub
End Class
