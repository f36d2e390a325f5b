Imports System.Linq
Imports Folder_Organizer.My

''' <summary>
''' The model's saving and loading, restoring deleted entries, and the maintenance screens.
''' </summary>
Public Class ModelTests

    <Fact>
    Sub SavingAndLoadingKeepOneCopyOfEachEntry()
        Reset()
        Dim Saved As New ModelClass
        Saved.AddProcess(New ProcessClass With {.Name = "a", .Path = "/data/a.sh"})
        Saved.AddProcess(New ProcessClass With {.Name = "b", .Path = "/data/b.sh"})
        Saved.AddProcess(New ProcessClass With {.Name = "c", .Path = "/data/c.sh"})
        ' Deleting index 2 first leaves b at index 1. The other order would shift c into index 1.
        Saved.DeleteProcess(Saved.GetProcessAtIndex(2))
        Saved.DeleteProcess(Saved.GetProcessAtIndex(1))
        ' A deleted entry deleted for good is neither saved nor loaded again.
        Saved.PermanentlyDeleteprocess(Saved.DeletedList(0))
        ' Saving twice must not write any entry twice.
        Saved.SaveAll()
        Saved.SaveAll()
        Assert.Equal(1, Saved.NumberOfProcesses)

        Dim Loaded As New ModelClass
        Loaded.LoadAll()
        ' Loading twice must not add the entries again.
        Loaded.LoadAll()
        Assert.Equal(1, Loaded.NumberOfProcesses)
        Assert.Equal("b", Loaded.DeletedList.Single().Name)
    End Sub

    <Fact>
    Sub DeletedAddressImportedAgainShowsOnce()
        Reset()
        Dim Main As MAINForm = MainWith("/data/a.sh", "http://localhost/site")
        Main.ProcessListView.Items(1).Selected = True
        Main.DeleteToolStripMenuItem.PerformClick()
        ' Importing an address held in the deleted list brings that entry back rather than adding
        ' a second one.
        ImportWebsite(Main, "http://localhost/site")
        Assert.Equal({"a", "site"}, ListedNames())
        Assert.Empty(Model.DeletedList)

        ' Imported into the list that Delete All emptied, deleted and imported again: one copy.
        Main.DeleteAllToolStripMenuItem.PerformClick()
        ' Delete All moved a and site into the deleted list, so this import restores site. The
        ' https address is a new entry named after its host.
        ImportWebsite(Main, "http://localhost/site")
        ImportWebsite(Main, "https://localhost/path")
        Main.ProcessListView.Items(0).Selected = True
        Main.DeleteToolStripMenuItem.PerformClick()
        ' Whichever entry was deleted, importing site again leaves one copy of each.
        ImportWebsite(Main, "http://localhost/site")
        Assert.Equal({"localhost", "site"}, ListedNames())

        ' An address shorter than a scheme is imported too.
        ImportWebsite(Main, "www.ab")
        Assert.Equal({"localhost", "site", "www.ab"}, ListedNames())
    End Sub

    ''' <summary>
    ''' Opens the website import form from the menu, types the address into it and imports it.
    ''' </summary>
    Private Sub ImportWebsite(ByVal Main As MAINForm, ByVal Address As String)
        Answering(Sub() Main.WebsiteToolStripMenuItem.PerformClick(),
                  Sub(Dialog)
                      Dim Website As ImportWebsiteForm = CType(Dialog, ImportWebsiteForm)
                      Website.URLTextBox.Text = Address
                      Website.ImportWebsiteButton.PerformClick()
                  End Sub)
    End Sub

    <Fact>
    Sub MaintenanceScreenLoadsSettingsAndSavesTypedSettings()
        Reset()
        Settings.Comments = "note"
        Model.AddProcess(New ProcessClass With {.Name = "a", .Path = "/data/a.sh"})
        ' SaveAll writes the entries into the settings, which is where the load button reads them
        ' from.
        Model.SaveAll()
        Dim Maintenance As FolderOrganizerInternalDataModificationForm = MyProject.Forms.FolderOrganizerInternalDataModificationForm
        Maintenance.Show()
        Maintenance.LoadMySettingsDataButton.PerformClick()
        ' Column 1 of the maintenance list holds the name.
        Assert.Equal("a", Maintenance.ProcessListView.Items(0).SubItems(1).Text)
        Assert.Equal("note", Maintenance.CommentsTextBox.Text)
        Assert.Equal(Settings.Size.Width.ToString, Maintenance.SizeXTextBox.Text)

        Maintenance.TabControl1.SelectedTab = Maintenance.SettingsDataTabPage
        Maintenance.SizeXTextBox.Text = "800"
        Maintenance.SizeYTextBox.Text = "600"
        Maintenance.LocationXTextBox.Text = "15"
        Maintenance.LocationYTextBox.Text = "25"
        Maintenance.UIDTextBox.Text = "150"
        ' The typed settings reach Settings only after both buttons are pressed: first the save on
        ' the settings tab, then the save on the data-format tab.
        Maintenance.SaveSettingsDataButton.PerformClick()
        Maintenance.TabControl1.SelectedTab = Maintenance.DataFormatTabPage
        Maintenance.SaveToMySettingsDataButton.PerformClick()
        Assert.Equal(New Size(800, 600), Settings.Size)
        Assert.Equal(New Point(15, 25), Settings.Location)
        Assert.Equal(150, Settings.IDInteger)
    End Sub

    <Fact>
    Sub MaintenanceScreenEditsEntryWhoseIdIsOver100()
        Reset()
        ' ID, run counter and custom order are all above 100, the default maximum of a
        ' NumericUpDown.
        Model.AddProcess(New ProcessClass With {.Name = "big", .Path = "/data/big.sh", .ID = 150, .RunCounter = 250.5D, .CustomOrder = 120}, False)
        Model.SaveAll()
        Dim Maintenance As FolderOrganizerInternalDataModificationForm = MyProject.Forms.FolderOrganizerInternalDataModificationForm
        Maintenance.Show()
        Maintenance.LoadMySettingsDataButton.PerformClick()
        Maintenance.TabControl1.SelectedTab = Maintenance.ProcessDataTabPage
        Maintenance.ProcessListView.Items(0).Selected = True
        ' Clicking the list fills the entry's controls from the selected row.
        Raise(Maintenance, "ProcessListView_Click")
        Assert.Equal(150D, Maintenance.ProcessIDNumericUpDown.Value)
        Assert.Equal(250.5D, Maintenance.ProcessRunCounterNumericUpDown.Value)
        Assert.Equal(120D, Maintenance.ProcessCustomOrderNumericUpDown.Value)

        Maintenance.ProcessNameTextBox.Text = "bigger"
        Maintenance.SaveProcessButton.PerformClick()
        Maintenance.TabControl1.SelectedTab = Maintenance.DataFormatTabPage
        Maintenance.SaveToMySettingsDataButton.PerformClick()
        ' Reloading the model from the settings shows that the edit was saved and that the ID of
        ' 150 survived.
        Model.LoadAll()
        Assert.Equal("bigger", Model.GetProcessAtIndex(0).Name)
        Assert.Equal(150, Model.GetProcessAtIndex(0).ID)
    End Sub

    <Fact>
    Sub MaintenanceScreenLoadsDataFileAndSavesItWhereChosen()
        Reset()
        Settings.Comments = "in file"
        MainWith("/data/a.sh")
        ' With no reply given, the watcher closes the notice that the write shows.
        Answering(Sub() WriteAllDataToFile("DataFile.txt"))
        Dim Maintenance As FolderOrganizerInternalDataModificationForm = MyProject.Forms.FolderOrganizerInternalDataModificationForm
        Maintenance.Show()
        Maintenance.LoadDataFromFileButton.PerformClick()
        ' Column 2 of the maintenance list holds the path.
        Assert.Equal("/data/a.sh", Maintenance.ProcessListView.Items(0).SubItems(2).Text)
        Assert.Equal("in file", Maintenance.CommentsTextBox.Text)

        IO.Directory.CreateDirectory(IO.Path.Combine(WorkFolder, "saved"))
        ' The open-file dialog is answered by typing a path under the work folder into its
        ' editable box.
        Answering(Sub() Maintenance.SaveToDataFileButton.PerformClick(), Sub(Dialog) ChooseFile(Dialog, "saved/Copy.txt"))
        Assert.Contains("/data/a.sh", IO.File.ReadAllText(IO.Path.Combine(WorkFolder, "saved", "Copy.txt")))
    End Sub

    ''' <summary>
    ''' StartupForm's "View Model Data" shows the form, whose Load reloads, and reloads again.
    ''' </summary>
    <Fact>
    Sub ModelDataFormShowsEachEntryOnceWithLargeValues()
        Reset()
        Model.AddProcess(New ProcessClass With {.Name = "big", .Path = "/data/big.sh", .ID = 150, .RunCounter = 250.5D, .CustomOrder = 120}, False)
        Dim Data As ModelDataForm = MyProject.Forms.ModelDataForm
        Data.Show()
        ' Show already reloaded once through the form's Load. The second reload must not double
        ' the row.
        Data.Reload()
        Assert.Equal(1, Data.ProcessListView.Items.Count)
        Data.ProcessListView.Items(0).Selected = True
        ' The up-down controls have to accept 150 and 120, which are above the default maximum.
        Assert.Equal(150D, Data.UIDNumericUpDown.Value)
        Assert.Equal(120D, Data.CONumericUpDown.Value)
    End Sub

End Class
