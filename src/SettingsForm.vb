''' <summary>
''' Lets the user view and edit the saved settings. On load, each My.Settings value is copied into a
''' text box or check box. The save button converts the fields back, stores them with
''' My.Settings.Save and closes the form. Any conversion error is shown in a message box and the
''' form stays open.
''' </summary>
Public Class SettingsForm

    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        'Save changes back to settings.
        Try

            ' The fields are converted in order. If one throws, the settings already assigned stay
            ' changed in memory, but Save is skipped.
            My.Settings.Size = New System.Drawing.Size(CInt(SizeXTextBox.Text), CInt(SizeYTextBox.Text))

            My.Settings.Location = New System.Drawing.Point(CInt(LocationXTextBox.Text), CInt(LocationYTextBox.Text))

            My.Settings.MainFormRunCounter = CInt(MainFormRunCounterTextBox.Text)

            My.Settings.RunCounterDouble = CDbl(RunCounterDoubleTextBox.Text)

            My.Settings.CustomOrderInteger = CInt(CustomOrderIntegerTextBox.Text)

            My.Settings.IDInteger = CInt(UIDTextBox.Text)

            ' CBool on CheckState maps Unchecked (0) to False, and both Checked (1) and
            ' Indeterminate (2) to True.
            My.Settings.ShowIntroMessage = CBool(ShowIntroCheckBox.CheckState)

            My.Settings.ProcessString = ProcessStringTextBox.Text

            My.Settings.ErrorString = ErrorStringTextBox.Text

            My.Settings.Comments = CommentsTextBox.Text

            My.Settings.Save()

            ' Closing happens only after every conversion and the save succeed.
            Me.Close()

        Catch ex As Exception

            MessageBox.Show(ex.ToString)

        End Try

    End Sub

    Private Sub SettingsForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        'Load current saved settings
        Try

            SizeXTextBox.Text = My.Settings.Size.Width.ToString

            SizeYTextBox.Text = My.Settings.Size.Height.ToString

            LocationXTextBox.Text = My.Settings.Location.X.ToString

            LocationYTextBox.Text = My.Settings.Location.Y.ToString

            MainFormRunCounterTextBox.Text = My.Settings.MainFormRunCounter.ToString

            RunCounterDoubleTextBox.Text = My.Settings.RunCounterDouble.ToString

            CustomOrderIntegerTextBox.Text = My.Settings.CustomOrderInteger.ToString

            UIDTextBox.Text = My.Settings.IDInteger.ToString

            ' The check box is set through Checked, so it loads only as checked or unchecked.
            ShowIntroCheckBox.Checked = My.Settings.ShowIntroMessage

            ProcessStringTextBox.Text = My.Settings.ProcessString

            ErrorStringTextBox.Text = My.Settings.ErrorString

            CommentsTextBox.Text = My.Settings.Comments

        Catch ex As Exception

            MessageBox.Show(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' Shows the expected layout of the process string, with its fields separated by [BREAK].
    ''' </summary>
    Private Sub ProcessStringHelpButton_Click(sender As System.Object, e As System.EventArgs) Handles ProcessStringHelpButton.Click
        'Show Help Message
        MessageBox.Show("Process String Format:" & vbCrLf & vbCrLf & "Name[BREAK]Path[BREAK]RunCounter[BREAK]CustomOrder[BREAK]")

    End Sub
End Class
