Public Class ModelDataForm
    ''' <summary>
    ''' Row order in ProcessListView matches this list's order, so a selected row index reads the
    ''' same entry here.
    ''' </summary>
    Private NewProcessList As New List(Of ProcessClass)
    'Reloads all processes
    Public Sub Reload()
        'Clears the process list
        Me.ProcessListView.Items.Clear()
        NewProcessList.Clear()

        For x As Integer = 0 To Model.NumberOfProcesses - 1
            NewProcessList.Add(Model.GetProcessAtIndex(x))
        Next

        For Each proc As ProcessClass In NewProcessList
            'Creates a new list view item
            Dim TempItem As New ListViewItem(proc.ID.ToString)

            'Adds the other data into its subitems
            TempItem.SubItems.Add(proc.Name)
            TempItem.SubItems.Add(proc.Path)
            TempItem.SubItems.Add(proc.RunCounter.ToString)
            TempItem.SubItems.Add(proc.CustomOrder.ToString)

            'Adds the item to the end of the list.
            Me.ProcessListView.Items.Add(TempItem)
        Next
    End Sub

    Private Sub ModelDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Refreshes the information
        Reload()
    End Sub

    Private Sub ProcessListView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessListView.SelectedIndexChanged
        ' With no selection SelectedIndices(0) throws, which is swallowed, leaving the boxes
        ' unchanged.
        Try
            'Gets the index of the selected item
            Dim index As Integer = Me.ProcessListView.SelectedIndices(0)

            Me.NameTextBox.Text = NewProcessList(index).Name
            Me.PathTextBox.Text = NewProcessList(index).Path
            Me.UIDNumericUpDown.Value = NewProcessList(index).ID
            Me.RCNumericUpDown.Value = NewProcessList(index).RunCounter
            Me.CONumericUpDown.Value = NewProcessList(index).CustomOrder
        Catch ex As Exception

        End Try
    End Sub
End Class
