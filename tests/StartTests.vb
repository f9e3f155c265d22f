''' <summary>
''' Checks that starting the program opens the sign-in screen as its main form. The program's own
''' startup runs on the forms' thread, and a one-shot timer inspects the form once the message loop
''' is running. It then closes that form so the startup returns before the assertions read the
''' captured flags.
''' </summary>
Public Class StartTests
    Public Sub New()
        Ui.Fresh()
    End Sub

    <Fact>
    Public Sub ProgramStartsWithTheSignInScreenAsItsMainForm()
        Dim isMain, signInShown As Boolean
        Ui.Run(Sub()
                   Dim app = LorriVik.My.MyProject.Application
                   ' Ticks only after app.Run starts the message loop, so the form has been shown
                   ' by then.
                   Dim look As New Timer With {.Interval = 300}
                   AddHandler look.Tick, Sub()
                                             look.Stop()
                                             Dim form = LorriVik.My.MyProject.Forms.FormAccount
                                             isMain = app.ApplicationContext.MainForm Is form AndAlso form.Visible
                                             signInShown = form.TextBoxSignInUser_name.Visible AndAlso form.TextBoxSignInPassword.Visible AndAlso form.ButtonSignIn.Visible
                                             ' Closing the main form ends app.Run; otherwise
                                             ' Ui.Run would time out.
                                             form.Close()
                                         End Sub
                   look.Start()
                   app.Run(New String() {})
               End Sub)
        Assert.True(isMain)
        Assert.True(signInShown)
    End Sub
End Class
