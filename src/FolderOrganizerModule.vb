' Holds the program's shared state: one Model, the current View, the ProcessList last shown, and
' the details of the last error. SetView picks a view class, marks the matching sort choice on
' MAINForm, and calls RefreshListView. RefreshListView rebuilds the view from the Model and fills
' ProcessImageList and ProcessListView side by side, so each item's image index matches its
' position. Failures are caught where they happen and passed to DisplayError, and GetErrorMessage
' later turns the recorded code into text. WriteAllDataToFile and ReadInDataFile share one line
' layout: process rows, then values each ended by a "[BREAK]" line.
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Runtime.InteropServices

Module FolderOrganizerModule

    'Default error message
    Private LineBreak As String = vbCrLf + vbCrLf
    ''' <summary>
    ''' Starts with LineBreak, so it can be appended straight after a message's last sentence and
    ''' still begin a new paragraph.
    ''' </summary>
    Private DefaultErrorMessage As String = LineBreak + "Please immediately use the write data button below, and provide any additional information you may have."

    'Others
    Public View As BaseViewClass
    ''' <summary>
    ''' The single model instance, created when the module loads; SetModel, SaveAll and all process
    ''' changes go through it.
    ''' </summary>
    Public Model As ModelClass = New ModelClass
    ''' <summary>
    ''' Holds processes in the current view's order as of the last RefreshListView, including rows
    ''' marked Deleted; ModifyProcess checks it for duplicate paths, so changes made since the last
    ''' refresh are not seen there.
    ''' </summary>
    Public ProcessList As New List(Of ProcessClass)
    Public isExit As Boolean = False
    Public HardShutdown As Boolean = False
    ''' <summary>
    ''' Set by DisplayError and read by GetErrorMessage, so it always names the most recent error
    ''' shown.
    ''' </summary>
    Public ErrorCode As InternalError
    ''' <summary>
    ''' Filled by GetErrorMessage; a code without a matching Case would leave the previous message
    ''' in place.
    ''' </summary>
    Public ErrorMessage As String = ""
    ''' <summary>
    ''' Only set at the end of GetErrorMessage; until then it is Nothing, which WriteAllDataToFile
    ''' writes as an empty line.
    ''' </summary>
    Public ErrorCodeString As String
    Public SpecialDirectory As Boolean = False
    Public Folder As String
    Public Form As FormType
    Public Abort As Boolean = False
    ''' <summary>
    ''' Set on every DisplayError call; it is used in the OpenProcessFileNotFound and SaveNameChange
    ''' messages and is written into the data file.
    ''' </summary>
    Public AdditionalInformation As String = ""
    Public Description As String = ""
    ''' <summary>
    ''' Written as the last value of the data file, where ReadInDataFile reads it back as value 16.
    ''' </summary>
    Public Version As String = "1.3.0.1"

    ''' <summary>
    ''' Calls the ErrorForm and provides it with information about the Error
    ''' </summary>
    ''' <param name="IError">InternalError</param>
    ''' <param name="OtherInformation">String</param>
    ''' <remarks></remarks>
    Sub DisplayError(ByVal IError As InternalError, Optional ByVal OtherInformation As String = "")
        ' The setting grows by one entry per error, e.g. "GetIconFromFile[BREAK]SetView[BREAK]";
        ' the markers sit inside one line, so ReadInDataFile, which compares whole lines with
        ' "[BREAK]", still reads the setting as one value.
        My.Settings.ErrorString = My.Settings.ErrorString + IError.ToString + "[BREAK]"
        ' Because the parameter defaults to "", a call without details clears whatever an earlier
        ' error left here.
        AdditionalInformation = OtherInformation
        ErrorCode = IError
        ' ShowDialog blocks until the form closes, so both fields above must be set first.
        ERRORFORM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Counts only icons GetFileIcon added successfully; URL icons are not counted, and nothing
    ''' here resets it.
    ''' </summary>
    Public FileIconCount As Integer = 0

    ''' <summary>
    ''' Gets the icon of an item and adds it to the list of icons
    ''' </summary>
    ''' <param name="ImageList">ImageList</param>
    ''' <param name="FilePath">String</param>
    ''' <remarks></remarks>
    Public Sub GetFileIcon(ByVal FilePath As String, ByVal ImageList As ImageList)
        ' If anything in this block fails, the GetIconFromFile error is shown and no image is
        ' added for this call.
        Try
            Dim fileIcon As Icon
            Dim myFileInfo As New SHFILEINFO

            'Just sets up this String is "\0\0........" (259 times in this case, more are thrown for the unicode possibility when adding a string longer than 259 characters, won't happen in this case though.
            myFileInfo.szDisplayName = New String(Chr(0), 260)
            myFileInfo.szTypeName = New String(Chr(0), 80)

            ' The flags come to 256 Or 1 = 257, which asks for a small icon handle; the return
            ' value is ignored, and success is judged by whether hIcon was filled.
            SHGetFileInfo(FilePath, _
            0, myFileInfo, Marshal.SizeOf(myFileInfo), _
            SHGFI_ICON Or SHGFI_SMALLICON)
            Try
                ' When the shell gives no handle, hIcon stays at zero, Icon.FromHandle throws, and
                ' the error icon is used in its place.
                fileIcon = Icon.FromHandle(myFileInfo.hIcon)
            Catch ex As Exception
                fileIcon = SystemIcons.Error
            End Try
            ImageList.Images.Add(fileIcon)
            ' The image list keeps its own copy, so the shell's icon handle is destroyed here.
            If myFileInfo.hIcon <> IntPtr.Zero Then DestroyIcon(myFileInfo.hIcon)
            ' Reached only after the image has been added and the handle released.
            FileIconCount += 1
        Catch ex As Exception
            DisplayError(InternalError.GetIconFromFile)
        End Try
    End Sub

    ''' <summary>
    ''' Gets a website icon and adds it to the list of icons
    ''' </summary>
    ''' <param name="URL">Uri</param>
    ''' <param name="ImageList">ImageList</param>
    ''' <remarks></remarks>
    Public Sub GetURLIcon(ByVal URL As Uri, ByVal ImageList As ImageList)
        Try
            ' Only DNS host names are fetched; IP address hosts and other host types get the
            ' default image without any request.
            If URL.HostNameType = UriHostNameType.Dns Then
                ' Always uses http and the site root, dropping the original scheme, port and path,
                ' so only the host part of the URL matters.
                Dim value As String = "http://" + URL.Host + "/favicon.ico"
                Dim req As WebRequest = WebRequest.Create(value)
                ' This is a blocking request on the calling thread. RefreshListView makes one per
                ' URL row, so a refresh waits on every site.
                ' The response, and with it its stream and connection, is closed once the icon is read.
                Using response As HttpWebResponse = CType(req.GetResponse, HttpWebResponse)
                    Dim stream As Stream = response.GetResponseStream
                    ' Image.FromStream fails on data it cannot decode; that throws into the Catch,
                    ' which adds the default image.
                    ImageList.Images.Add(System.Drawing.Image.FromStream(stream))
                End Using
            Else
                ' Index 1 of MAINForm.DefaultImageList is used as the placeholder for every URL
                ' whose icon cannot be fetched.
                ImageList.Images.Add(MAINForm.DefaultImageList.Images(1))
            End If
        Catch ex As Exception
            ' Any failure, whether network, response or decoding, still adds one image, so a
            ' failed fetch takes up a slot like a successful one.
            ImageList.Images.Add(MAINForm.DefaultImageList.Images(1))
        End Try
    End Sub

    ''' <summary>
    ''' Modifies the view based off of the ViewModification
    ''' </summary>
    ''' <param name="NewView">ViewModification</param>
    ''' <remarks></remarks>
    Public Sub SetView(ByVal NewView As ViewModification)
        Try
            ' Each case passes CheckSort five flags with a single True whose position follows the
            ' view: Standard first, Frequency second, Alphabetical third, FileType fourth, Custom
            ' fifth.
            Select Case NewView
                Case ViewModification.AlphabeticalViewClass
                    View = New AlphabeticalViewClass
                    MAINForm.CheckSort(False, False, True, False, False)
                Case ViewModification.FrequencyViewClass
                    View = New FrequencyViewClass
                    MAINForm.CheckSort(False, True, False, False, False)
                Case ViewModification.FileTypeViewClass
                    View = New FileTypeViewClass
                    MAINForm.CheckSort(False, False, False, True, False)
                Case ViewModification.CustomViewClass
                    View = New CustomViewClass
                    MAINForm.CheckSort(False, False, False, False, True)
                ' Also taken by any Byte value outside the named members.
                Case Else
                    View = New StandardViewClass
                    MAINForm.CheckSort(True, False, False, False, False)
            End Select
            ' A new view holds no data until SetModel runs, which RefreshListView does; without
            ' this call the list would keep showing the old view.
            RefreshListView()
        Catch ex As Exception
            ' Also reached when RefreshListView fails in a way its own handlers do not catch.
            DisplayError(InternalError.SetView)
        End Try
    End Sub

    ''' <summary>
    ''' Relists the process list
    ''' </summary>
    ''' <remarks></remarks>
    Sub RefreshListView()
        Try
            ' The images, the list view items and ProcessList are cleared together, so image
            ' indices restart at 0 in step with the new items.
            MAINForm.ProcessImageList.Images.Clear()
            MAINForm.ProcessListView.Items.Clear()
            ProcessList.Clear()
            ' Rebuilds the view's own list from the Model before its count and items are read.
            View.SetModel(Model)
            ' Copies the view's order into ProcessList, deleted rows included; the display loop
            ' below filters them.
            For i = 0 To View.NumberOfProcesses - 1
                ProcessList.Add(View.GetProcessAtIndex(i))
            Next
            For Each row In ProcessList
                If row.Deleted = True Then
                End If
            Next
            Try
                ' Counts only displayed rows, because each displayed row adds exactly one image to
                ' ProcessImageList before its item is added.
                Dim index As Integer = 0
                For Each Row In ProcessList
                    ' Deleted rows get neither an icon nor an item, so they take no image index.
                    If Row.Deleted = False Then
                        If isURL(Row.Path) = True Then
                            Try
                                Dim URL As New Uri(Row.Path)
                                GetURLIcon(URL, MAINForm.ProcessImageList)
                            Catch ex As Exception
                                MAINForm.ProcessImageList.Images.Add(MAINForm.DefaultImageList.Images(1))
                            End Try
                        Else
                            GetFileIcon(Row.Path, MAINForm.ProcessImageList)
                        End If
                        ' The item uses the image added just above for this row at position index.
                        MAINForm.ProcessListView.Items.Add(Row.Name, index)
                        index += 1
                    End If
                Next
            Catch ex As Exception
                ' This inner handler keeps icon and item failures apart from failures in clearing
                ' or rebuilding the view, which go to the outer handler.
                DisplayError(InternalError.RefreshListViewGetIcon)
            End Try
        Catch ex As Exception
            DisplayError(InternalError.RefreshListView)
        End Try
    End Sub

    ''' <summary>
    ''' Uses RegEx to verify if a file is a URL format
    ''' </summary>
    ''' <param name="URL">String</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Function isURL(ByVal URL As String) As Boolean
        Return Regex.IsMatch(URL, "^((https?:\/\/|www\.|na\.|us\.|eu\.)([-\w\.]+)+(:\d+)?(\/([\w\/_\.]*(\?\S+)?)?)?)")
    End Function

    ''' <summary>
    ''' Trims a URL to retrieve only the host (Used when renaming)
    ''' </summary>
    ''' <param name="URL">String</param>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Function TrimUrl(ByVal URL As String) As String
        ' Starts as the input, so on any failure the unchanged input is returned after the error
        ' is shown.
        Dim FinalURL As String = URL
        Try
            Dim ArrayOfStrings() As String = Split(URL, "/")
            ' Substring(0, 4) throws for input shorter than four characters, which lands in the
            ' Catch.
            If URL.Substring(0, 4) = "http" Then
                If URL.Contains("/") = True Then
                    FinalURL = ArrayOfStrings(2)
                End If
            Else
                FinalURL = ArrayOfStrings(0)
            End If
        Catch ex As Exception
            DisplayError(InternalError.TrimURL)
        End Try
        Return FinalURL
    End Function

    ''' <summary>
    ''' Changes the view based off of a string
    ''' </summary>
    ''' <param name="View">String</param>
    ''' <remarks></remarks>
    Sub FindViewFromString(ByVal View As String)
        Try
            ' Enum.Parse is case-sensitive here and also accepts numbers: "2" gives
            ' FileTypeViewClass, while an undefined number such as "7" parses without error and
            ' falls to SetView's Case Else.
            SetView(CType(System.Enum.Parse(GetType(ViewModification), View), ViewModification))
        Catch ex As Exception
            ' An empty, Nothing or unknown name throws in Parse, so the standard view is used.
            SetView(ViewModification.StandardViewClass)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the Model and the users Settings
    ''' </summary>
    ''' <remarks></remarks>
    Sub SaveAll()
        Try
            ' The model is saved first; if that throws, none of the settings below are updated.
            Model.SaveAll()
            My.Settings.Size = MAINForm.Size
            My.Settings.Location = MAINForm.Location
            ' Stores the view's ToString text, which is the form FindViewFromString parses when
            ' the view is restored.
            My.Settings.View = View.ToString
        Catch ex As Exception
            DisplayError(InternalError.SaveAll)
        End Try
    End Sub

    ''' <summary>
    ''' Adds, Deletes or Modifies through the Model based off of the ProcessModification
    ''' </summary>
    ''' <param name="Modification">ProcessModification</param>
    ''' <param name="Process">ProcessClass</param>
    ''' <param name="NewName">String</param>
    ''' <param name="NewPath">String</param>
    ''' <param name="RunCounterIncrease">Integer</param>
    ''' <param name="NewCustomOrder">Integer</param>
    ''' <remarks></remarks>
    Public Sub ModifyProcess(ByVal Modification As ProcessModification, ByVal Process As ProcessClass, Optional ByVal NewName As String = "", Optional ByVal NewPath As String = "", Optional ByVal RunCounterIncrease As Integer = 0, Optional ByVal NewCustomOrder As Integer = -1)
        Try
            Select Case Modification
                Case ProcessModification.Add
                    ' Adding is skipped silently when any row of the last refresh has exactly the
                    ' same path, including rows marked Deleted.
                    For Each row In ProcessList
                        If row.Path = Process.Path Then
                            Exit Sub
                        End If
                    Next
                    Model.AddProcess(Process, True)
                Case ProcessModification.Delete
                    Model.DeleteProcess(Process)
                Case ProcessModification.Edit
                    Model.ModifyProcess(NewName, NewPath, RunCounterIncrease, NewCustomOrder, False)
                Case ProcessModification.Restore
                    ' Restore works by path, through the model's deleted list rather than the
                    ' Process object itself.
                    CheckDeletedList(Process.Path)
            End Select

        Catch ex As Exception
            DisplayError(InternalError.ModifyProcess)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the deleted list inside the model for a process
    ''' </summary>
    ''' <param name="Path">String</param>
    ''' <remarks></remarks>
    Sub CheckDeletedList(ByVal Path As String)
        Try
            ' Only a row that has the same path and is still flagged Deleted leads to a restore;
            ' other matches are passed over.
            For Each row In Model.DeletedList
                If row.Path = Path Then
                    If row.Deleted = True Then
                        ' RestoreProcess restores every match and changes the list, so the loop ends.
                        Model.RestoreProcess(Path)
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
            DisplayError(InternalError.CheckDeletedList)
        End Try
    End Sub

    ''' <summary>
    ''' InternalError to an error message
    ''' </summary>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Function GetErrorMessage() As String
        ' Every InternalError member has its own Case; a member added later without one would keep
        ' the previous ErrorMessage.
        Select Case ErrorCode
            Case InternalError.DefaultError
                ErrorMessage = "Oops!  It looks like you have found a bug!  This is the default error message.  It should never appear." + DefaultErrorMessage
            Case InternalError.GetIconFromFile
                ErrorMessage = "An error occurred while attempting to get the icon from a file." + LineBreak + "Please make sure that all file paths exist."
            Case InternalError.ModifyProcess
                ErrorMessage = "An error occurred while attempting to modify a process's data." + DefaultErrorMessage
            Case InternalError.RefreshListViewGetIcon
                ' RefreshListViewGetIcon and RefreshListView give the same text; only
                ' ErrorCodeString tells them apart.
                ErrorMessage = "An error occurred while attempting to refresh the Process List.  If this is your first time ecountering this error, please press F5 to refresh the Process List." + LineBreak + "If this is not your first time encountering this error:" + DefaultErrorMessage
            Case InternalError.RefreshListView
                ErrorMessage = "An error occurred while attempting to refresh the Process List.  If this is your first time ecountering this error, please press F5 to refresh the Process List." + LineBreak + "If this is not your first time encountering this error:" + DefaultErrorMessage
            Case InternalError.TrimURL
                ErrorMessage = "An error occurred while attempting to generating a default name for the URL you attempted to add.  Please verify that you are attempting to add a real website."
            Case InternalError.NewProcessSetRunCounter
                ErrorMessage = "An error occurred while attempting to prepare data for a new Process." + DefaultErrorMessage
            Case InternalError.MainFormExit
                ErrorMessage = "An error occurred while attempting to save your data and exit." + DefaultErrorMessage
            Case InternalError.MainFormLoad
                ErrorMessage = "An error occurred while attempting to load your data." + DefaultErrorMessage
            Case InternalError.DropURL
                ErrorMessage = "An error occurred while attempting to validate and add the dropped URL string into data." + DefaultErrorMessage
            Case InternalError.DropFiles
                ErrorMessage = "An error occurred while attempting to add the dropped file(s) into data." + DefaultErrorMessage
            Case InternalError.DropListViewItem
                ErrorMessage = "An error occurred while attempting to change the order your processes." + LineBreak + "If you were not trying to change the order of your processes then:" + DefaultErrorMessage
            Case InternalError.DragDrop
                ErrorMessage = "An error occured while attempting to drop data onto the Process List." + DefaultErrorMessage
            Case InternalError.OpenProcessFileNotFound
                ' One of only two messages that include AdditionalInformation, the path set by
                ' DisplayError.
                ErrorMessage = "An error occurred while attempting to open:" + LineBreak + AdditionalInformation + LineBreak + "Please verify that the path exists before attempting to open a file or website."
            Case InternalError.OpenProcess
                ErrorMessage = "An internal error occured." + DefaultErrorMessage
            Case InternalError.DeleteSelected
                ErrorMessage = "An error occurred while attempting to delete the selected item(s)." + DefaultErrorMessage
            Case InternalError.ExitToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to load the confirm-exit form." + DefaultErrorMessage
            Case InternalError.SelectAll
                ErrorMessage = "An error occurred while attempting to Select All Items.  If this is your first time ecountering this error, please press F5 to refresh the Process List." + LineBreak + "If this is not your first time encountering this error:" + DefaultErrorMessage
            Case InternalError.DeleteAll
                ErrorMessage = "An error occurred while attempting to delete all items." + DefaultErrorMessage
            Case InternalError.RenameSelected
                ErrorMessage = "An error occurred while attempting to rename the selected item." + DefaultErrorMessage
            Case InternalError.ImportChooseFolder
                ErrorMessage = "An error occurred while attempting to gather information about the selected folder." + DefaultErrorMessage
            Case InternalError.ImportWebsite
                ErrorMessage = "An error occurred while attempting to display the Import Website Form." + DefaultErrorMessage
            Case InternalError.AutoSaveBackupData
                ErrorMessage = "An error occurred while attempting to save your data and create a backup of your data." + DefaultErrorMessage
            Case InternalError.AutoSizeForm
                ErrorMessage = "An error occurred while attempting to calculate the new size of the form." + DefaultErrorMessage
            Case InternalError.OverwriteData
                ErrorMessage = "An error occurred while attempting to overwrite data.  This is most likely caused by an invalid overwrite data file."
            Case InternalError.LoadData
                ErrorMessage = "An error occurred while attempting to load additional data.  This is most likely caused by an invalid data file."
            Case InternalError.WriteData
                ErrorMessage = "An error occurred while attempting to write your data to a text file." + DefaultErrorMessage
            Case InternalError.ImportFindAllFiles
                ErrorMessage = "An error occurred while attempting to populate the import list." + DefaultErrorMessage
            Case InternalError.ImportFormLoad
                ErrorMessage = "An error occurred while attempting to populate the import list." + DefaultErrorMessage
            Case InternalError.ImportFiles
                ErrorMessage = "An error occurred while attempting to import the checked files to data." + DefaultErrorMessage
            Case InternalError.RenameFormLoad
                ErrorMessage = "An error occurred while attempting to retrieve Process data information." + DefaultErrorMessage
            Case InternalError.SaveNameChange
                ErrorMessage = "An error occurred while attempting to save the changes made to:" + LineBreak + AdditionalInformation + DefaultErrorMessage
            Case InternalError.MainFormSizeChanged
                ErrorMessage = "An error occurred while attempting changing the size of the Main Form." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.SetView
                ErrorMessage = "An error occurred while attempting to change the current sort method." + DefaultErrorMessage
            Case InternalError.ModelSaveAll
                ErrorMessage = "An error occurred while attempting to save your data." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.SaveAll
                ErrorMessage = "An error occurred while attempting to save your data." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.ChangeLogToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to display the Change Log." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.HelpToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to display the Help Information." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.AboutToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to display the About Information." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.WriteDataToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to display the Write Data Form." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.OverwriteDataToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to display the Overwrite Data Form." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.LoadDataToolStripMenuItem
                ErrorMessage = "An error occurred while attempting to display the Load Data Form." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.CheckDeletedList
                ErrorMessage = "An error occurred while attempting to check if a process already exists." + LineBreak + "This error should never occur." + DefaultErrorMessage
            Case InternalError.ReadInDataFile
                ErrorMessage = "An error occurred while attempting to read a data file." + LineBreak + "This error is most likely caused by an invalid data file."
            Case InternalError.HardShutdown
                ErrorMessage = "An error occurred while attempting to exit." + LineBreak + "This error should never occur." + DefaultErrorMessage
        End Select
        ' Updated on every call, so the data file written afterwards names the last error that was
        ' turned into text.
        ErrorCodeString = ErrorCode.ToString
        Return ErrorMessage
    End Function

    ''' <summary>
    ''' Writes All Data to a file and saves that file
    ''' </summary>
    ''' <param name="TextFileName">String</param>
    ''' <remarks></remarks>
    Sub WriteAllDataToFile(ByVal TextFileName As String)
        Try
            Dim ListOfProcesses As New List(Of ProcessClass)
            Dim ListOfInstructions As New List(Of String)
            ' Model.ReturnProcessList fills the list it is given.
            Model.ReturnProcessList(ListOfProcesses)
            ' Six lines per process, in the order ID, Name, Path, RunCounter, CustomOrder,
            ' Deleted, which ReadInDataFile reads back by offsets 0 to 5; this works only while
            ' each name and path fits on one line.
            For Each Row In ListOfProcesses
                ListOfInstructions.Add(Row.ID.ToString)
                ListOfInstructions.Add(Row.Name)
                ListOfInstructions.Add(Row.Path)
                ListOfInstructions.Add(Row.RunCounter.ToString)
                ListOfInstructions.Add(Row.CustomOrder.ToString)
                ListOfInstructions.Add(Row.Deleted.ToString)
            Next
            ' This line both ends the process rows and starts the values; with no processes the
            ' file begins with it, and ReadInDataFile then reads no rows.
            ListOfInstructions.Add("[BREAK]")
            ' From here each value is followed by its own "[BREAK]" line, 17 values in all, which
            ' ReadInDataFile reads as values 0 to 16 in this order.
            ListOfInstructions.Add(ErrorCodeString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(AdditionalInformation)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(Description)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.ErrorString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.Comments)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.RunCounterDouble.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.CustomOrderInteger.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.IDInteger.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.MainFormRunCounter.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.Size.Width.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.Size.Height.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.Location.X.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(My.Settings.Location.Y.ToString)
            ListOfInstructions.Add("[BREAK]")
            ' Widths and heights are summed separately, so two 1920 by 1080 screens side by side
            ' give 3840 by 2160, whatever their arrangement.
            Dim screens() As Screen = Screen.AllScreens
            Dim allScreens As New Size
            For Each currentScreen As Screen In screens
                allScreens.Width += currentScreen.Bounds.Width
                allScreens.Height += currentScreen.Bounds.Height
            Next
            ListOfInstructions.Add(allScreens.Width.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(allScreens.Height.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(View.ToString)
            ListOfInstructions.Add("[BREAK]")
            ListOfInstructions.Add(Version)
            ListOfInstructions.Add("[BREAK]")
            ' A file that already exists is overwritten.
            Dim writer As StreamWriter = New StreamWriter(TextFileName)
            For Each Row In ListOfInstructions
                writer.WriteLine(Row)
            Next
            ' Closing flushes the buffered lines, so the file is complete before the dialog
            ' reports it.
            writer.Close()
            ' Path.Combine returns TextFileName unchanged when it is already an absolute path.
            Dim MyDialog As New DialogForm("Data File written to:" + vbCrLf + Path.Combine(Application.StartupPath, TextFileName), "Folder Organizer - Write Data File", DialogForm.DialogType.OkInformation, True)
            MyDialog.ShowDialog()
        Catch ex As Exception
            DisplayError(InternalError.WriteData)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a data file in the layout that WriteAllDataToFile writes, and fills the list and values
    ''' given. Nothing is changed when the file cannot be read or converted.
    ''' </summary>
    ''' <param name="FileName">String</param>
    ''' <param name="Failed">Set to True when the file cannot be read</param>
    ''' <param name="ProcessList">The list the file's processes are added to</param>
    ''' <remarks></remarks>
    Sub ReadInDataFile(ByVal FileName As String, ByRef Failed As Boolean, ByVal ProcessList As List(Of ProcessClass), ByRef ErrorCode As String, ByRef AdditionalInformation As String, ByRef Description As String, ByRef ErrorString As String, ByRef Comments As String, ByRef MainFormRunCounter As Integer, ByRef RunCounterDouble As Decimal, ByRef CustomOrderInteger As Integer, ByRef IDInteger As Integer, ByRef Size As Size, ByRef Location As Point, ByRef Resolution As Size, ByRef View As String, ByRef Version As String)
        Try
            ' ReadAllLines splits on CR, LF or CRLF, so values written across several lines come
            ' back as separate lines.
            Dim Lines() As String = File.ReadAllLines(FileName)
            Dim Index As Integer = 0
            ' Six lines a process until the first "[BREAK]" line.
            Dim NewProcessList As New List(Of ProcessClass)
            ' A file with no "[BREAK]" line runs past the end of Lines, which throws and marks the
            ' read as failed.
            Do While Lines(Index) <> "[BREAK]"
                Dim NewProcess As New ProcessClass
                NewProcess.ID = CInt(Lines(Index))
                NewProcess.Name = Lines(Index + 1)
                NewProcess.Path = Lines(Index + 2)
                NewProcess.RunCounter = CDec(Lines(Index + 3))
                NewProcess.CustomOrder = CInt(Lines(Index + 4))
                ' CBool accepts the "True" and "False" text that Boolean.ToString wrote.
                NewProcess.Deleted = CBool(Lines(Index + 5))
                NewProcessList.Add(NewProcess)
                Index += 6
            Loop
            ' Each later value ends at its own "[BREAK]" line; a description or comment may take
            ' several lines.
            Dim Values As New List(Of String)
            ' Holds the lines of the value being read until its "[BREAK]" line ends it.
            Dim ValueLines As New List(Of String)
            ' The same Index carries on, and its start value is taken once, so scanning begins
            ' just after the first "[BREAK]"; lines after the last "[BREAK]" never become a value.
            For Index = Index + 1 To Lines.Length - 1
                If Lines(Index) = "[BREAK]" Then
                    ' Joining with vbCrLf gives a multi-line Description or Comments its line
                    ' breaks back.
                    Values.Add(String.Join(vbCrLf, ValueLines))
                    ValueLines.Clear()
                Else
                    ValueLines.Add(Lines(Index))
                End If
            Next
            ' Every value is converted before any is handed back.
            Dim NewRunCounterDouble As Decimal = CDec(Values(5))
            Dim NewCustomOrderInteger As Integer = CInt(Values(6))
            Dim NewIDInteger As Integer = CInt(Values(7))
            Dim NewMainFormRunCounter As Integer = CInt(Values(8))
            Dim NewSize As New Size(CInt(Values(9)), CInt(Values(10)))
            Dim NewLocation As New Point(CInt(Values(11)), CInt(Values(12)))
            Dim NewResolution As New Size(CInt(Values(13)), CInt(Values(14)))
            Dim NewVersion As String = Values(16)
            ' These names are the ByRef parameters, which hide the module fields of the same
            ' names, so the module's ErrorCode, AdditionalInformation and Description stay as they
            ' were.
            ErrorCode = Values(0)
            AdditionalInformation = Values(1)
            Description = Values(2)
            ErrorString = Values(3)
            Comments = Values(4)
            RunCounterDouble = NewRunCounterDouble
            CustomOrderInteger = NewCustomOrderInteger
            IDInteger = NewIDInteger
            MainFormRunCounter = NewMainFormRunCounter
            Size = NewSize
            Location = NewLocation
            Resolution = NewResolution
            View = Values(15)
            Version = NewVersion
            ' Processes are added last, and only after every value has converted; the list is not
            ' cleared, so they join whatever the caller's list already holds.
            ProcessList.AddRange(NewProcessList)
        Catch ex As Exception
            ' Failed is only ever set to True, never reset, so the caller has to pass it in as
            ' False.
            Failed = True
            DisplayError(InternalError.ReadInDataFile)
        End Try
    End Sub

    ''' <summary>
    ''' Filled by SHGetFileInfo; of its fields, only hIcon is read in this module.
    ''' </summary>
    Structure SHFILEINFO
        Public hIcon As IntPtr ' : icon
        Public iIcon As Integer ' : index of icon
        Public dwAttributes As Integer ' : SFGAO_ flags
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=260)> Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=80)> Public szTypeName As String
    End Structure

    '
    ' Declare
    '
    Declare Auto Function SHGetFileInfo Lib "shell32.dll" Alias "SHGetFileInfo" ( _
    ByVal pszPath As String, _
    ByVal dwFileAttributes As Integer, _
    ByRef psfi As SHFILEINFO, _
    ByVal cbFileInfo As Integer, _
    ByVal uFlags As Integer) _
    As IntPtr

    ''' <summary>
    ''' Frees an icon handle that SHGetFileInfo returned, once the image list holds its own copy.
    ''' </summary>
    Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean

    '
    ' Constant
    ' To use the larger icon, the "SHGFI_SMALLICON" attribute is deleted
    '
    Const SHGFI_ICON = 256
    Const SHGFI_SMALLICON = 1
    ''' <summary>
    ''' Large icons are the default size when the small flag is absent, which is why this value is 0
    ''' and adds nothing when combined with Or.
    ''' </summary>
    Const SHGFI_LARGEICON = 0

    ''' <summary>
    ''' Views usable
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum ViewModification As Byte
        ''' <summary>
        ''' The member names are the strings FindViewFromString parses; the values run 0 to 4 in
        ''' this order, so reordering changes what a numeric string selects.
        ''' </summary>
        AlphabeticalViewClass
        CustomViewClass
        FileTypeViewClass
        FrequencyViewClass
        StandardViewClass
    End Enum

    ''' <summary>
    ''' ProcessModification's usable
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum ProcessModification As Byte
        ''' <summary>
        ''' Each member is handled by one Case in ModifyProcess.
        ''' </summary>
        Add
        Delete
        Edit
        Restore
    End Enum

    ''' <summary>
    ''' Errors usable
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum InternalError As Byte
        ''' <summary>
        ''' DisplayError stores each member's name in ErrorString through ToString, so renaming a
        ''' member changes the text saved from then on.
        ''' </summary>
        DefaultError
        GetIconFromFile
        ModifyProcess
        RefreshListViewGetIcon
        RefreshListView
        TrimURL
        NewProcessSetRunCounter
        MainFormExit
        MainFormLoad
        DropURL
        DropFiles
        DropListViewItem
        DragDrop
        OpenProcessFileNotFound
        OpenProcess
        DeleteSelected
        ExitToolStripMenuItem
        SelectAll
        DeleteAll
        RenameSelected
        ImportChooseFolder
        ImportWebsite
        AutoSaveBackupData
        AutoSizeForm
        OverwriteData
        LoadData
        WriteData
        ImportFindAllFiles
        ImportFormLoad
        ImportFiles
        RenameFormLoad
        SaveNameChange
        MainFormSizeChanged
        SetView
        ModelSaveAll
        SaveAll
        ChangeLogToolStripMenuItem
        HelpToolStripMenuItem
        AboutToolStripMenuItem
        WriteDataToolStripMenuItem
        OverwriteDataToolStripMenuItem
        LoadDataToolStripMenuItem
        CheckDeletedList
        ReadInDataFile
        HardShutdown
    End Enum

    ''' <summary>
    ''' Types of forms
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum FormType As Byte
        Overwrite
        Load
    End Enum

End Module
