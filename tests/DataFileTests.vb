Imports Folder_Organizer.My

''' <summary>
''' Writing, reading, overwriting and loading data files.
''' </summary>
Public Class DataFileTests

    <Fact>
    Sub WrittenDataFileReadsBackEveryField()
        Reset()
        MainWith("/data/a.sh", "/data/b.sh")
        Model.GetProcessAtIndex(1).Deleted = True
        SetView(ViewModification.FrequencyViewClass)
        AdditionalInformation = "extra"
        Description = "first line" & vbCrLf & "second line"
        Settings.ErrorString = "SetView[BREAK]"
        Settings.Comments = "comment"
        Settings.MainFormRunCounter = 4
        Settings.Size = New Size(640, 480)
        Settings.Location = New Point(20, 30)
        Answering(Sub() WriteAllDataToFile("DataFile.txt"))

        Dim Read As New List(Of ProcessClass)
        Dim Failed As Boolean
        Dim Code As String = "", Information As String = "", Described As String = "", Errors As String = "", Comments As String = "", View As String = "", ReadVersion As String = ""
        Dim RunCounter As Integer, RunCounterDouble As Decimal, CustomOrder As Integer, ID As Integer
        Dim FormSize As Size, FormLocation As Point, Resolution As Size
        ReadInDataFile("DataFile.txt", Failed, Read, Code, Information, Described, Errors, Comments, RunCounter, RunCounterDouble, CustomOrder, ID, FormSize, FormLocation, Resolution, View, ReadVersion)

        Assert.False(Failed)
        Assert.Equal({"a", "b"}, Read.ConvertAll(Function(Entry) Entry.Name))
        Assert.Equal({"/data/a.sh", "/data/b.sh"}, Read.ConvertAll(Function(Entry) Entry.Path))
        Assert.Equal({0, 1}, Read.ConvertAll(Function(Entry) Entry.ID))
        Assert.Equal({0.9D, 0.89999D}, Read.ConvertAll(Function(Entry) Entry.RunCounter))
        Assert.Equal({0, 1}, Read.ConvertAll(Function(Entry) Entry.CustomOrder))
        Assert.Equal({False, True}, Read.ConvertAll(Function(Entry) Entry.Deleted))
        Assert.Equal(ErrorCodeString, Code)
        Assert.Equal("extra", Information)
        Assert.Equal(Description, Described)
        Assert.Equal("SetView[BREAK]", Errors)
        Assert.Equal("comment", Comments)
        Assert.Equal(4, RunCounter)
        Assert.Equal(0.89998D, RunCounterDouble)
        Assert.Equal(2, CustomOrder)
        Assert.Equal(2, ID)
        Assert.Equal(New Size(640, 480), FormSize)
        Assert.Equal(New Point(20, 30), FormLocation)
        Assert.Equal(Screen.PrimaryScreen.Bounds.Size, Resolution)
        Assert.Equal("FrequencyViewClass", View)
        Assert.Equal(FolderOrganizerModule.Version, ReadVersion)
    End Sub

    <Fact>
    Sub BrokenDataFileFailsAndChangesNothing()
        Reset()
        IO.File.WriteAllLines("DataFile.txt", {"1", "a", "/data/a.sh", "0.9", "0", "False", "[BREAK]", "", "[BREAK]", "not all the values"})
        Dim Read As New List(Of ProcessClass)
        Dim Failed As Boolean
        Dim Comments As String = "before", Text As String = ""
        Dim Number As Integer, RunCounterDouble As Decimal, FormSize As Size, FormLocation As Point
        Answering(Sub() ReadInDataFile("DataFile.txt", Failed, Read, Text, Text, Text, Text, Comments, Number, RunCounterDouble, Number, Number, FormSize, FormLocation, FormSize, Text, Text))
        Assert.True(Failed)
        Assert.Empty(Read)
        Assert.Equal("before", Comments)
        Assert.Equal("ReadInDataFile[BREAK]", Settings.ErrorString)
    End Sub

    <Fact>
    Sub OverwriteDataReplacesEntriesAndSettingsAndSizesMainWindow()
        Reset()
        Dim Main As MAINForm = MainWith("/data/new1.sh", "/data/new2.sh")
        Settings.Size = New Size(640, 480)
        Settings.Location = New Point(20, 30)
        Settings.Comments = "from file"
        Answering(Sub() WriteAllDataToFile("OverwriteData.txt"))
        Main.DeleteAllToolStripMenuItem.PerformClick()
        MainWith("/data/old.sh")
        Settings.Comments = "current"

        Main.OverwriteDataToolStripMenuItem.PerformClick()
        MyProject.Forms.OverwriteLoadDataForm.ContinueButton.PerformClick()
        Assert.Equal(2, Model.NumberOfProcesses)
        Assert.Equal("/data/new2.sh", Model.GetProcessAtIndex(1).Path)
        Assert.Empty(Model.DeletedList)
        Assert.Equal("from file", Settings.Comments)
        Assert.Equal(New Size(640, 480), Main.Size)
        Assert.Equal(New Point(20, 30), Main.Location)

        MyProject.Forms.OverwriteLoadDataForm.ExitButton.PerformClick()
        Assert.True(Main.IsDisposed)
        Assert.Equal(New Size(640, 480), Settings.Size)
    End Sub

    <Fact>
    Sub LoadDataAddsOnlyNewPathsAndRefusesOtherFileNames()
        Reset()
        Dim Main As MAINForm = MainWith("/data/kept.sh")
        Answering(Sub() WriteAllDataToFile("BackupData.txt"))
        MainWith("/data/second.sh")
        Answering(Sub() WriteAllDataToFile("DataFile.txt"))
        IO.File.Copy("DataFile.txt", "other.txt")
        Main.ProcessListView.Items(1).Selected = True
        Main.DeleteToolStripMenuItem.PerformClick()

        Dim Messages As List(Of String) = Answering(AddressOf LoadData, Sub(Dialog) ChooseFile(Dialog, "other.txt"))
        Assert.Equal({"Invalid Data File.  Please choose a valid Data File."}, Messages)
        Assert.Equal({"kept"}, ListedNames())

        Answering(AddressOf LoadData, Sub(Dialog) ChooseFile(Dialog, "DataFile.txt"))
        Assert.Equal("", Settings.ErrorString)
        Assert.Equal({"kept", "second"}, ListedNames())
        Assert.Empty(Model.DeletedList)

        ' A file without the restored entry brings no second copy of it.
        Answering(AddressOf LoadData, Sub(Dialog) ChooseFile(Dialog, "BackupData.txt"))
        Assert.Equal({"kept", "second"}, ListedNames())
    End Sub

    Private Sub LoadData()
        MyProject.Forms.MAINForm.LoadDataToolStripMenuItem.PerformClick()
        MyProject.Forms.OverwriteLoadDataForm.ContinueButton.PerformClick()
    End Sub

End Class
