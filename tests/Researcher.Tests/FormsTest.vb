<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the notes window as the program does, and closes every window after each test.
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected ReadOnly Main As Frmmain

    Protected Sub New()
        Main = Researcher.My.Forms.Frmmain
        Main.Show()
    End Sub

    ' Lets the window's events run until the condition holds, for ten seconds at most.
    Protected Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Answers each message box from a timer while the code under test waits on it,
    ' and gives back the text that the first one showed.
    Protected Function AnswerMessageBox(ByVal action As Action, ByVal answer As DialogResult) As String
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           If seen Is Nothing Then seen = MessageText(f)
                                           f.DialogResult = answer
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ' Mono's message box draws its message: it is kept in a private field of the box.
    Private Shared Function MessageText(ByVal box As Form) As String
        Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return CStr(field.GetValue(box))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class
