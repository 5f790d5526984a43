''' <summary>
''' Clicking Button1 opens the code form, where the activation code is entered.
''' </summary>
Public Class activation
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form25346678889940950560606.Show()
    End Sub
End Class
