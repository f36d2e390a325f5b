''' <summary>
''' One form serves two flows chosen by Form: Overwrite replaces all entries and settings from
''' OverwriteData.txt, Load adds entries from a chosen data or backup file.
''' </summary>
Public Class OverwriteLoadDataForm
    ''' <summary>
    ''' On success the user is told to exit; any failure reports the OverwriteData error and closes
    ''' the form.
    ''' </summary>
    Private Sub OverwirteData()
        Try
            'This string contains the file that contains the data that is going to be inputted.
            Const DataFileString As String = "OverwriteData.txt"
            'This holds if there was a failer in the open of the data file.
            Dim FileLoadFailer As Boolean = False
            'Create a new list of process that will contain all of the data from the file that will give all of the information to construct the list of processes.
            Dim tempNewProcessList As New List(Of ProcessClass)
            'These hold all of the general data that is read in from the file.
            Dim tempErrorCodeString As String = "", tempAdditionalInformationString As String = "", tempDescriptionString As String = "", tempErrorString As String = "", tempCommentsString As String = ""
            Dim tempMainFormRunCounterInteger As Integer = 0, tempCustomOrderInteger As Integer = 0, tempRunCounterDouble As Decimal = 0, tempIDInteger As Integer = 0
            Dim tempMainFormSize As Size, tempMainFormLocation As Point, tempResolution As Size
            Dim tempViewString As String = "", tempVersionString As String = ""

            'This will read-in the data fromt the file.
            ReadInDataFile(DataFileString, FileLoadFailer, tempNewProcessList, tempErrorCodeString, tempAdditionalInformationString, tempDescriptionString, tempErrorString, tempCommentsString, tempMainFormRunCounterInteger, tempRunCounterDouble, tempCustomOrderInteger, tempIDInteger, tempMainFormSize, tempMainFormLocation, tempResolution, tempViewString, tempVersionString)

            'Throw and exemption if the file failes to open.
            If FileLoadFailer Then
                ' Throwing here sends a failed read to the catch before anything current is
                ' deleted.
                Throw New Exception
            End If

            'permanently delete all members of the current list.
            Dim TempList As New List(Of ProcessClass)
            ' Deletion walks the list filled here rather than the model's own collection.
            Model.ReturnProcessList(TempList)
            For Each Proc As ProcessClass In TempList
                Model.PermanentlyDeleteprocess(Proc)
            Next

            'Add all of the new processes to the list.
            Model.DeletedList.Clear()
            ' The deleted list was emptied first, so afterwards only the entries from the file
            ' remain.
            For Each NewProc As ProcessClass In tempNewProcessList
                Model.AddProcess(NewProc, False)
            Next

            'Apply general data.
            My.Settings.Comments = tempCommentsString
            My.Settings.RunCounterDouble = tempRunCounterDouble
            My.Settings.CustomOrderInteger = tempCustomOrderInteger
            My.Settings.IDInteger = tempIDInteger
            My.Settings.MainFormRunCounter = tempMainFormRunCounterInteger
            ' Settings are saved at once, while the entries are only kept once the program exits,
            ' as the message below states.
            My.Settings.Save()
            MAINForm.Size = tempMainFormSize
            MAINForm.Location = tempMainFormLocation

            ' Continue and Cancel are hidden and the control box is off, so the exit button is the
            ' only way on.
            Finished("Overwrite Data complete.  To save these changes Folder Organizer must now exit." & vbCrLf & vbCrLf & "Press the exit button below to exit Folder Organizer.")
        Catch Ex As Exception
            DisplayError(InternalError.OverwriteData, "")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only files named DataFile.txt or BackupData.txt are accepted; any other file shows an error
    ''' dialog and still refreshes and closes.
    ''' </summary>
    Private Sub LoadData()
        Try
            'Display the dialog box to get the information about how and what to load.
            Dim result As System.Windows.Forms.DialogResult = OpenOverwriteFileDialog.ShowDialog()
            ' Cancelling the dialog closes the form with nothing changed.
            If result = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Exit Sub
            End If
            'The formated string containing the backup file name.
            Dim tempBackupFileString As String = IO.Path.GetFileName(OpenOverwriteFileDialog.FileName)

            'confirm the backup file.
            If tempBackupFileString = "DataFile.txt" Or tempBackupFileString = "BackupData.txt" Then

                'Read in the backup file.
                Dim tempCurrentFileStream As New System.IO.StreamReader(OpenOverwriteFileDialog.FileName)

                'Clean up the file to be put into a list.
                Dim CurrentLetterscharSting As String
                Dim TempLettersList As New List(Of String)
                Dim index As Integer = 0
                Do While tempCurrentFileStream.Peek() >= 0
                    'Take the current line and copy it to the temp letter string.
                    CurrentLetterscharSting = tempCurrentFileStream.ReadLine()
                    'Add the temp letter string to the temp letters list
                    TempLettersList.Add(CurrentLetterscharSting)
                Loop
                'Close the file so it can be seen as an independent file.
                tempCurrentFileStream.Close()

                'Read in the file by process.
                'process property locations:
                '0 - ID
                '1 - Name
                '2 - Path
                '3 - Run Counter
                '4 - Custom Order
                '5 - Deleted
                'File layout: [processes][break]
                Dim tempProcessList As New List(Of ProcessClass)
                Dim CurrentProcess As ProcessClass
                ' Each process takes six consecutive entries in the order listed above, and
                ' "[BREAK]" ends the process section.
                For index = 0 To TempLettersList.Count - 1 Step 6
                    'Copy each line to the file.
                    If (TempLettersList(index) = "[BREAK]") Then
                        Exit For
                    Else
                        CurrentProcess = New ProcessClass
                        ' A value that cannot be converted throws and reports the LoadData error;
                        ' parsing ends before any adding starts, so nothing is added then.
                        CurrentProcess.ID = CInt(TempLettersList(index))
                        CurrentProcess.Name = TempLettersList(index + 1)
                        CurrentProcess.Path = TempLettersList(index + 2)
                        CurrentProcess.RunCounter = CDec(TempLettersList(index + 3))
                        CurrentProcess.CustomOrder = CInt(TempLettersList(index + 4))
                        CurrentProcess.Deleted = CBool(TempLettersList(index + 5))
                        tempProcessList.Add(CurrentProcess)
                    End If
                Next


                'Copy all of the processes that are not already in the program.
                For Each Process As ProcessClass In tempProcessList
                    Dim duplicate As Boolean = False
                    ' A process counts as a duplicate when its Path equals the Path of an entry
                    ' already in ProcessList.
                    For Each pro As ProcessClass In ProcessList
                        If Process.Path = pro.Path Then
                            duplicate = True
                        End If
                    Next
                    If duplicate Then
                        duplicate = False
                    Else
                        'A process from the data file that was deleted before is restored rather than added.
                        Try
                            Model.RestoreProcess(Process.Path)
                        Catch ex As Exception
                            ' Only processes whose Path matched no existing or deleted entry are added.
                            ModifyProcess(ProcessModification.Add, Process, "", "", 0, -1) '0 is just there so there is something, this variable is not acted on.
                        End Try
                    End If
                Next

            Else
                Dim ErrorForm As New DialogForm("Invalid Data File.  Please choose a valid Data File.", "Folder Organizer - Load Data", DialogForm.DialogType.OkError, False)
                ErrorForm.ShowDialog()
            End If

            ' The view is refreshed after both valid and rejected files.
            RefreshListView()

            Me.Close()
        Catch Ex As Exception
            DisplayError(InternalError.LoadData, "")
            Me.Close()
        End Try
    End Sub

    Private Sub ToggleForm(ByVal Visable As Boolean)
        Me.MessageLabel.Visible = Visable
        Me.ContinueButton.Visible = Visable
        Me.CancelOverwriteButton.Visible = Visable
    End Sub

    Private Sub CancelOverwriteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelOverwriteButton.Click
        Me.Close()
    End Sub

    Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        ' The controls are hidden before either flow so the label can later carry the result.
        MessageLabel.Hide()
        ContinueButton.Hide()
        CancelOverwriteButton.Hide()
        If Form = FormType.Overwrite Then
            OverwirteData()
        ElseIf Form = FormType.Load Then
            LoadData()
        End If
    End Sub

    Private Sub Finished(ByVal Message As String)
        MessageLabel.Text = Message
        MessageLabel.Show()
        ExitButton.Enabled = True
        ExitButton.Show()
        Me.AcceptButton = ExitButton
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' isExit is set before MAINForm.Close so it is already set while the main form closes.
        isExit = True
        ' The main form is enabled first: Mono ignores Close on a disabled form.
        MAINForm.Enabled = True
        MAINForm.Close()
        Me.Close()
    End Sub
    Private Sub OverwriteDataForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every close path re-enables the main form that Load disabled.
        MAINForm.Enabled = True
    End Sub


    Private Sub OverwriteDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main form stays disabled while this form is open.
        MAINForm.Enabled = False
        If Form = FormType.Overwrite Then
            MessageLabel.Text = "Warning!  You are about to overwrite all of you data.  This will delete all of your data and replace it with the data found in an overwrite file." & vbCrLf & vbCrLf & "To continue press the continue button below."
        ElseIf Form = FormType.Load Then
            MessageLabel.Text = "Warning!  You are about to load additional data in Folder Organizer from a data file.  This can cause data corruption if bad data is used." & vbCrLf & vbCrLf & "To continue press the continue button below."
        End If
    End Sub
End Class
