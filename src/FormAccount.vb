''' <summary>
''' Manages accounts bound to the Account table through a binding source. Sign-in steps through the
''' records, comparing each record's bound user name and stored password with the sign-in boxes.
''' Creating an account adds a record, freely when the table is empty and otherwise only after the
''' signed-in password is typed again. Saving hashes the passwords of newly added rows before
''' writing them to the database. The shared password field carries the matched record's stored
''' value from sign-in to that later create check, and the form height switches between 200 for
''' sign-in and 320 with the edit fields shown.
''' </summary>
Public Class FormAccount
    ''' <summary>
    ''' Set by a successful sign-in to the matched row's stored password text, and compared against
    ''' the typed input in ButtonCreateAccount_Click.
    ''' </summary>
    Public Shared password As String

    Private Sub FormAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AccountTableAdapter.Fill(Me.LorriVikDataSet.Account)

        ' With no accounts there is nothing to sign in with, so the create button is offered at
        ' once.
        If Me.AccountBindingSource.Count = 0 Then
            ButtonCreateAccount.Visible = True
        Else
            ButtonCreateAccount.Visible = False
        End If
        Me.Height = 200
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click

        Me.Height = 200
        Dim count As Integer = Me.AccountBindingSource.Count
        Me.AccountBindingSource.MoveLast()

        Dim i As Integer
        Dim text As String = Me.TextBoxUser_name.Text
        Me.AccountBindingSource.MoveFirst()
        If text = "" Or text = " " Then
            Me.AccountBindingSource.CancelEdit()
            Me.LorriVikDataSet.Account.RejectChanges()
            MsgBox("User name should not be empty.")
        Else

            For i = 1 To count - 1
                If Me.TextBoxUser_name.Text = text Then
                    Me.LorriVikDataSet.Account.RejectChanges()
                    MsgBox("User already exists.")
                    Exit Sub
                End If
                Me.AccountBindingSource.MoveNext()
            Next
            Me.AccountBindingSource.MoveFirst()
            Me.Validate()
            Me.AccountBindingSource.EndEdit()
            ' Only rows in the Added state are hashed, so values already stored in existing rows
            ' are not hashed a second time.
            For Each row As DataRow In Me.LorriVikDataSet.Account.Select("", "", DataViewRowState.Added)
                row("Password") = PasswordHash.Hash(row("Password").ToString())
            Next
            Me.AccountTableAdapter.Update(Me.LorriVikDataSet.Account)
        End If
    End Sub

    Private Sub ButtonCreateAccount_Click(sender As Object, e As EventArgs) Handles ButtonCreateAccount.Click
        ' The first account needs no password prompt.
        If Me.AccountBindingSource.Count = 0 Then
            Me.Height = 320
            Me.AccountBindingSource.AddNew()
            Exit Sub
        End If
        Dim input As String = InputBox("Type in your password in the box:", "", "", 100, 100)
        If PasswordHash.Matches(input, password) Then
            Me.Height = 320
            Me.AccountBindingSource.AddNew()
            Me.AccountBindingSource.MoveLast()
        Else
            MsgBox("Input password is not correct!")
        End If
    End Sub

    Private Sub ButtonEnd_Click(sender As Object, e As EventArgs) Handles ButtonEnd.Click
        End
    End Sub

    Private Sub ButtonSignIn_Click(sender As Object, e As EventArgs) Handles ButtonSignIn.Click
        Me.AccountBindingSource.MoveFirst()
        Dim count As Integer = Me.AccountBindingSource.Count
        If Me.TextBoxSignInUser_name.Text = Nothing Then
            MsgBox("User name cannot be empty!")
            Exit Sub
        End If
        Dim i As Integer

        ' Each pass checks the current record through its bound text boxes and then advances, so
        ' count passes reach every record.
        For i = 1 To count
            If Me.TextBoxUser_name.Text = Me.TextBoxSignInUser_name.Text AndAlso PasswordHash.Matches(Me.TextBoxSignInPassword.Text, Me.TextBoxPassword.Text) Then
                ' Keeps the stored value from the bound box, not the password that was typed.
                FormAccount.password = Me.TextBoxPassword.Text
                FormInventory.Show()
                Me.TextBoxSignInUser_name.Text = ""
                Me.TextBoxSignInPassword.Text = ""
                Me.ButtonCreateAccount.Visible = True

                Exit Sub
            End If
            Me.AccountBindingSource.MoveNext()
        Next
        Me.AccountBindingSource.MoveFirst()
        MsgBox("User not found or password not match!")
        Me.TextBoxSignInUser_name.Text = ""
        Me.TextBoxSignInPassword.Text = ""
    End Sub

    Private Sub LabelAbout_Click(sender As Object, e As EventArgs) Handles LabelAbout.Click
        AboutBox.Show()
    End Sub

    Private Sub LabelHelp_Click(sender As Object, e As EventArgs) Handles LabelHelp.Click
        FormHelp.Show()
    End Sub

End Class
