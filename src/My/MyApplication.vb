Namespace My

    ''' <summary>
    ''' The start: StartupForm opens first and closes itself once it has shown IntroMessageForm or
    ''' MAINForm, so the program lives on until the last form closes. Settings are saved on exit.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Folder_Organizer.StartupForm
        End Sub

    End Class

End Namespace
