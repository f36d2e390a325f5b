''' <summary>
''' A developer form for viewing and editing the program's stored data, taken either from
''' My.Settings plus Model or from a text data file. The load buttons fill the form's fields and its
''' working process list. LoadData then pushes those fields into the controls through the three
''' Refresh methods. The edit buttons copy control values back into the fields, and the save buttons
''' write the fields either to My.Settings and Model or, as [BREAK]-separated lines, to a chosen
''' text file. CurrentDataType records which source was last loaded and decides whether screen
''' resolution is measured again; other buttons open, close or focus forms and raise chosen
''' InternalError messages.
''' </summary>
Public Class FolderOrganizerInternalDataModificationForm

    ''' <summary>
    ''' TextFile makes LoadData keep the field values already present; InternalData makes it reload
    ''' them from My.Settings and Model and measure the screens again.
    ''' </summary>
    Public Enum DataType As Integer
        TextFile = 0
        InternalData = 1
    End Enum

    'Data From Data File
    Dim NewProcessList As New List(Of ProcessClass)
    ''' <summary>
    ''' ErrorCodeString and DescriptionString only pass through the data file read and write and are
    ''' never shown; the other strings below are shown in, and saved from, the Additional Data
    ''' controls.
    ''' </summary>
    Dim ErrorCodeString As String
    Dim ErrorString As String
    Dim AdditionalInformationString As String
    Dim DescriptionString As String
    Dim ProcessString As String
    Dim CommentsString As String
    Dim ViewString As String
    Dim VersionString As String

    'Data From Settings
    Dim FormSize As Size
    Dim FormLocation As Point
    ''' <summary>
    ''' Sum of all screen widths and, separately, of all screen heights, used to size the preview
    ''' rectangle.
    ''' </summary>
    Dim Resolution As Size
    Dim UIDInteger As Integer
    Dim RunCounterDecimal As Decimal
    Dim CustomOrderInteger As Integer
    Dim MainFormRunCounter As Integer
    Dim IntroMessage As Boolean

    'Index Integers
    Dim ProcessIndex As Integer

    'Track Current Data Set
    Dim CurrentDataType As DataType

    Public Sub New()
        InitializeComponent()
        ' This handler is wired here instead of by a Handles clause; adding Handles as well would
        ' make it run twice per click.
        AddHandler SaveSettingsDataButton.Click, AddressOf SaveSettingsDataButton_Click
    End Sub

    ''' <summary>
    ''' Shows the current field values in the controls, so the fields must already be filled, either
    ''' by a file read or here through LoadInternalData.
    ''' </summary>
    Private Sub LoadData(ByVal TypeOfData As DataType)
        ' Stored before the refreshes because the save, delete and Try Changes handlers later pass
        ' it back to them.
        CurrentDataType = TypeOfData
        'Load Internal Data
        If TypeOfData = DataType.InternalData Then
            ' Cleared first so the Model's processes replace, rather than append to, any processes
            ' loaded from a file.
            NewProcessList.Clear()
            Model.ReturnProcessList(NewProcessList)
            LoadInternalData()
        End If
        'SetSettingsData
        SizeXTextBox.Text = FormSize.Width.ToString
        ' The size and location boxes must be set before RefreshSettingsData, which reads them
        ' back to draw the new-position rectangle.
        SizeYTextBox.Text = FormSize.Height.ToString
        LocationXTextBox.Text = FormLocation.X.ToString
        LocationYTextBox.Text = FormLocation.Y.ToString
        'SetLists
        RefreshProcessData(CurrentDataType)
        RefreshStringData(CurrentDataType)
        RefreshSettingsData(CurrentDataType)
    End Sub

    ''' <summary>
    ''' Model.LoadAll runs once when the form opens, but the data controls stay empty until a Load
    ''' button is pressed. The error combo gets the InternalError member names so
    ''' GenerateErrorMessage can parse them back.
    ''' </summary>
    Private Sub FolderOrganizerInternalDataModificationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Model.LoadAll()
        'LoadError Data
        Dim Temporary As String
        For Each Temporary In System.Enum.GetNames(GetType(InternalError))
            ErrorMessagesComboBox.Items.Add(Temporary)
        Next
    End Sub
    ''' <summary>
    ''' Reads only the settings-backed fields, so ErrorCodeString, AdditionalInformationString and
    ''' DescriptionString keep whatever a previous file load put in them.
    ''' </summary>
    Private Sub LoadInternalData()
        FormSize = My.Settings.Size
        FormLocation = My.Settings.Location
        UIDInteger = My.Settings.IDInteger
        RunCounterDecimal = My.Settings.RunCounterDouble
        CustomOrderInteger = My.Settings.CustomOrderInteger
        MainFormRunCounter = My.Settings.MainFormRunCounter
        IntroMessage = My.Settings.ShowIntroMessage
        ErrorString = My.Settings.ErrorString
        ProcessString = My.Settings.ProcessString
        CommentsString = My.Settings.Comments
        ViewString = My.Settings.View
        VersionString = Version
    End Sub
    ''' <summary>
    ''' Clears the editors and rebuilds one list view row per process in list order, so a row's
    ''' index equals its index in NewProcessList, which ProcessListView_Click relies on.
    ''' </summary>
    Private Sub RefreshProcessData(ByVal TypeOfData As DataType)
        Try
            'Clear Data Storage
            ProcessListView.Items.Clear()
            ProcessIDNumericUpDown.Value = 0
            ProcessNameTextBox.Clear()
            ProcessPathTextBox.Clear()
            ProcessRunCounterNumericUpDown.Value = 0
            ProcessCustomOrderNumericUpDown.Value = 0
            'Load Internal Data - Process Data
            Dim CurrentProcessClass As ProcessClass
            Dim CurrentListViewItem As ListViewItem
            For Each CurrentProcessClass In NewProcessList
                'Create LVItem
                CurrentListViewItem = New ListViewItem(CurrentProcessClass.ID.ToString)
                CurrentListViewItem.SubItems.Add(CurrentProcessClass.Name)
                CurrentListViewItem.SubItems.Add(CurrentProcessClass.Path)
                CurrentListViewItem.SubItems.Add(CurrentProcessClass.RunCounter.ToString)
                CurrentListViewItem.SubItems.Add(CurrentProcessClass.CustomOrder.ToString)
                'Add LVItem
                ProcessListView.Items.Add(CurrentListViewItem)
            Next
        Catch ex As Exception
            MessageBox.Show("Meh")
        End Try
    End Sub
    Private Sub RefreshStringData(ByVal TypeOfData As DataType)
        ' An exception ends the remaining sections silently, leaving their controls with their old
        ' contents.
        Try
            Dim LoopCounter As Integer
            'Process String
            If Not ProcessString = String.Empty Then
                ' The list box is cleared only in this branch, so an empty ProcessString leaves
                ' the previous entries on screen.
                ProcessStringTextBox.Text = ProcessString
                SimulatedProcessListBox.Items.Clear()
                'Split String
                Dim TemporaryProcessStringArray() As String = Split(ProcessString, "[BREAK]")
                'Add each item to ListBox
                For LoopCounter = 0 To TemporaryProcessStringArray.Count - 2 Step 6
                    ' Takes every sixth piece starting at 0 and stops before the last piece; for
                    ' example, 13 pieces give an end of 11, so pieces 0 and 6 are listed.
                    SimulatedProcessListBox.Items.Add(TemporaryProcessStringArray(LoopCounter))
                Next
            Else
                ' [EMPTY] is a placeholder that SaveAdditionalDataButton_Click refuses to store
                ' back into the field.
                ProcessStringTextBox.Text = "[EMPTY]"
            End If

            'Error String
            If Not ErrorString = String.Empty Then
                ErrorStringTextBox.Text = ErrorString
                ErrorListBox.Items.Clear()
                'Split String
                Dim TemporaryErrorStringArray() As String = Split(ErrorString, "[BREAK]")
                'Add each item to ListBox
                Dim Temporary As String
                For Each Temporary In TemporaryErrorStringArray
                    ' Every piece is listed, including the empty one that Split yields after a
                    ' trailing [BREAK].
                    ErrorListBox.Items.Add(Temporary)
                Next
            Else
                ErrorStringTextBox.Text = "[EMPTY]"
            End If
            'Comments
            If Not CommentsString = String.Empty Then
                CommentsTextBox.Text = CommentsString
            Else
                CommentsTextBox.Text = "[EMPTY]"
            End If
            'Additional Information
            If Not AdditionalInformationString = String.Empty Then
                AdditionalInformationTextBox.Text = AdditionalInformationString
            Else
                AdditionalInformationTextBox.Text = "[EMPTY]"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RefreshSettingsData(ByVal TypeOfData As DataType)
        Try
            If TypeOfData = DataType.InternalData Then
                ' Measured only for InternalData; after a file load Resolution keeps the value
                ' read from the file. For example, two 1920x1080 screens give 3840 by 2160,
                ' because heights are added as well as widths.
                Resolution = New Size(0, 0)
                Dim Temporary As Screen
                For Each Temporary In Screen.AllScreens
                    Resolution.Width += Temporary.Bounds.Width
                    Resolution.Height += Temporary.Bounds.Height
                Next
            End If
            'TrySetText
            ResolutionXTextBox.Text = Resolution.Width.ToString
            ResolutionYTextBox.Text = Resolution.Height.ToString
            'Total + Saved + New
            TotalPossibleResolutionRectangleShape.Size = New Size(Resolution.Width / 5, Resolution.Height / 5)
            SavedFormPositionRectangleShape.Location = New Point(FormLocation.X / 5, FormLocation.Y / 5)
            SavedFormPositionRectangleShape.Size = New Size(FormSize.Width / 5, FormSize.Height / 5)
            ' The text boxes are converted to numbers implicitly; a non-numeric entry throws, and
            ' the Catch then skips every field below, leaving those boxes unchanged.
            NewFormPositionRectangleShape.Location = New Point(LocationXTextBox.Text / 5, LocationYTextBox.Text / 5)
            NewFormPositionRectangleShape.Size = New Size(SizeXTextBox.Text / 5, SizeYTextBox.Text / 5)

            'Load IDI
            UIDTextBox.Text = UIDInteger.ToString
            'Load RCD
            RunCounterDoubleTextBox.Text = RunCounterDecimal.ToString
            'Load COI
            CustomOrderIntegerTextBox.Text = CustomOrderInteger.ToString
            'Load MRC
            MainFormRunCounterTextBox.Text = MainFormRunCounter.ToString
            'Load INTRO
            ShowIntroCheckBox.Checked = IntroMessage
            'Load View
            ViewTextBox.Text = ViewString
            'Load Version
            VersionTextBox.Text = VersionString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProcessListView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProcessListView.Click
        Try
            ' With no row selected, SelectedIndices(0) throws and the empty Catch ignores it.
            ' ProcessIndex remembers the row for the save and delete buttons.
            Dim Index As Integer
            'Get Index
            Index = ProcessListView.SelectedIndices(0)
            'SetData
            ProcessIndex = Index
            ' NumericUpDown throws when a value lies outside Minimum..Maximum, which the designer
            ' sets wide enough for any ID, counter or order the program makes.
            ProcessIDNumericUpDown.Value = NewProcessList(Index).ID
            ProcessNameTextBox.Text = NewProcessList(Index).Name
            ProcessPathTextBox.Text = NewProcessList(Index).Path
            ProcessRunCounterNumericUpDown.Value = NewProcessList(Index).RunCounter
            ProcessCustomOrderNumericUpDown.Value = NewProcessList(Index).CustomOrder
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes the editors back into the process at ProcessIndex, which starts at 0, so with no row
    ''' clicked the first process is overwritten. Rebuilding the list afterwards clears the editors.
    ''' </summary>
    Private Sub SaveProcessButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProcessButton.Click
        Try
            NewProcessList(ProcessIndex).ID = ProcessIDNumericUpDown.Value
            NewProcessList(ProcessIndex).Name = ProcessNameTextBox.Text
            NewProcessList(ProcessIndex).Path = ProcessPathTextBox.Text
            NewProcessList(ProcessIndex).RunCounter = ProcessRunCounterNumericUpDown.Value
            NewProcessList(ProcessIndex).CustomOrder = ProcessCustomOrderNumericUpDown.Value
            RefreshProcessData(CurrentDataType)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DeleteProcessButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteProcessButton.Click
        Try
            ' RemoveAt shifts later processes down by one, so ProcessIndex then points at the
            ' following process until another row is clicked; an index past the end throws and is
            ' ignored.
            NewProcessList.RemoveAt(ProcessIndex)
            RefreshProcessData(CurrentDataType)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SaveAdditionalDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAdditionalDataButton.Click
        Try
            ' A box still showing the [EMPTY] placeholder leaves its field unchanged, while an
            ' emptied box stores an empty string that the next refresh shows as [EMPTY]. Changes
            ' stay in the fields until a save button writes them out.
            If Not ProcessStringTextBox.Text = "[EMPTY]" Then ProcessString = ProcessStringTextBox.Text
            If Not ErrorStringTextBox.Text = "[EMPTY]" Then ErrorString = ErrorStringTextBox.Text
            If Not CommentsTextBox.Text = "[EMPTY]" Then CommentsString = CommentsTextBox.Text
            If Not AdditionalInformationTextBox.Text = "[EMPTY]" Then AdditionalInformationString = AdditionalInformationTextBox.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadMySettingsDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMySettingsDataButton.Click
        ' Reloads from settings and Model, discarding unsaved edits to the fields and the process
        ' list.
        LoadData(DataType.InternalData)
    End Sub
    Private Sub LoadDataFromFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDataFromFileButton.Click
        Try
            'Clear Process List
            NewProcessList.Clear()
            ' Reset before the call and checked after it, so a failure the reader reports becomes
            ' an exception whose message is shown. The process list has already been cleared by
            ' then, and LoadData is skipped.
            Dim FunctionFailed As Boolean = False

            'Load Data File
            ReadInDataFile("DataFile.txt", FunctionFailed, NewProcessList, ErrorCodeString, AdditionalInformationString, DescriptionString, ErrorString, CommentsString, MainFormRunCounter, RunCounterDecimal, CustomOrderInteger, UIDInteger, FormSize, FormLocation, Resolution, ViewString, VersionString)
            If FunctionFailed Then Throw New Exception("Function Failed")
            'Load Data
            LoadData(DataType.TextFile)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TryChangeSettingsDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TryChangeSettingsDataButton.Click
        Try
            ' The implicit conversions run in order, so a non-numeric entry throws after the
            ' earlier fields have already changed, and the refresh is skipped. CheckState converts
            ' Unchecked to False and both Checked and Indeterminate to True.
            UIDInteger = UIDTextBox.Text
            RunCounterDecimal = RunCounterDoubleTextBox.Text
            CustomOrderInteger = CustomOrderIntegerTextBox.Text
            MainFormRunCounter = MainFormRunCounterTextBox.Text
            IntroMessage = ShowIntroCheckBox.CheckState
            RefreshSettingsData(CurrentDataType)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Takes the same fields as Try Changes, and also the size and location that Try only previews.
    ''' </summary>
    Private Sub SaveSettingsDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Size and location are stored before Try Changes runs, so its refresh draws the
            ' saved-position rectangle from them. If only the location is non-numeric, the new
            ' size is already kept.
            FormSize = New Size(CInt(SizeXTextBox.Text), CInt(SizeYTextBox.Text))
            FormLocation = New Point(CInt(LocationXTextBox.Text), CInt(LocationYTextBox.Text))
            TryChangeSettingsDataButton_Click(sender, e)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SaveToMySettingsDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToMySettingsDataButton.Click
        'Main Settings
        My.Settings.ErrorString = ErrorString
        ' Only the fields written below go to My.Settings; ProcessString, ViewString and
        ' VersionString are not stored here.
        My.Settings.Comments = CommentsString
        My.Settings.Size = FormSize
        My.Settings.Location = FormLocation
        My.Settings.IDInteger = UIDInteger
        My.Settings.RunCounterDouble = RunCounterDecimal
        My.Settings.CustomOrderInteger = CustomOrderInteger
        My.Settings.MainFormRunCounter = MainFormRunCounter
        My.Settings.ShowIntroMessage = IntroMessage
        My.Settings.Save()

        ' The Model's current processes are gathered, then removed one by one, and DeletedList is
        ' cleared before NewProcessList is added, so the edited list replaces them instead of
        ' joining them.
        Dim TemporaryList As New List(Of ProcessClass)
        Model.ReturnProcessList(TemporaryList)
        'Clear current list
        Dim CurrentProcess As ProcessClass
        For Each CurrentProcess In TemporaryList
            Model.PermanentlyDeleteprocess(CurrentProcess)
        Next
        'Clear DeletedList
        Model.DeletedList.Clear()
        'Add processes from NewProcesses
        Dim TemporaryProcess As ProcessClass
        For Each TemporaryProcess In NewProcessList
            Model.AddProcess(TemporaryProcess, False)
        Next

        'Save All
        Model.SaveAll()
        'Refresh Data
        RefreshProcessData(CurrentDataType)
        ' Refreshes from the in-memory fields without reloading, so the controls show what was
        ' just saved.
        RefreshStringData(CurrentDataType)
        RefreshSettingsData(CurrentDataType)
    End Sub

    ''' <summary>
    ''' Every form except DialogForm is a VB default instance; DialogForm is built new on each
    ''' click, so Close or Focus acts on a fresh instance that was never shown. An unlisted name
    ''' ends the method, and an empty selection throws into the empty Catch.
    ''' </summary>
    Private Sub OpenCloseFormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenCloseFormButton.Click
        Try
            'Get Form From Selection
            Dim SelectedForm As Form
            Dim SelectedFormName As String = SelectFormComboBox.SelectedItem.ToString
            If SelectedFormName = "ExitForm" Then
                SelectedForm = ExitForm
            ElseIf SelectedFormName = "IntroMessageForm" Then
                SelectedForm = IntroMessageForm
            ElseIf SelectedFormName = "StartupForm" Then
                SelectedForm = StartupForm
            ElseIf SelectedFormName = "ErrorForm" Then
                SelectedForm = ErrorForm
            ElseIf SelectedFormName = "OverwriteLoadDataForm" Then
                SelectedForm = OverwriteLoadDataForm
            ElseIf SelectedFormName = "DialogForm" Then
                SelectedForm = New DialogForm("This is a test of the Dialog Form", "The title goes here", DialogForm.DialogType.OkInformation, False)
            ElseIf SelectedFormName = "AboutForm" Then
                SelectedForm = AboutForm
            ElseIf SelectedFormName = "ChangeLogForm" Then
                SelectedForm = ChangeLogForm
            ElseIf SelectedFormName = "HelpForm" Then
                SelectedForm = HelpForm
            ElseIf SelectedFormName = "WriteDataForm" Then
                SelectedForm = WriteDataForm
            ElseIf SelectedFormName = "ImportForm" Then
                SelectedForm = ImportForm
            ElseIf SelectedFormName = "ImportWebsiteForm" Then
                SelectedForm = ImportWebsiteForm
            ElseIf SelectedFormName = "ProgressBarForm" Then
                SelectedForm = ProgressBarForm
            ElseIf SelectedFormName = "RenameForm" Then
                SelectedForm = RenameForm
            ElseIf SelectedFormName = "MainForm" Then
                SelectedForm = MAINForm
            Else
                Exit Sub
            End If
            'Perform Action
            Dim SelectedFormAction As String = FormActionComboBox.SelectedItem.ToString
            ' Any other action text does nothing.
            If SelectedFormAction = "Open" Then
                SelectedForm.Show()
            ElseIf SelectedFormAction = "Close" Then
                SelectedForm.Close()
            ElseIf SelectedFormAction = "Focus" Then
                SelectedForm.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GenerateErrorMessageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateErrorMessageButton.Click
        Try
            ' The combo items came from Enum.GetNames when the form loaded, so Parse finds a
            ' matching member; with nothing selected the call throws and is ignored.
            Dim MessageToGenerate As InternalError = [Enum].Parse(GetType(InternalError), ErrorMessagesComboBox.SelectedItem.ToString)
            DisplayError(MessageToGenerate, "")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SaveToDataFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToDataFileButton.Click
        Try
            'Create List For Data File
            Dim DataList As New List(Of String)
            'Process List
            Dim TemporaryProcess As ProcessClass
            ' Six lines per process, in this order, including the Deleted flag that the editor
            ' does not show.
            For Each TemporaryProcess In NewProcessList
                DataList.Add(TemporaryProcess.ID.ToString)
                DataList.Add(TemporaryProcess.Name)
                DataList.Add(TemporaryProcess.Path)
                DataList.Add(TemporaryProcess.RunCounter.ToString)
                DataList.Add(TemporaryProcess.CustomOrder.ToString)
                DataList.Add(TemporaryProcess.Deleted.ToString)
            Next
            'ProcessList Break
            DataList.Add("[BREAK]")
            'ErrorCodeString
            DataList.Add(ErrorCodeString)
            'Breaker
            DataList.Add("[BREAK]")
            'AdditionalInformationString
            DataList.Add(AdditionalInformationString)
            'Breaker
            DataList.Add("[BREAK]")
            'DescriptionString
            DataList.Add(DescriptionString)
            'Breaker
            DataList.Add("[BREAK]")
            'ErrorString
            DataList.Add(ErrorString)
            'Breaker
            DataList.Add("[BREAK]")
            'CommentsString
            DataList.Add(CommentsString)
            'Breaker
            DataList.Add("[BREAK]")
            'RunCounterDecimal
            DataList.Add(RunCounterDecimal.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'CustomOrderInteger
            DataList.Add(CustomOrderInteger.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'UIDInteger
            DataList.Add(UIDInteger.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'MainFormRunCounter
            DataList.Add(MainFormRunCounter.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'FormSize.Width
            DataList.Add(FormSize.Width.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'FormSize.Height
            DataList.Add(FormSize.Height.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'FormLocation.X
            DataList.Add(FormLocation.X.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'FormLocation.Y
            DataList.Add(FormLocation.Y.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'Resolution.Width
            DataList.Add(Resolution.Width.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'Resolution.Height
            DataList.Add(Resolution.Height.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'ViewString
            DataList.Add(ViewString.ToString)
            'Breaker
            DataList.Add("[BREAK]")
            'VersionString
            DataList.Add(VersionString)
            'Breaker
            DataList.Add("[BREAK]")

            'Save Dialog
            Dim DialogResult As DialogResult = SFD.ShowDialog
            ' Cancel writes nothing, though the whole list has already been built.
            If Not DialogResult = Windows.Forms.DialogResult.Cancel Then
                'Generate FilePath And FileCreator
                Dim FilePath As String = SFD.FileName
                ' Each list entry becomes one line, so every [BREAK] marker is a line of its own
                ' and a value containing line breaks spreads over several lines.
                Dim FileCreator As New IO.StreamWriter(FilePath)
                'Print To File
                Dim CurrentString As String
                For Each CurrentString In DataList
                    FileCreator.WriteLine(CurrentString)
                Next
                'Save File
                FileCreator.Close()
                'Inform User Of Success
                Dim DialoForm As New DialogForm("Data File written to:" & vbNewLine & IO.Path.Combine(Application.StartupPath, FilePath), "Folder Organizer - Write Data File", DialogForm.DialogType.OkInformation, True)
                ' Path.Combine returns FileName unchanged when it is already rooted, as
                ' SaveFileDialog file names normally are.
                DialoForm.ShowDialog()
            End If
        Catch ex As Exception
            ' Any failure, from the dialog, the writer or the building of the list, is reported as
            ' InternalError.WriteData.
            DisplayError(InternalError.WriteData, "")
        End Try
    End Sub


End Class
