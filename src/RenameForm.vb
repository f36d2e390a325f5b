Public Class RenameForm
    Public ProcessIndex As Integer
    ''' <summary>
    ''' Must be set before the form is shown; Load reads it and closes the form with an error if it
    ''' is Nothing.
    ''' </summary>
    Public Process As ProcessClass

    Private Sub RenameForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Sets the path
            Me.PathTextBox.Text = Process.Path
            Me.ProcessPathToolTip.SetToolTip(Me.PathTextBox, Process.Path)

            'Sets the name
            Me.NameTextBox.Text = Process.Name
        Catch ex As Exception
            'Displays an error
            DisplayError(InternalError.RenameFormLoad, "")

            'Closes the form
            Me.Close()
        End Try
    End Sub

    Private Sub CancelRenameButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelRenameButton.Click
        'Closes the form
        Me.Close()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' ToUpper makes the reserved-name check ignore case, so "[Break]" is rejected too. Only
        ' the name changes; the stored path is passed back unchanged.
        Try
            'Makes sure the user didn't type [break]

            If NameTextBox.Text.ToUpper <> "[BREAK]" Then
                'Renames the process
                ModifyProcess(ProcessModification.Edit, Process, NameTextBox.Text, Process.Path, 0, -1)

                'Refreshes the listview
                RefreshListView()

                'Closes the window
                Me.Close()
            Else
                ' The form stays open so the user can enter another name.
                Dim DiaForm As New DialogForm("Invalid Process Name.  Please choose a new name.", "Folder Organizer - Rename", DialogForm.DialogType.OkError, False)
                DiaForm.ShowDialog()
            End If
        Catch ex As Exception
            'Displays an error
            DisplayError(InternalError.SaveNameChange, Process.Name)

            'Closes the form
            Me.Close()
        End Try
    End Sub
End Class
