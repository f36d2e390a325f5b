''' <summary>
''' Shown at start while My.Settings.ShowIntroMessage is True; Continue opens the main form.
''' </summary>
Public Class IntroMessageForm

    Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        My.Settings.ShowIntroMessage = Not DoNotShowCheckBox.Checked
        My.Settings.Save()
        MAINForm.Show()
        Me.Close()
    End Sub
End Class
