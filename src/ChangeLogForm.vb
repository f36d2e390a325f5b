Public Class ChangeLogForm
    Private Sub ChangeLogForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChangeLogTextBox.Text = "Version " & Version & vbCrLf & "- The current release of Folder Organizer."
        ' Caret at the end, zero length, so no text shows highlighted.
        ChangeLogTextBox.Select(ChangeLogTextBox.Text.Length, 0)
    End Sub

    Private Sub CloseFormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseFormButton.Click
        Me.Close()
    End Sub
End Class
