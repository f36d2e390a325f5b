''' <summary>
''' Asks whether to exit. The main form shows it instead of closing while isExit is False.
''' </summary>
Public Class ExitForm

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Try
            ' isExit is set first, so the main form saves and closes instead of showing this form
            ' again.
            isExit = True
            MAINForm.Close()
            Me.Close()
        Catch ex As Exception
            DisplayError(InternalError.HardShutdown)
        End Try
    End Sub

    Private Sub CancelExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelExitButton.Click
        Me.Close()
    End Sub
End Class
