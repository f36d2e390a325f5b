''' <summary>
''' A message with an OK button, built new for each use. A notice made with AutoClose closes by
''' itself after a few seconds.
''' </summary>
Public Class DialogForm

    ''' <summary>
    ''' Kinds of dialogs
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum DialogType As Byte
        OkInformation
        OkError
    End Enum

    ''' <summary>
    ''' Shows the message under the title, with the icon of its type
    ''' </summary>
    ''' <param name="Message">String</param>
    ''' <param name="Title">String</param>
    ''' <param name="Type">DialogType</param>
    ''' <param name="AutoClose">Boolean</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Message As String, ByVal Title As String, ByVal Type As DialogType, ByVal AutoClose As Boolean)
        InitializeComponent()
        Me.MessageLabel.Text = Message
        Me.Text = Title
        If Type = DialogType.OkError Then
            Me.IconPictureBox.Image = SystemIcons.Error.ToBitmap
        Else
            Me.IconPictureBox.Image = SystemIcons.Information.ToBitmap
        End If
        Me.AutoCloseTimer.Enabled = AutoClose
    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Me.Close()
    End Sub

    Private Sub AutoCloseTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCloseTimer.Tick
        AutoCloseTimer.Stop()
        Me.Close()
    End Sub
End Class
