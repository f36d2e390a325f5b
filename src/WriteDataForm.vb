''' <summary>
''' Copies the typed description into Description, then writes all data to "DataFile.txt" and
''' closes; cancel just closes.
''' </summary>
Public Class WriteDataForm

    Private Sub WriteDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteDataButton.Click
        Description = DescriptionTextBox.Text
        WriteAllDataToFile("DataFile.txt")
        Me.Close()
    End Sub

    Private Sub CancelSendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelSendButton.Click
        ' Closing here leaves Description unchanged and writes nothing.
        Me.Close()
    End Sub
End Class
