Imports Microsoft.VisualBasic.FileIO
Imports System.Collections.ObjectModel
Imports System.IO

Public Class ImportForm
    Private TotalList As New List(Of String)   'Defines a list containing a list of all files in the root folder.
    Private NodeList As New List(Of String)    'Defines a lollection of all files and folders to be put into the tree.
    Private CheckList As New List(Of String)   'Defines a list containing  a list of all checked items.
    Private SearchList As New List(Of String)  'Defines a list of files or folders in the tree that matches the search filter
    Private ImportList As New List(Of String)  'Defines a list containing the all checked files/folders that will be imported to ListView.
    ''' <summary>
    ''' Starts True while the hidden checkbox starts unchecked, so cascading is on by default.
    ''' </summary>
    Private CheckSubFolders As Boolean = True
    Private Time As Long

    ''' <summary>
    ''' Lists All the Files and folders recurively into a list. 
    ''' </summary>
    ''' <param name="FilesFound">A list of items that are found inside the starting folder.</param>
    ''' <param name="startFilePath">The starting folder that is being listed.</param>
    ''' <param name="baseNode">Used to reference a node in the tree if it is being looked at.</param>
    ''' <param name="DeepSearch">If this function needs to list sub folders or items as well.  Set to false by default.</param>
    ''' <param name="DeepSearchRoot">If deep searching, set to the folder that is being found.</param>
    ''' <param name="SearchString">Set to "" by default.</param>
    Private Sub FindAllFiles(ByVal FilesFound As System.Collections.Generic.List(Of String), ByVal startFilePath As String, ByVal baseNode As Integer, Optional ByVal DeepSearch As Boolean = False, Optional ByVal DeepSearchRoot As String = "", Optional ByVal SearchString As String = "")
        ' Whole seconds of the clock, which run on across hours and days. It is compared with
        ' Time, which the caller sets the same way.
        Dim LoopStartTime As Long = System.DateTime.Now.Ticks \ TimeSpan.TicksPerSecond

        ' Once Abort is set, every later call exits here at once. The caller resets it and shows
        ' the timeout dialog.
        If LoopStartTime >= Time + 60 Then
            Abort = True
            Exit Sub
        End If

        ' Lets the progress form repaint during the recursive scan. Other queued UI events can
        ' also run here.
        Application.DoEvents()

        'Checks to see if this function is being called to search a sub folder.
        If DeepSearchRoot = "" Then
            ' The node key is the full path, so Nodes.Find can locate this folder when its
            ' subfolders are scanned.
            ImportTreeView.Nodes.Add(startFilePath, Path.GetFileNameWithoutExtension(startFilePath))
        Else
            Dim Node As TreeNode() = ImportTreeView.Nodes.Find(DeepSearchRoot, True) 'Gets the node that indicates the folder that will be searched.
            Node(0).Nodes.Add(startFilePath, Path.GetFileNameWithoutExtension(startFilePath))
            ' Files found from here on go under this folder's node, not its parent's.
            DeepSearchRoot = startFilePath
        End If

        Try
            'To speed up the process it first tries to find any sub folders, if that fails it searches for files.
            Dim JunkList As ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetDirectories("C:") 'This list is junk and C is used to get a junk list from.
            Dim FilesInFolder As ReadOnlyCollection(Of String)
            Dim IsFile As Boolean = True

            Try
                FilesInFolder = My.Computer.FileSystem.GetFiles(startFilePath & "\", FileIO.SearchOption.SearchTopLevelOnly)
            Catch ex As Exception
                IsFile = False
                FilesInFolder = JunkList
            End Try

            'Gets the number of files in the folder that is being searched.
            If IsFile = True Then
                If FilesInFolder.Count <> 0 Then
                    For Each FILE As String In FilesInFolder
                        FilesFound.Add(FILE)
                        ' FilesFound is the NodeList field in every call shown, so each call moves
                        ' the file just added into TotalList and the tree.
                        AddToNode(baseNode, DeepSearchRoot, startFilePath)
                    Next
                End If
            End If

            Dim IsDirectory As Boolean = True
            Dim DirectoriesFound As ReadOnlyCollection(Of String)

            Try
                DirectoriesFound = My.Computer.FileSystem.GetDirectories(startFilePath & "\", FileIO.SearchOption.SearchTopLevelOnly)
            Catch ex As Exception
                IsDirectory = False
                DirectoriesFound = JunkList
            End Try

            'Gets all the sub files and folders in the current folder.
            If IsDirectory = True Then
                If DirectoriesFound.Count <> 0 Then
                    For Each DIRECTORY As String In DirectoriesFound 'Recurily calls itself for each sub folder to display all sub files and folders.
                        If DeepSearch = True Then
                            ' startFilePath is passed as the root because its node was added above
                            ' before recursing, so Find in the child call succeeds.
                            FindAllFiles(FilesFound, DIRECTORY, baseNode, True, startFilePath)
                        Else
                            FilesFound.Add(DIRECTORY)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            DisplayError(InternalError.ImportFindAllFiles, "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds all items that will be displayed to the node table then adds them to the tree.
    ''' </summary>
    ''' <param name="Node">The node that indicates the folder that is currently being looked at.</param>
    ''' <param name="DeepSearchRoot">Indicates which folder that is being searched.</param>
    Private Sub AddToNode(ByVal Node As Integer, Optional ByVal DeepSearchRoot As String = "", Optional ByVal StartFilePath As String = "")
        For Each File As String In NodeList
            TotalList.Add(File)
        Next

        For Each File As String In NodeList
            ' Only this exact lowercase name is hidden from the tree. TotalList still receives it.
            If Path.GetFileName(File) = "desktop.ini" Then
            Else
                If DeepSearchRoot = "" Then
                    ImportTreeView.Nodes.Item(Node).Nodes.Add(File, Path.GetFileName(File))
                Else
                    Dim TreNode As TreeNode() = ImportTreeView.Nodes.Find(DeepSearchRoot, True)
                    TreNode(0).Nodes.Add(File, Path.GetFileName(File))
                End If
            End If
        Next
        NodeList.Clear()
    End Sub
  
    ''' <summary>
    ''' Happens when the user closes the form.  Returns special directory variable to False and enables main form module options.
    ''' </summary>
    ''' <remarks>Is called whether the user clicks to X to close the form, bypassing the cancel button.</remarks>
    Private Sub ImportForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing runs for every close, including Me.Close after an import or a cancel.
        SpecialDirectory = False
        MAINForm.FilesToolStripMenuItem.Enabled = True
        MAINForm.FolderToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Does different things depending on the special directory variable.
    ''' </summary>
    ''' <remarks>If the variable is true then a special folder is being imported, otherwise it loads the default.</remarks>
    Private Sub ImportForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ImportTreeView.Nodes.Clear()
            MAINForm.Cursor = Cursors.WaitCursor
            ProgressBarForm.Show()
            Application.DoEvents()

            ' One baseline covers all six scans, so the 60-second budget is shared, not per
            ' folder.
            Time = System.DateTime.Now.Ticks \ TimeSpan.TicksPerSecond

            If SpecialDirectory = True Then
                FindAllFiles(NodeList, Folder, 0, True)
            Else
                ' baseNode must equal the root's position in ImportTreeView.Nodes, because
                ' AddToNode indexes Nodes.Item(Node). These calls must keep this order, 0 to 5.
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), 0, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.Personal), 1, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.MyMusic), 2, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.MyPictures), 3, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.MyVideos), 4, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.StartMenu), 5, True)
            End If

            Me.Cursor = Cursors.Default
            MAINForm.Cursor = Cursors.Default
            ProgressBarForm.Close()

            If Abort = True Then
                ' Reset before the dialog so the next scan is not stopped immediately.
                Abort = False
                Dim Dialog As New DialogForm("The import featured reached a timeout.  In order to prevent excessive load times it was stopped.", "Folder Organizer - Import", DialogForm.DialogType.OkError, False)
                Dialog.ShowDialog()
            End If
        Catch ex As Exception
            DisplayError(InternalError.ImportFormLoad, "")
        End Try
    End Sub

    ''' <summary>
    ''' Initializes a timer if the user starts typing in the search text box.
    ''' </summary>
    Private Sub SearchTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTextBox.TextChanged
        DelayTimer.Stop()
        ' Restarting resets the 1000 ms interval, so Tick comes one second after the last
        ' keystroke.
        DelayTimer.Start()
    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub CancelImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelImportButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Recursivily iterates through the nodes in the tree while appending a list that contains all checked items.
    ''' </summary>
    ''' <param name="node">Collection to start looking for checked items.</param>
    ''' <returns>A list containing all the checked items.</returns>
    Private Function GetCheck(ByVal node As TreeNodeCollection) As List(Of TreeNode)
        Dim list As New List(Of TreeNode)

        For Each n As TreeNode In node

            If n.Checked Then
                list.Add(n)
            End If
            ' Pre-order: a checked parent is listed before its checked children.
            list.AddRange(GetCheck(n.Nodes))
        Next
        Return list
    End Function

    ''' <summary>
    ''' Adds all checked files to the main form list view.
    ''' </summary>
    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Both lists start empty on every click, so a click after a failed import takes only
            ' what is checked now.
            CheckList.Clear()
            ImportList.Clear()
            For Each node As TreeNode In GetCheck(ImportTreeView.Nodes)
                ' A file node's key is the file's full path, which matches its entry in TotalList.
                CheckList.Add(node.Name)
            Next

            For Each File As String In CheckList
                ' ImportList stops at 100 entries. Each checked file adds at most one entry,
                ' because of the path check below.
                If ImportList.Count >= 100 Then
                    Exit For
                End If

                For Each FileToCheck As String In TotalList
                    If FileToCheck = File Then
                        ' This is a case-sensitive substring test on the whole path, unlike the
                        ' exact-name test in AddToNode.
                        If FileToCheck.Contains("Desktop.ini") = False Then
                            Dim AlreadyAdded As Boolean = False

                            For Each imp As String In ImportList
                                ' Duplicates are judged by full path, which also absorbs the repeated
                                ' entries a rescan adds to TotalList.
                                If imp = FileToCheck Then
                                    AlreadyAdded = True
                                End If
                            Next

                            If AlreadyAdded = True Then
                                AlreadyAdded = False
                            Else
                                ImportList.Add(FileToCheck)
                            End If
                        End If
                    End If
                Next
            Next

            Dim Files As Integer = ImportList.Count - 1

            ' With the 100-entry ceiling, Files is at most 99 and this cap never applies, so up to
            ' 100 files are imported. If nothing matched, Files is -1 and the loop below does not
            ' run.
            If Files - 1 > 100 Then
                Files = 100
            End If

            For I As Integer = 0 To Files
                Dim Process As New ProcessClass
                Process.Name = Path.GetFileNameWithoutExtension(ImportList(I))
                Process.Path = ImportList(I)
                ModifyProcess(ProcessModification.Add, Process, "", "", 0, -1)
            Next
            RefreshListView()
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            DisplayError(InternalError.ImportFiles, "")
        End Try
    End Sub

    Private Sub ImportTreeView_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ImportTreeView.AfterCheck
        If CheckSubFolders = True Then
            For Each n As TreeNode In e.Node.Nodes
                ' Setting Checked raises AfterCheck for each child, so the change cascades to
                ' every descendant.
                n.Checked = e.Node.Checked
            Next
        End If
    End Sub

    Private Sub CheckSubFoldersCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSubFoldersCheckBox.CheckedChanged
        ' Unchecked converts to False; Checked and Indeterminate both convert to True.
        CheckSubFolders = CheckSubFoldersCheckBox.CheckState
    End Sub

    Private Sub MaxTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click

        Try
            ' The whole tree is rebuilt. NodeList and TotalList are not cleared, so TotalList
            ' gains a second copy of each file.
            ImportTreeView.Nodes.Clear()

            Time = System.DateTime.Now.Ticks \ TimeSpan.TicksPerSecond

            If SpecialDirectory = True Then
                FindAllFiles(NodeList, Folder, 0, True)
            Else
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), 0, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.Personal), 1, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.MyMusic), 2, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.MyPictures), 3, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.MyVideos), 4, True)
                FindAllFiles(NodeList, Environment.GetFolderPath(Environment.SpecialFolder.StartMenu), 5, True)
            End If

            Me.Cursor = Cursors.Default
            MAINForm.Cursor = Cursors.Default
            ProgressBarForm.Close()

            If Abort = True Then
                Abort = False
                Dim Dialog As New DialogForm("The import featured reached a timeout.  In order to prevent excessive load times it was stopped.", "Folder Organizer - Import", DialogForm.DialogType.OkError, False)
                Dialog.ShowDialog()
            End If
        Catch ex As Exception
            DisplayError(InternalError.ImportFormLoad, "")
        End Try

    End Sub
End Class
