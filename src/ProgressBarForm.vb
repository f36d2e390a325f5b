''' <summary>
''' Loading form whose timer raises LoadingProgressBar by one per tick; once Value would pass the
''' bar's maximum, the setter throws, which sets Abort and closes the form.
''' </summary>
Public Class ProgressBarForm
    Private Sub ProgressBarForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadingTimer.Start()

        Application.DoEvents()
    End Sub

    Private Sub LoadingTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadingTimer.Tick
        Try
            LoadingProgressBar.Value += 1

            Application.DoEvents()
        Catch ex As Exception
            Abort = True

            Me.Close()
        End Try
    End Sub
End Class
