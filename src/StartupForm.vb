''' <summary>
''' Hands off to the intro message or the main form, as the ShowIntroMessage setting decides, when
''' AfterLoadTimer ticks, unless the LogIn menu item stopped the timer first. Once the timer is
''' stopped, the user can log in or use the maintenance combo boxes. Keystrokes in the two login
''' boxes are kept in the Username and Password fields, while the boxes show only random noise
''' characters, so LoginButton_Click compares those fields and never the box text. The combo box
''' handlers open or close forms, act on the shared Model or switch the View. All of them except the
''' error picker show any exception in a message box.
''' </summary>
Public Class StartupForm

    ''' <summary>
    ''' One generator supplies both the noise length and the noise characters for both login boxes.
    ''' </summary>
    Dim Generator As New Random(My.Computer.Clock.TickCount)
    Dim RandomInt As Integer = Generator.Next(1, 5)

    ''' <summary>
    ''' Password and Username hold what was really typed; the text boxes never contain it.
    ''' </summary>
    Dim Password As String = ""
    Dim Username As String = ""

    Private Sub StandardLoad()
        ' The same True/False choice appears in CancelLoginButton_Click, so a change to where
        ' startup leads belongs in both places.
        If My.Settings.ShowIntroMessage = True Then
            IntroMessageForm.Show()
            Me.Close()
        ElseIf My.Settings.ShowIntroMessage = False Then
            Me.Cursor = Cursors.WaitCursor
            MAINForm.Show()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The automatic hand-off runs on every tick unless LogInToolStripMenuItem_Click has stopped
    ''' the timer.
    ''' </summary>
    Private Sub AfterLoadTimer_Tick(sender As Object, e As EventArgs) Handles AfterLoadTimer.Tick
        StandardLoad()
    End Sub

    Private Sub LogInToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogInToolStripMenuItem.Click
        ' Stopping the timer keeps StandardLoad from closing this form while the login controls
        ' are in use.
        AfterLoadTimer.Stop()
        Me.Opacity = 100
        Me.AcceptButton = LoginButton
    End Sub

    Private Sub UsernameTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles UsernameTextBox.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            Try
                ' On an empty buffer, Count - 1 is -1 and Substring throws, and the empty Catch
                ' leaves the buffer empty.
                Username = Username.Substring(0, Username.Count - 1)
            Catch ex As Exception

            End Try
        Else
            ' The typed character goes only into the buffer; e.Handled below stops the box from
            ' showing it.
            Username = Username & e.KeyChar
        End If

        ' Next(1, 11) gives 1 to 10, and the loop runs from 0 to NoiseLength, so each key adds 2 to
        ' 11 characters with codes 33 to 254.
        Dim NoiseLength As Integer = Generator.Next(1, 11)

        For i = 0 To NoiseLength
            RandomInt = Generator.Next(33, 255)
            ' Backspace also appends noise, so the box only ever grows until it is cleared.
            UsernameTextBox.Text = UsernameTextBox.Text & Convert.ToChar(RandomInt)
        Next
        ' Putting the caret at the end keeps later noise appended after the existing text.
        UsernameTextBox.SelectionStart = UsernameTextBox.Text.Count
        e.Handled = True
    End Sub


    Private Sub PasswordTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PasswordTextBox.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            Try
                Password = Password.Substring(0, Password.Count - 1)
            Catch ex As Exception

            End Try
        Else
            ' The password buffer follows the same rules as UsernameTextBox_KeyPress, including
            ' the swallowed exception on Backspace over an empty buffer.
            Password = Password & e.KeyChar
        End If

        ' For example, a draw of 3 runs the loop for i = 0, 1, 2 and 3, which appends four noise
        ' characters.
        Dim NoiseLength As Integer = Generator.Next(1, 11)

        For i = 0 To NoiseLength
            RandomInt = Generator.Next(33, 255)
            PasswordTextBox.Text = PasswordTextBox.Text & Convert.ToChar(RandomInt)
        Next
        PasswordTextBox.SelectionStart = PasswordTextBox.Text.Count
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Only an exact match of both buffers with the AdminUsername and AdminPassword settings opens
    ''' the maintenance panel. Two empty buffers with no debugger attached offer to close. Any other
    ''' input just clears.
    ''' </summary>
    Private Sub LoginButton_Click(sender As Object, e As EventArgs) Handles LoginButton.Click
        If Username = My.Settings.AdminUsername And Password = My.Settings.AdminPassword Then
            FolderOrganizerInternalDataModificationForm.Show()
            Me.Close()
        ElseIf Username = String.Empty And Password = String.Empty Then
            If Debugger.IsAttached = False Then
                Dim Ans As DialogResult = MessageBox.Show("Are you sure you want to close the StartupForm?", "Folder Organizer - Startup", _
                                                          MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If Ans = DialogResult.Yes Then
                    Me.Close()
                End If
            End If
        End If

        ' Both buffers and boxes are reset after every attempt, including a successful one, so no
        ' earlier keystrokes carry into the next try.
        Password = String.Empty
        Username = String.Empty

        PasswordTextBox.Clear()
        UsernameTextBox.Clear()
        UsernameTextBox.Focus()
    End Sub

    Private Sub FormLoadComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles FormLoadComboBox.SelectionChangeCommitted
        Try
            ' Cases follow the designer item order, and index 0 is the header.
            Select Case FormLoadComboBox.SelectedIndex
                Case 1
                    ExitForm.Show()
                Case 2
                    IntroMessageForm.Show()
                Case 3
                    ERRORFORM.Show()
                Case 4
                    OverwriteLoadDataForm.Show()
                Case 5
                    AboutForm.Show()
                Case 6
                    ChangeLogForm.Show()
                Case 7
                    HelpForm.Show()
                Case 8
                    WriteDataForm.Show()
                Case 9
                    ImportForm.Show()
                Case 10
                    ImportWebsiteForm.Show()
                Case 11
                    ProgressBarForm.Show()
                Case 12
                    FolderOrganizerInternalDataModificationForm.Show()
                Case 13
                    RenameForm.Show()
                Case 14
                    MAINForm.Show()
                Case 15
                    SettingsForm.Show()
            End Select
        Catch ex As Exception
            ' Any failure opening a form is shown in full, and the form stays open.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub CancelLoginButton_Click(sender As Object, e As EventArgs) Handles CancelLoginButton.Click
        ' This matches StandardLoad's choice, but Close runs in both branches.
        If My.Settings.ShowIntroMessage = True Then
            IntroMessageForm.Show()
        Else
            Me.Cursor = Cursors.WaitCursor
            MAINForm.Show()
        End If
        Me.Close()
    End Sub

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        UsernameTextBox.Clear()
        PasswordTextBox.Clear()

        ' The buffers must be cleared together with the boxes, or later keystrokes would be
        ' appended to text the user can no longer see.
        Username = String.Empty
        Password = String.Empty

        UsernameTextBox.Focus()
    End Sub

    Private Sub StartupForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TopMost keeps this form above the other forms that the combo boxes open.
        Me.TopMost = True
    End Sub

    Private Sub ErrorComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ErrorComboBox.SelectionChangeCommitted
        Try
            ' The item text must spell an InternalError member exactly; a failed parse or an empty
            ' selection is silently ignored.
            Dim SelectedError As InternalError = [Enum].Parse(GetType(InternalError), ErrorComboBox.SelectedItem.ToString)
            DisplayError(SelectedError, "")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormCloseComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles FormCloseComboBox.SelectionChangeCommitted
        Try
            ' The indexes follow the same form order as FormLoadComboBox, so the two lists have to
            ' be changed together.
            Select Case FormCloseComboBox.SelectedIndex
                Case 1
                    ExitForm.Close()
                Case 2
                    IntroMessageForm.Close()
                Case 3
                    ERRORFORM.Close()
                Case 4
                    OverwriteLoadDataForm.Close()
                Case 5
                    AboutForm.Close()
                Case 6
                    ChangeLogForm.Close()
                Case 7
                    HelpForm.Close()
                Case 8
                    WriteDataForm.Close()
                Case 9
                    ImportForm.Close()
                Case 10
                    ImportWebsiteForm.Close()
                Case 11
                    ProgressBarForm.Close()
                Case 12
                    FolderOrganizerInternalDataModificationForm.Close()
                Case 13
                    RenameForm.Close()
                Case 14
                    MAINForm.Close()
                Case 15
                    SettingsForm.Close()
            End Select
        Catch ex As Exception

            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub ModelActionsComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ModelActionsComboBox.SelectionChangeCommitted
        Try
            Select Case ModelActionsComboBox.SelectedIndex
                Case 1
                    ' Deleting from the last index down keeps the unvisited indexes valid; with
                    ' three processes the loop deletes 2, then 1, then 0.
                    For i = Model.NumberOfProcesses - 1 To 0 Step -1
                        ModifyProcess(ProcessModification.Delete, Model.GetProcessAtIndex(i), "", "", 0, -1)
                    Next
                Case 2
                    Model.SaveAll()
                Case 3
                    Model.LoadAll()
                Case 4
                    ' Show comes before Reload, so the form is on screen when it reloads.
                    ModelDataForm.Show()
                    ModelDataForm.Reload()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub ViewActionsComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ViewActionsComboBox.SelectionChangeCommitted
        Try
            Select Case ViewActionsComboBox.SelectedIndex
                Case 1
                    SetView(ViewModification.AlphabeticalViewClass)
                Case 2
                    SetView(ViewModification.CustomViewClass)
                Case 3
                    SetView(ViewModification.FileTypeViewClass)
                Case 4
                    SetView(ViewModification.FrequencyViewClass)
                Case 5
                    SetView(ViewModification.StandardViewClass)
                Case 6
                    ' Case 6 points the View back at the shared Model without changing the view
                    ' class.
                    View.SetModel(Model)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
End Class
