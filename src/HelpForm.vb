''' <summary>
''' Shows help text under the system information icon, and closes on the button click.
''' </summary>
Public Class HelpForm
    Private Sub HelpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places the caret after the last character with no selection, so the help text does not
        ' open highlighted.
        TextBox1.Select(TextBox1.Text.Length, 0)
        Me.Icon = SystemIcons.Information
    End Sub

    Private Sub CloseFormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseFormButton.Click
        Me.Close()
    End Sub
End Class
