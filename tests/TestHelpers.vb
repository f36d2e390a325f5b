Imports System.Linq
Imports System.Reflection
Imports Folder_Organizer.My

''' <summary>
''' Shared set-up: a clean program state in a work folder of its own, a message pump, and a timer
''' that answers the modal forms the program opens.
''' </summary>
Module TestHelpers

    Public ReadOnly WorkFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "FolderOrganizerTests")

    ''' <summary>
    ''' Closes every open form and starts from default settings, an empty model and an empty work
    ''' folder holding the "C:" folder that ImportForm reads.
    ''' </summary>
    Sub Reset()
        Watcher.Start()
        Answered.Clear()
        isExit = True
        For Each Open In Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            Open.Close()
        Next
        isExit = False
        Settings.Reset()
        Model = New ModelClass
        ProcessList.Clear()
        FolderOrganizerModule.View = New StandardViewClass
        If IO.Directory.Exists(WorkFolder) Then IO.Directory.Delete(WorkFolder, True)
        IO.Directory.CreateDirectory(IO.Path.Combine(WorkFolder, "C:"))
        Environment.CurrentDirectory = WorkFolder
        ' Website icons are asked of a closed port on this machine, never of the site itself.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://localhost:1")
    End Sub

    ''' <summary>
    ''' Shows the main window, as the start does, and adds an entry for each path.
    ''' </summary>
    Function MainWith(ByVal ParamArray Paths() As String) As MAINForm
        MyProject.Forms.MAINForm.Show()
        For Each EntryPath In Paths
            ModifyProcess(ProcessModification.Add, New ProcessClass With {.Name = IO.Path.GetFileNameWithoutExtension(EntryPath), .Path = EntryPath})
        Next
        RefreshListView()
        Return MyProject.Forms.MAINForm
    End Function

    ''' <summary>
    ''' The names shown in the main window's list, in order.
    ''' </summary>
    Function ListedNames() As String()
        Return MyProject.Forms.MAINForm.ProcessListView.Items.Cast(Of ListViewItem).Select(Function(Item) Item.Text).ToArray()
    End Function

    Sub WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 5)
        Dim Ends As Date = Date.Now.AddSeconds(Seconds)
        Do Until Condition() OrElse Date.Now > Ends
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Calls a form's private event handler, as the event would.
    ''' </summary>
    Sub Raise(ByVal Target As Object, ByVal Handler As String, Optional ByVal Args As EventArgs = Nothing)
        Target.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Target, If(Args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Drops data on the main window's list at a point of the screen.
    ''' </summary>
    Sub Drop(ByVal Main As MAINForm, ByVal Data As DataObject, Optional ByVal At As Point = Nothing)
        Raise(Main, "ProcessListView_DragDrop", New DragEventArgs(Data, 0, At.X, At.Y, DragDropEffects.All, DragDropEffects.Copy))
    End Sub

    ''' <summary>
    ''' Answers Mono's open-file dialog: types the file's path into its only editable box and opens it.
    ''' </summary>
    Sub ChooseFile(ByVal Dialog As Form, ByVal FileName As String)
        Dim Pending As New Stack(Of Control)({Dialog})
        Do While Pending.Count > 0
            Dim Current As Control = Pending.Pop()
            If TypeOf Current Is ComboBox AndAlso CType(Current, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then
                Current.Text = IO.Path.Combine(WorkFolder, FileName)
            End If
            For Each Child As Control In Current.Controls
                Pending.Push(Child)
            Next
        Loop
        CType(Dialog.AcceptButton, Button).PerformClick()
    End Sub

    Private Answer As Action(Of Form)
    Private Messages As New List(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private WithEvents Watcher As New Timer With {.Interval = 100}

    ''' <summary>
    ''' Answers the topmost modal form in every test, so that no dialog can hold a test up: message
    ''' dialogs and the error form are closed, any other form goes once to the reply that Answering
    ''' gives and is closed if it is still open after that. The reply runs after the tick, so that
    ''' the timer also ticks in a dialog it opens.
    ''' </summary>
    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        Dim Top As Form = Windows.Forms.Application.OpenForms.Cast(Of Form).LastOrDefault(Function(Open) Open.Modal AndAlso Open.Visible)
        If Top Is Nothing Then Return
        If TypeOf Top Is DialogForm Then Messages.Add(CType(Top, DialogForm).MessageLabel.Text)
        Dim Reply As Action(Of Form) = Answer
        If Reply Is Nothing OrElse Not Answered.Add(Top) OrElse TypeOf Top Is DialogForm OrElse TypeOf Top Is ERRORFORM Then
            Top.BeginInvoke(New Action(AddressOf Top.Close))
        Else
            Top.BeginInvoke(Sub() Reply(Top))
        End If
    End Sub

    ''' <summary>
    ''' Runs Action with Reply answering the modal forms it opens, and returns the message of each
    ''' dialog met.
    ''' </summary>
    Function Answering(ByVal Action As Action, Optional ByVal Reply As Action(Of Form) = Nothing) As List(Of String)
        Messages = New List(Of String)
        Answered.Clear()
        Answer = Reply
        Try
            Action()
        Finally
            Answer = Nothing
        End Try
        Return Messages
    End Function

End Module
