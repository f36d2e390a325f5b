''' <summary>
''' Shows an error: on load the text box gets GetErrorMessage's text and the title ends with
''' ErrorCodeString; OK closes the form, and Write Data opens WriteDataForm modally, then closes
''' this form once it returns.
''' </summary>
Public Class ERRORFORM

    Private Sub OkButton_Click(sender As System.Object, e As System.EventArgs) Handles OkButton.Click
        Me.Close()
    End Sub

    Private Sub WriteDataButton_Click(sender As System.Object, e As System.EventArgs) Handles WriteDataButton.Click
        Try
            WriteDataForm.ShowDialog()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ERRORFORM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ErrorTextBox.Text = GetErrorMessage()
        Me.Text = "Folder Organizer - Error - " & ErrorCodeString
    End Sub
End Class
