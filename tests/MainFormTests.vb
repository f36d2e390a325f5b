Imports System.Linq
Imports Folder_Organizer.My

''' <summary>
''' The jobs of the main window, through its menus and its list's handlers.
''' </summary>
Public Class MainFormTests

    <Fact>
    Sub OpenRunsEntryAndCountsItOrReportsItsMissingPath()
        Reset()
        ' The script only creates the marker file, so the marker's existence shows that the entry
        ' really ran.
        Dim Script As String = IO.Path.Combine(WorkFolder, "run.sh")
        Dim Marker As String = IO.Path.Combine(WorkFolder, "ran")
        Dim Missing As String = IO.Path.Combine(WorkFolder, "missing.sh")
        IO.File.WriteAllText(Script, "#!/bin/sh" & vbLf & "touch '" & Marker & "'" & vbLf)
        ' On this system a script runs directly only when it carries the execute bit.
        Process.Start("chmod", "+x " & Script).WaitForExit()
        ' Missing is never created, so the second entry points at a path that does not exist.
        Dim Main As MAINForm = MainWith(Script, Missing)

        Main.ProcessListView.Items(0).Selected = True
        ' Enter on the list runs the selected entry, as the key handler would for a user.
        Raise(Main, "ProcessListView_KeyDown", New KeyEventArgs(Keys.Enter))
        ' The script runs in a process of its own. WaitFor pumps messages and polls for up to five
        ' seconds until the marker shows up.
        WaitFor(Function() IO.File.Exists(Marker))
        Assert.True(IO.File.Exists(Marker))
        ' A run that started and a run whose path was missing leave different exact counter
        ' values, 1.9 and 0.89999.
        Assert.Equal(1.9D, Model.GetProcessAtIndex(0).RunCounter)

        Main.ProcessListView.Items(0).Selected = False
        Main.ProcessListView.Items(1).Selected = True
        ' With no reply given, the watcher timer closes whatever error form or dialog OpenProcess
        ' opens, so the test is not held up.
        Answering(Sub() Raise(Main, "OpenProcess"))
        ' The error is recorded as a code followed by "[BREAK]", and the missing path goes into
        ' AdditionalInformation.
        Assert.Equal("OpenProcessFileNotFound[BREAK]", Settings.ErrorString)
        Assert.Equal(Missing, AdditionalInformation)
        Assert.Equal(0.89999D, Model.GetProcessAtIndex(1).RunCounter)
    End Sub

    <Fact>
    Sub DroppedFilesAreAddedAndDeletedOnesComeBackWithTheirData()
        Reset()
        Dim Main As MAINForm = MainWith("/data/old.sh")
        ' The counter is set before the delete, so a value of 7 after the drop shows that the
        ' deleted entry came back rather than a new one.
        Model.GetProcessAtIndex(0).RunCounter = 7
        Main.ProcessListView.Items(0).Selected = True
        Main.DeleteToolStripMenuItem.PerformClick()

        ' old.sh matches the deleted entry. new.report.txt is a path the list has not seen before.
        Drop(Main, New DataObject(DataFormats.FileDrop, {"/data/old.sh", "/data/new.report.txt"}))
        ' Only the last extension is dropped from a name, so "new.report.txt" is listed as
        ' "new.report".
        Assert.Equal({"old", "new.report"}, ListedNames())
        Assert.Equal(7D, Model.GetProcessAtIndex(0).RunCounter)
        Assert.Empty(Model.DeletedList)
        Assert.Equal("", Settings.ErrorString)
    End Sub

    <Fact>
    Sub DroppedTextIsAddedOnlyWhenItIsAnAddress()
        Reset()
        Dim Main As MAINForm = MainWith()
        ' Text that does not look like an address is ignored and adds nothing.
        Drop(Main, New DataObject(DataFormats.StringFormat, "not an address"))
        Assert.Empty(ListedNames())
        Drop(Main, New DataObject(DataFormats.StringFormat, "www.localhost/page"))
        Assert.Equal({"www.localhost"}, ListedNames())
        Assert.Equal("http://www.localhost/page", Model.GetProcessAtIndex(0).Path)

        ' Deleted and dropped again, the address comes back once.
        Main.ProcessListView.Items(0).Selected = True
        Main.DeleteToolStripMenuItem.PerformClick()
        Drop(Main, New DataObject(DataFormats.StringFormat, "www.localhost/page"))
        Assert.Equal({"www.localhost"}, ListedNames())
        Assert.Empty(Model.DeletedList)
    End Sub

    ''' <summary>
    ''' The website's icon is asked of a proxy of the test's own on this machine, which answers with
    ''' a red icon.
    ''' </summary>
    <Fact>
    Sub WebsiteRowShowsTheSiteIcon()
        Reset()
        ' A 16 by 16 all-red PNG is the body the proxy sends back.
        Dim Icon As New IO.MemoryStream
        Using Red As New Bitmap(16, 16)
            Graphics.FromImage(Red).Clear(Color.Red)
            Red.Save(Icon, Imaging.ImageFormat.Png)
        End Using
        ' Port 0 lets the system pick a free port, which is read back on the next line.
        Dim Proxy As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Proxy.Start()
        ' Requests for the icon go to this listener instead of the closed port that Reset sets up.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & CType(Proxy.LocalEndpoint, Net.IPEndPoint).Port)
        ' The background thread serves a single request: it reads the header lines up to the blank
        ' line, then sends a 200 answer with the PNG. Being a background thread, it does not keep
        ' the test run alive.
        Dim Serving As New Threading.Thread(
            Sub()
                Try
                    Using Client As Net.Sockets.TcpClient = Proxy.AcceptTcpClient()
                        Dim Reader As New IO.StreamReader(Client.GetStream())
                        ' ReadLine gives Nothing when the stream ends, and Nothing equals "" in
                        ' Visual Basic, so a closed connection also ends the loop.
                        Do Until Reader.ReadLine() = ""
                        Loop
                        ' Content-Length is the PNG's byte count. The ASCII header and the image
                        ' bytes are joined into one buffer.
                        Dim Answer As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: " & Icon.Length & vbCrLf & vbCrLf).Concat(Icon.ToArray()).ToArray()
                        Client.GetStream().Write(Answer, 0, Answer.Length)
                    End Using
                Catch ex As Exception
                End Try
            End Sub) With {.IsBackground = True}
        Serving.Start()
        Dim Main As MAINForm = MainWith("http://www.one.test/page")
        ' If the thread is still blocked in AcceptTcpClient, stopping the listener makes that call
        ' throw, and the empty Catch swallows it.
        Proxy.Stop()
        ' The test reads the image list right after MainWith returns, so the icon must already be
        ' in place by then. A red centre pixel shows that the icon came from the proxy.
        Assert.Equal(Color.Red.ToArgb(), CType(Main.ProcessImageList.Images(0), Bitmap).GetPixel(8, 8).ToArgb())
    End Sub

    <Fact>
    Sub DraggedItemMovesOntoTargetAndListKeepsCustomOrder()
        Reset()
        Dim Main As MAINForm = MainWith("/data/a.sh", "/data/b.sh", "/data/c.sh")
        Dim Target As Rectangle = Main.ProcessListView.Items(0).Bounds
        ' Drag coordinates are screen coordinates, so a point 2 pixels inside the first item is
        ' converted to the screen.
        Dim At As Point = Main.ProcessListView.PointToScreen(Target.Location + New Size(2, 2))
        ' The dropped data is the third item itself, c, which is how a move inside the list is
        ' told apart from dropped files or text.
        Drop(Main, New DataObject(Main.ProcessListView.Items(2)), At)
        Assert.Equal({"c", "a", "b"}, ListedNames())
        Assert.True(Main.CustomToolStripMenuItem.Checked)
        ' The model keeps the order entries were added in, so index 2 is still c, and its custom
        ' order is now first.
        Assert.Equal(0, Model.GetProcessAtIndex(2).CustomOrder)
    End Sub

    <Fact>
    Sub RenameChangesTheSelectedEntryEachTime()
        Reset()
        Dim Main As MAINForm = MainWith("/data/a.sh", "/data/b.sh")
        Dim Shown As New List(Of String)
        ' Each time the rename form opens, the reply records the name it shows, types "Renamed"
        ' with a running count, and saves.
        Dim Rename As Action(Of Form) = Sub(Dialog)
                                            Dim Form As RenameForm = CType(Dialog, RenameForm)
                                            Shown.Add(Form.NameTextBox.Text)
                                            Form.NameTextBox.Text = "Renamed " & Shown.Count
                                            Form.SaveButton.PerformClick()
                                        End Sub
        Main.ProcessListView.Items(1).Selected = True
        Answering(Sub() Main.RenameToolStripMenuItem.PerformClick(), Rename)
        Main.ProcessListView.Items(0).Selected = True
        Answering(Sub() Main.RenameToolStripMenuItem.PerformClick(), Rename)
        ' The second opening must show a, the entry selected at that moment, and not the name from
        ' the first rename.
        Assert.Equal({"b", "a"}, Shown)
        Assert.Equal({"Renamed 2", "Renamed 1"}, ListedNames())
    End Sub

    <Fact>
    Sub DeleteSelectAllAndDeleteAll()
        Reset()
        Dim Main As MAINForm = MainWith("/data/a.sh", "/data/b.sh", "/data/c.sh")
        Main.ProcessListView.Items(1).Selected = True
        Main.DeleteToolStripMenuItem.PerformClick()
        Assert.Equal({"a", "c"}, ListedNames())
        ' A deleted entry leaves the list but is kept in DeletedList.
        Assert.Equal("b", Model.DeletedList.Single().Name)

        Main.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal(2, Main.ProcessListView.SelectedItems.Count)
        Main.DeleteAllToolStripMenuItem.PerformClick()
        Assert.Empty(ListedNames())
        ' Delete All adds a and c to the b already there.
        Assert.Equal(3, Model.DeletedList.Count)
    End Sub

    <Fact>
    Sub ImportItemsOpenImportFormUntilItCloses()
        Reset()
        Dim Main As MAINForm = MainWith()
        ' Import from Files opens ImportForm without the special-directory mode.
        Main.FilesToolStripMenuItem.PerformClick()
        Assert.False(SpecialDirectory)
        Assert.True(MyProject.Forms.ImportForm.Visible)
        ' Both import items stay disabled while ImportForm is open, and closing it enables them
        ' again.
        Assert.False(Main.FilesToolStripMenuItem.Enabled Or Main.FolderToolStripMenuItem.Enabled)
        MyProject.Forms.ImportForm.Close()
        Assert.True(Main.FilesToolStripMenuItem.Enabled And Main.FolderToolStripMenuItem.Enabled)

        ' ImportForm lists the chosen folder joined with "\"; here that names a folder of its own,
        ' which holds "one" and "two", read in turn as "one\" and "two\", each with a same.sh.
        Dim Chosen As String = IO.Path.Combine(WorkFolder, "import")
        IO.Directory.CreateDirectory(Chosen)
        For Each Name In {"one", "two"}
            ' This "one" is the folder the listing finds.
            IO.Directory.CreateDirectory(IO.Path.Combine(Chosen & "\", Name))
            ' This "one\" is the folder that is read. On this system "\" is an ordinary file-name
            ' character, so it is a second, separate folder.
            IO.Directory.CreateDirectory(IO.Path.Combine(Chosen & "\", Name & "\"))
            IO.File.WriteAllText(IO.Path.Combine(Chosen & "\", Name & "\", "same.sh"), "")
        Next
        ' The folder dialog starts on Chosen. The reply accepts it without changing it.
        Main.ImportFolderBrowserDialog.SelectedPath = Chosen
        Answering(Sub() Main.FolderToolStripMenuItem.PerformClick(), Sub(Dialog) CType(Dialog.AcceptButton, Button).PerformClick())
        ' Choosing a folder stores it in Folder and switches ImportForm into special-directory
        ' mode.
        Assert.Equal(Chosen, Folder)
        Assert.True(SpecialDirectory)
        Dim Import As ImportForm = MyProject.Forms.ImportForm
        Assert.True(Import.Visible)
        Assert.False(Main.FilesToolStripMenuItem.Enabled Or Main.FolderToolStripMenuItem.Enabled)

        ' Both checked files of the same name are imported, each from its own folder.
        For Each Node In Import.ImportTreeView.Nodes.Find(Chosen, False)(0).Nodes.Cast(Of TreeNode).SelectMany(Function(Child) Child.Nodes.Cast(Of TreeNode))
            Node.Checked = True
        Next
        Import.ImportButton.PerformClick()
        Assert.Equal({"same", "same"}, ListedNames())
        ' The paths are sorted, so the check does not depend on the order of import.
        Assert.Equal({Chosen & "\/one\/same.sh", Chosen & "\/two\/same.sh"}, Enumerable.Range(0, 2).Select(Function(Index) Model.GetProcessAtIndex(Index).Path).OrderBy(Function(Found) Found))
    End Sub

    <Fact>
    Sub DataItemsWriteDataFileAndOpenOverwriteOrLoad()
        Reset()
        Dim Main As MAINForm = MainWith("/data/a.sh")
        ' Answering clicks the write button and returns the text of each dialog the watcher met.
        Dim Messages As List(Of String) = Answering(Sub() Main.WriteDataToolStripMenuItem.PerformClick(),
                                                    Sub(Dialog) CType(Dialog, WriteDataForm).WriteDataButton.PerformClick())
        ' Reset made the work folder the current directory, and that is where the file is read
        ' from.
        Assert.Contains("/data/a.sh", IO.File.ReadAllText(IO.Path.Combine(WorkFolder, "DataFile.txt")))
        ' The notice text is built from the application's startup path.
        Assert.Equal({"Data File written to:" & vbCrLf & IO.Path.Combine(Windows.Forms.Application.StartupPath, "DataFile.txt")}, Messages)

        Main.OverwriteDataToolStripMenuItem.PerformClick()
        ' The overwrite and load items share one form, and the value of Form tells it which job to
        ' do.
        Assert.Equal(FormType.Overwrite, FolderOrganizerModule.Form)
        Assert.True(MyProject.Forms.OverwriteLoadDataForm.Visible)
        ' The main window stays disabled while that form is open.
        Assert.False(Main.Enabled)
        MyProject.Forms.OverwriteLoadDataForm.Close()
        Main.LoadDataToolStripMenuItem.PerformClick()
        Assert.Equal(FormType.Load, FolderOrganizerModule.Form)
        Assert.True(MyProject.Forms.OverwriteLoadDataForm.Visible)
    End Sub

    <Fact>
    Sub AutoSaveSavesAndWritesBackup()
        Reset()
        Dim Main As MAINForm = MainWith("/data/a.sh")
        ' 600000 milliseconds is ten minutes.
        Assert.Equal(600000, Main.AutoSaveTimer.Interval)
        Answering(Sub() Raise(Main, "AutoSaveBackupData"))
        ' An automatic save writes the entries into Settings.ProcessString and into
        ' BackupData.txt.
        Assert.Contains("/data/a.sh", Settings.ProcessString)
        Assert.Contains("/data/a.sh", IO.File.ReadAllText(IO.Path.Combine(WorkFolder, "BackupData.txt")))
    End Sub

    ''' <summary>
    ''' Entries added b, c, a; run twice and once more by c and a; custom order a, c, b.
    ''' </summary>
    <Theory>
    <InlineData("StandardToolStripMenuItem", "b c a")>
    <InlineData("FrequencyToolStripMenuItem", "c a b")>
    <InlineData("AlphabeticalToolStripMenuItem", "a b c")>
    <InlineData("FileTypeToolStripMenuItem", "c b a")>
    <InlineData("CustomToolStripMenuItem", "a c b")>
    Sub SortItemReordersListAndTicksItself(ByVal Item As String, ByVal Order As String)
        Reset()
        Dim Main As MAINForm = MainWith("/data/b.txt", "/data/c.sh", "/data/a.zip")
        ' Traced against the expected orders, the last two arguments set run counts c 2, a 1, b 0
        ' and custom order a 0, c 1, b 2. Frequency therefore gives c a b. File type sorts the
        ' extensions sh, txt, zip, giving c b a.
        ModifyProcess(ProcessModification.Edit, Nothing, "", "/data/c.sh", 2, 1)
        ModifyProcess(ProcessModification.Edit, Nothing, "", "/data/a.zip", 1, 0)
        ModifyProcess(ProcessModification.Edit, Nothing, "", "/data/b.txt", 0, 2)
        ' Designer controls are Friend WithEvents members, which compile to non-public properties.
        ' That is why the menu item is looked up through NonPublic.
        Dim MenuItem As ToolStripMenuItem = CType(Main.GetType().GetProperty(Item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main), ToolStripMenuItem)
        MenuItem.PerformClick()
        Assert.Equal(Order.Split(" "c), ListedNames())
        ' Exactly one item of the sort menu is ticked: the one that was clicked.
        Assert.Equal({MenuItem}, Main.SortToolStripMenuItem.DropDownItems.Cast(Of ToolStripMenuItem).Where(Function(Sort) Sort.Checked))
    End Sub

    <Fact>
    Sub SizePlaceAndSortComeBackWhenMainWindowOpensAgain()
        Reset()
        Dim Main As MAINForm = MainWith("/data/b.txt", "/data/a.sh")
        Main.AlphabeticalToolStripMenuItem.PerformClick()
        Main.Size = New Size(500, 400)
        Main.Location = New Point(30, 40)
        ' With isExit set, closing the window skips ExitForm and does not wait for an answer.
        isExit = True
        Main.Close()
        isExit = False

        ' Once the old window is disposed, My.Forms hands out a new instance, and showing it
        ' restores the saved size, place and view.
        Dim Again As MAINForm = MyProject.Forms.MAINForm
        Again.Show()
        Assert.Equal(New Size(500, 400), Again.Size)
        Assert.Equal(New Point(30, 40), Again.Location)
        Assert.Equal("AlphabeticalViewClass", Settings.View)
        Assert.True(Again.AlphabeticalToolStripMenuItem.Checked)
        Assert.Equal({"a", "b"}, ListedNames())
        ' The main window has opened twice, once for each Show.
        Assert.Equal(2, Settings.MainFormRunCounter)
    End Sub

End Class
