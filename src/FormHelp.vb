''' <summary>
''' Help window whose Close button just closes the form.
''' </summary>
Public Class FormHelp

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
