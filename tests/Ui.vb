' Runs the tests' form work on one thread, as the program runs its forms, and answers the
' program's MsgBox and InputBox dialogs, which are real modal forms under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    ' The text of each MsgBox shown, in order.
    Friend ReadOnly Messages As New List(Of String)
    ' What to type into the next InputBox.
    Friend InputAnswer As String

    Sub New()
        Dim thread As New Threading.Thread(AddressOf RunLoop) With {.IsBackground = True}
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
    End Sub

    ' An error raised while the forms' thread dispatches a message, which Mono would show in a dialog.
    Private dispatchFailure As Exception

    Private Sub RunLoop()
        AddHandler Application.ThreadException, Sub(sender, e) dispatchFailure = e.Exception
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, AddressOf AnswerDialogs
        timer.Start()
        Do
            Dim action As Action = Nothing
            If work.TryTake(action, 20) Then action()
            Application.DoEvents()
        Loop
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(dialog)))
                dialog.DialogResult = DialogResult.OK
            ElseIf dialog.AcceptButton IsNot Nothing AndAlso dialog.Controls.OfType(Of TextBox)().Any() Then
                dialog.Controls.OfType(Of TextBox)().First().Text = InputAnswer
                dialog.AcceptButton.PerformClick()
            Else
                Messages.Add(dialog.GetType().Name & ": " & dialog.Text)
                dialog.Close()
            End If
        Next
    End Sub

    ' Closes what the last test left open and gives the program a fresh copy of the database
    ' that the build makes.
    Friend Sub Fresh()
        Run(Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    form.Close()
                Next
            End Sub)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "LorriVik" & Guid.NewGuid().ToString("N") & ".db")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LorriVik.db"), file)
        LorriVik.My.MySettings.Default("DataBaseFile") = file
        LorriVik.FormAccount.password = Nothing
        Messages.Clear()
    End Sub

    ' Clicks the button as a user does: focus moves to it first, which ends the edit of a box.
    Friend Sub Click(button As Button)
        button.FindForm().Activate()
        button.Focus()
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ' Raises a control's Click or DoubleClick as a mouse click on it does.
    Friend Sub Raise(control As Control, handler As String)
        control.Focus()
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ' Types into the box as a user does.
    Friend Sub Type(box As TextBox, text As String)
        box.FindForm().Activate()
        box.Focus()
        box.Text = text
    End Sub

    ' Runs a query on the test's copy of the database; each row comes as its values joined by |.
    ' The values take the places @p0, @p1 and so on.
    Friend Function Query(sql As String, ParamArray values As Object()) As List(Of String)
        Dim result As New List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & LorriVik.My.MySettings.Default.DataBaseFile)
            connection.Open()
            Dim command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Using reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader.GetValue(i)))))
                End While
            End Using
        End Using
        Return result
    End Function

    ' Runs the action on the forms' thread and waits for it.
    Friend Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         action()
                         Application.DoEvents()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     If failure Is Nothing Then failure = dispatchFailure
                     dispatchFailure = Nothing
                     done.Set()
                 End Sub)
        If Not done.Wait(20000) Then Throw New TimeoutException("The forms' thread did not finish the step.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Module
