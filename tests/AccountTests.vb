''' <summary>
''' Drives the account form to check several things: the create-account button shows only while no
''' account exists; saving refuses empty or existing names and stores a salted PBKDF2 hash; signing
''' in opens the inventory and clears the boxes; and another account needs the signed-in password.
''' Each scenario captures values during its form steps and asserts on them afterwards, together
''' with rows read back from the Account table. One test starts the built program under mono and
''' clicks End through xdotool.
''' </summary>
Public Class AccountTests
    ''' <summary>
    ''' Read again on each use, so once that form is closed the next access gets a new default
    ''' instance that loads the data afresh.
    ''' </summary>
    Private ReadOnly Property Form As LorriVik.FormAccount
        Get
            Return LorriVik.My.MyProject.Forms.FormAccount
        End Get
    End Property

    ''' <summary>
    ''' xUnit creates a new instance of the class for each test, so this runs before every one.
    ''' </summary>
    Public Sub New()
        Ui.Fresh()
    End Sub

    ''' <summary>
    ''' The password goes into the table as given, not hashed, like a value an earlier version
    ''' stored; PasswordHash.Matches compares such a value as it stands.
    ''' </summary>
    Private Sub AddAccount(name As String, password As String)
        Ui.Query("INSERT INTO Account (User_name, Password) VALUES (@p0, @p1)", name, password)
    End Sub

    Private Sub Save(name As String, password As String)
        Ui.Type(Form.TextBoxUser_name, name)
        Ui.Type(Form.TextBoxPassword, password)
        Ui.Click(Form.ButtonSave)
    End Sub

    Private Sub SignIn(name As String, password As String)
        Ui.Type(Form.TextBoxSignInUser_name, name)
        Ui.Type(Form.TextBoxSignInPassword, password)
        Ui.Click(Form.ButtonSignIn)
    End Sub

    <Fact>
    Public Sub CreateAccountIsShownOnlyWhileThereIsNoAccount()
        Dim shownWithNone, shownWithOne As Boolean
        Ui.Run(Sub()
                   Form.Show()
                   shownWithNone = Form.ButtonCreateAccount.Visible
                   ' Closing lets the second Show build a new form, which sees the account added
                   ' in between.
                   Form.Close()
               End Sub)
        AddAccount("ann", "pw")
        Ui.Run(Sub()
                   Form.Show()
                   shownWithOne = Form.ButtonCreateAccount.Visible
               End Sub)
        Assert.True(shownWithNone)
        Assert.False(shownWithOne)
    End Sub

    <Fact>
    Public Sub FirstAccountIsSavedAndCanSignIn()
        Dim height As Integer
        Ui.Run(Sub()
                   Form.Show()
                   Ui.Click(Form.ButtonCreateAccount)
                   height = Form.Height
                   Save("ann", "secret")
               End Sub)
        Assert.Equal(320, height)
        Dim stored As List(Of String) = Ui.Query("SELECT User_name, Password FROM Account")
        Assert.Single(stored)
        ' The stored row is name and password joined by a bar; the password must carry the PBKDF2
        ' prefix and must not contain the typed text.
        Assert.StartsWith("ann|PBKDF2$", stored(0))
        Assert.DoesNotContain("secret", stored(0))
        Dim inventoryShown As Boolean
        Ui.Run(Sub()
                   ' This first try differs only in the case of one letter, so exactly one refusal
                   ' text is expected, and then the inventory is shown.
                   SignIn("ann", "Secret")
                   SignIn("ann", "secret")
                   inventoryShown = LorriVik.My.MyProject.Forms.FormInventory.Visible
               End Sub)
        Assert.Equal({"User not found or password not match!"}, Ui.Messages)
        Assert.True(inventoryShown)
    End Sub

    ' A refused account is dropped: the next account saved goes in alone.
    <Fact>
    Public Sub SaveRefusesAnEmptyOrExistingName()
        Ui.Run(Sub()
                   Form.Show()
                   Ui.Click(Form.ButtonCreateAccount)
                   Save("", "x")
                   Ui.Click(Form.ButtonCreateAccount)
                   Save("ann", "pw")
               End Sub)
        Assert.Equal({"User name should not be empty."}, Ui.Messages)
        Assert.Equal({"ann"}, Ui.Query("SELECT User_name FROM Account"))
        Ui.Fresh()
        AddAccount("ann", "pw")
        Assert.Equal({"ann", "carl"}, SavedAfterRefusing(""))
        Assert.Equal({"User name should not be empty."}, Ui.Messages)
        Ui.Fresh()
        AddAccount("ann", "pw")
        AddAccount("bob", "pw2")
        Assert.Equal({"ann", "bob", "carl"}, SavedAfterRefusing("ann"))
        Assert.Equal({"User already exists."}, Ui.Messages)
    End Sub

    ' Signs in as ann, has an account named so refused, then saves carl's; gives the stored names.
    Private Function SavedAfterRefusing(name As String) As List(Of String)
        Ui.Run(Sub()
                   Form.Show()
                   SignIn("ann", "pw")
                   ' While someone is signed in, creating another account opens only when the
                   ' signed-in password is given, here ann's.
                   Ui.InputAnswer = "pw"
                   Ui.Click(Form.ButtonCreateAccount)
                   Save(name, "x")
                   Ui.Click(Form.ButtonCreateAccount)
                   Save("carl", "pw3")
               End Sub)
        ' Ordering by ID lists the names in the order they were added, so carl must come last with
        ' nothing refused stored in between.
        Return Ui.Query("SELECT User_name FROM Account ORDER BY ID")
    End Function

    <Fact>
    Public Sub SignInOpensInventoryAndEmptiesTheBoxes()
        AddAccount("ann", "pw")
        AddAccount("bob", "pw2")
        Dim inventoryShown As Boolean
        Dim boxes As String = Nothing
        Ui.Run(Sub()
                   Form.Show()
                   SignIn("bob", "pw2")
                   inventoryShown = LorriVik.My.MyProject.Forms.FormInventory.Visible
                   ' Both sign-in boxes must be empty afterwards, so their joined text is compared
                   ' with the empty string.
                   boxes = Form.TextBoxSignInUser_name.Text & Form.TextBoxSignInPassword.Text
               End Sub)
        Assert.True(inventoryShown)
        Assert.Equal("", boxes)
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub SignInRefusesAnEmptyNameAndAWrongPassword()
        AddAccount("ann", "pw")
        Ui.Run(Sub()
                   Form.Show()
                   SignIn("", "pw")
                   SignIn("ann", "wrong")
                   SignIn("nobody", "pw")
               End Sub)
        ' An empty name gets its own text, while a wrong password and an unknown name get the same
        ' one.
        Assert.Equal({"User name cannot be empty!", "User not found or password not match!", "User not found or password not match!"}, Ui.Messages)
        Assert.False(LorriVik.My.MyProject.Forms.FormInventory.Visible)
    End Sub

    <Fact>
    Public Sub FailedSignInLeavesTheAccountAsStored()
        AddAccount("ann", "pw")
        Dim inventoryShown As Boolean
        Ui.Run(Sub()
                   Form.Show()
                   ' The wrong try must leave the stored value unchanged, or the right password
                   ' that follows would fail.
                   SignIn("ann", "wrong")
                   SignIn("ann", "pw")
                   inventoryShown = LorriVik.My.MyProject.Forms.FormInventory.Visible
               End Sub)
        Assert.Equal({"User not found or password not match!"}, Ui.Messages)
        Assert.True(inventoryShown)
    End Sub

    ' ann's password stands as an earlier version stored it, as typed; bob's is saved hashed.
    <Fact>
    Public Sub AnotherAccountNeedsTheSignedInPassword()
        AddAccount("ann", "pw")
        Dim heightAfterWrong, heightAfterRight, heightAsBob As Integer
        Dim kept As String = Nothing
        Ui.Run(Sub()
                   Form.Show()
                   SignIn("ann", "pw")
                   ' A wrong answer is refused with one message and the form stays 200 high; the
                   ' right answer then opens it at 320.
                   Ui.InputAnswer = "nope"
                   Ui.Click(Form.ButtonCreateAccount)
                   heightAfterWrong = Form.Height
                   Ui.InputAnswer = "pw"
                   Ui.Click(Form.ButtonCreateAccount)
                   heightAfterRight = Form.Height
                   Save("bob", "pw2")
                   SignIn("bob", "pw2")
                   ' Once bob has signed in, the shared FormAccount.password holds bob's stored
                   ' hash, so the next check compares pw2 against that hash and not against ann's
                   ' plain text.
                   kept = LorriVik.FormAccount.password
                   Ui.InputAnswer = "pw2"
                   Ui.Click(Form.ButtonCreateAccount)
                   heightAsBob = Form.Height
                   Save("carl", "pw3")
               End Sub)
        Assert.Equal({"Input password is not correct!"}, Ui.Messages)
        Assert.Equal(200, heightAfterWrong)
        Assert.Equal(320, heightAfterRight)
        Assert.Equal(320, heightAsBob)
        Assert.StartsWith("PBKDF2$", kept)
        Dim stored As List(Of String) = Ui.Query("SELECT User_name, Password FROM Account ORDER BY ID")
        ' ann's password stays as typed while bob's and carl's are hashed; bob's row must equal
        ' the value kept while he was signed in.
        Assert.Equal({"ann|pw", "bob|" & kept}, stored.Take(2))
        Assert.StartsWith("carl|PBKDF2$", stored(2))
    End Sub

    <Fact>
    Public Sub EndEndsTheProgram()
        ' Where End stands on the screen, as this machine's fonts lay the form out.
        Dim endButton As Point
        Ui.Run(Sub()
                   Form.Show()
                   ' Half the width and height are added to the top-left corner: a button at (10,
                   ' 20) sized 80 by 30 gives (50, 35).
                   endButton = Form.ButtonEnd.Bounds.Location + New Size(Form.ButtonEnd.Width \ 2, Form.ButtonEnd.Height \ 2)
                   Form.Close()
               End Sub)
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LorriVik.exe") & """") With {.UseShellExecute = False}
        Using program As Process = Process.Start(start)
            ' --sync makes xdotool wait until a window with exactly this title exists, so the
            ' click is not sent before the window is there.
            Dim window As String = Xdotool("search --sync --name ""^WelriDex Inventory $""").Trim()
            Xdotool("mousemove --window " & window & " " & endButton.X & " " & endButton.Y & " click 1")
            ' Waits up to 20 seconds; a program still running after that is killed so it cannot
            ' outlive the test, and the assertion then fails.
            Dim ended As Boolean = program.WaitForExit(20000)
            If Not ended Then program.Kill()
            Assert.True(ended)
        End Using
    End Sub

    Private Shared Function Xdotool(arguments As String) As String
        Dim start As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool As Process = Process.Start(start)
            ' The output is read to the end before waiting, so a full output pipe cannot leave
            ' both processes waiting on each other.
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output
        End Using
    End Function
End Class
