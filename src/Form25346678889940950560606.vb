''' <summary>
''' Compares TextBox1 with a fixed string. On a match it saves Color.Black to Settingraf1 and closes
''' this form and the activation, activationhelper, Form1 and Frmmain forms; otherwise it reports an
''' error.
''' </summary>
Public Class Form25346678889940950560606

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "rg3j8s9jjj3" Then
            My.Settings.Settingraf1 = Color.Black
            My.Settings.Save()
            MsgBox("Succesfull! Researcher will now exit!")
            My.Settings.Settingraf1 = Color.Black
            Me.Close()
            activation.Close()
            activationhelper.Close()
            Form1.Close()
            Frmmain.Close()
        Else
            MsgBox("incorrect!")
        End If

    End Sub
End Class
