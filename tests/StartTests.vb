Imports System.Linq
Imports Folder_Organizer.My

''' <summary>
''' The start and the small forms around it.
''' </summary>
Public Class StartTests

    <Theory>
    <InlineData(True, GetType(IntroMessageForm))>
    <InlineData(False, GetType(MAINForm))>
    Sub StartupFormShowsIntroOrMainWindowAfterItsTimer(ByVal ShowIntro As Boolean, ByVal Shown As Type)
        Reset()
        ' This setting alone decides which form StartupForm opens next.
        Settings.ShowIntroMessage = ShowIntro
        Dim Startup As StartupForm = MyProject.Forms.StartupForm
        Startup.Show()
        ' StartupForm closes itself from its timer, and WaitFor pumps messages so that the timer
        ' can tick.
        WaitFor(Function() Startup.IsDisposed)
        Assert.True(Startup.IsDisposed)
        ' Exactly one form is visible afterwards, and it is of the expected type.
        Assert.Equal({Shown}, Windows.Forms.Application.OpenForms.Cast(Of Form).Where(Function(Open) Open.Visible).Select(Function(Open) Open.GetType()))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Sub IntroContinueKeepsTheChoiceAndOpensMainWindow(ByVal DoNotShowAgain As Boolean)
        Reset()
        Dim Intro As IntroMessageForm = MyProject.Forms.IntroMessageForm
        Intro.Show()
        Intro.DoNotShowCheckBox.Checked = DoNotShowAgain
        Intro.ContinueButton.PerformClick()
        ' Reloading reads the saved settings, so the choice must have been saved and not just set
        ' in memory.
        Settings.Reload()
        Assert.Equal(Not DoNotShowAgain, Settings.ShowIntroMessage)
        Assert.True(Intro.IsDisposed)
        Assert.True(MyProject.Forms.MAINForm.Visible)
    End Sub

    <Fact>
    Sub StartFormDeleteAllDeletesEveryEntry()
        Reset()
        Model.AddProcess(New ProcessClass With {.Name = "a", .Path = "/data/a.sh"})
        Model.AddProcess(New ProcessClass With {.Name = "b", .Path = "/data/b.sh"})
        Dim Startup As StartupForm = MyProject.Forms.StartupForm
        Startup.Show()
        Startup.LogInToolStripMenuItem.PerformClick()
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the handler
        ' is called directly.
        Startup.ModelActionsComboBox.SelectedIndex = 1
        Raise(Startup, "ModelActionsComboBox_SelectionChangeCommitted")
        Assert.Equal(0, Model.NumberOfProcesses)
        ' Deleting everything from the start form moves the entries into the deleted list.
        Assert.Equal(2, Model.DeletedList.Count)
    End Sub

    <Fact>
    Sub LoginWithTheSetAdminCredentialsOpensMaintenanceScreen()
        Reset()
        ' The stored admin password is changed, so only the new one is accepted.
        Settings("AdminPassword") = "changed"
        Dim Startup As StartupForm = MyProject.Forms.StartupForm
        Startup.Show()
        Startup.LogInToolStripMenuItem.PerformClick()
        ' Each round types the user name and the password one key at a time through the handlers,
        ' then presses Login. The first password is refused, which leaves the form open for the
        ' second round.
        For Each Password In {"FOAP314", "changed"}
            For Each Typed In "Admin"
                Raise(Startup, "UsernameTextBox_KeyPress", New KeyPressEventArgs(Typed))
            Next
            For Each Typed In Password
                Raise(Startup, "PasswordTextBox_KeyPress", New KeyPressEventArgs(Typed))
            Next
            Assert.False(Startup.IsDisposed)
            Startup.LoginButton.PerformClick()
        Next
        Assert.True(Startup.IsDisposed)
        Assert.True(MyProject.Forms.FolderOrganizerInternalDataModificationForm.Visible)
    End Sub

    <Fact>
    Sub ExitFormCancelKeepsMainWindowAndExitSavesAndClosesIt()
        Reset()
        Dim Main As MAINForm = MainWith("/data/kept.sh")
        Main.ExitToolStripMenuItem.PerformClick()
        ' Cancel on ExitForm keeps the program running, and isExit stays False.
        MyProject.Forms.ExitForm.CancelExitButton.PerformClick()
        Assert.False(isExit)
        Assert.True(Main.Visible)

        ' Closing the main window itself asks through ExitForm too.
        Main.Close()
        ' While isExit is False, closing only asks through ExitForm, so the window stays up.
        Assert.True(Main.Visible)
        MyProject.Forms.ExitForm.ExitButton.PerformClick()
        Assert.True(isExit)
        Assert.True(Main.IsDisposed)
        Assert.False(MyProject.Forms.ExitForm.Visible)
        ' Exiting saves the entries into Settings.ProcessString before the window closes.
        Assert.Contains("/data/kept.sh", Settings.ProcessString)
    End Sub

    <Fact>
    Sub AutoCloseNoticeClosesItselfWhileErrorDialogWaits()
        Reset()
        Dim ErrorDialog As New DialogForm("Invalid URL.", "Error", DialogForm.DialogType.OkError, False)
        ' The last argument decides whether the dialog closes on its own. The error dialog, made
        ' with False, must still be open after the notice has gone.
        Dim Notice As New DialogForm("Data File written to:", "Notice", DialogForm.DialogType.OkInformation, True)
        ErrorDialog.Show()
        Notice.Show()
        ' Up to ten seconds are allowed for the notice to close itself.
        WaitFor(Function() Notice.IsDisposed, 10)
        Assert.True(Notice.IsDisposed)
        Assert.True(ErrorDialog.Visible)
    End Sub

End Class
