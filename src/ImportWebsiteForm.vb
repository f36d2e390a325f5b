Public Class ImportWebsiteForm
    Private Sub CancelSaveWebsiteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelImportButton.Click
        Me.Close()
    End Sub

    Private Sub ImportWebsiteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportWebsiteButton.Click
        Dim ImportProcess As ProcessClass
        Dim Filter As String

        If isURL(URLTextBox.Text) = True Then
            Filter = URLTextBox.Text
            If Not Filter.ToLower.StartsWith("http://") And Not Filter.ToLower.StartsWith("https://") Then
                Filter = "http://" + Filter
            End If
            For Each ImportProcess In ProcessList
                If Filter = ImportProcess.Path Then
                    Dim ErrorMessage As New DialogForm("Error: Duplicate URL.  Please enter a non duplicate URL or cancel.", "Folder Organizer - Import UR", DialogForm.DialogType.OkError, False)
                    ErrorMessage.ShowDialog()
                    Exit Sub
                End If
            Next
            Try
                ' If RestoreProcess does not throw, the deleted entry is back and nothing is
                ' added; a failure means the address is new.
                Model.RestoreProcess(Filter)
                RefreshListView()
                Me.Close()
                Exit Sub
            Catch ex As Exception
            End Try

            ImportProcess = New ProcessClass
            ImportProcess.Path = Filter
            ImportProcess.Name = TrimUrl(Filter)

            ModifyProcess(ProcessModification.Add, ImportProcess, "", "", 0, -1)
            RefreshListView()

            Me.Close()
        Else
            Dim ErrorMessage As New DialogForm("Invalid URL.  Please enter a valid URL.", "Folder Organizer - Import UR", DialogForm.DialogType.OkError, False)
            ErrorMessage.ShowDialog()
        End If
    End Sub

    Private Sub URLTextBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles URLTextBox.DragDrop
        Dim draggedContent As String = ""

        draggedContent = e.Data.GetData(DataFormats.StringFormat).ToString

        ' A dropped string that fails isURL leaves the current text unchanged.
        If isURL(draggedContent) = True Then
            URLTextBox.Text = draggedContent
        End If
    End Sub

    Private Sub URLTextBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles URLTextBox.DragEnter
        ' Without a non-None effect, WinForms refuses the drop and DragDrop never fires, so only
        ' string data can be dropped.
        If e.Data.GetDataPresent(DataFormats.StringFormat) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

End Class
