''' <summary>
''' Holds the current process list
''' </summary>
Public Class ModelClass
    Private ProcessList As List(Of ProcessClass) 'Holds list of processes
    Public DeletedList As List(Of ProcessClass) 'Holds list of processes to be auto deleted for either not being used or being deleted before

    Public Sub New()
        ProcessList = New List(Of ProcessClass) 'Initialise both lists
        DeletedList = New List(Of ProcessClass)
    End Sub

    '----------------------------------------------------PROCESS SUBS------------------------------------------------------------------
    ''' <summary>
    ''' Adds process to process list and assigns an ID to the new process
    ''' </summary>
    ''' <param name="Process">Process to add</param>
    Public Sub AddProcess(ByVal Process As ProcessClass, Optional ByVal SetupProcess As Boolean = True)
        ' With SetupProcess False the process keeps its own order, counter and ID, and the
        ' settings counters are left as they are.
        If SetupProcess Then
            ' CustomOrderInteger is assigned before the increment, so each new process takes the
            ' current value and the next one takes the value after it.
            Process.CustomOrder = My.Settings.CustomOrderInteger 'Assign process custom order integer which at this point will always be the highest number than the rest of the processes
            My.Settings.CustomOrderInteger += 1 'Increases custom order by 1 so the next process will not have the same number

            ' Each new process gets a slightly smaller fraction than the one before, so with equal
            ' run counts the earlier added one sorts higher. For example, with 3 runs the first
            ' gets 3 + d and the next 3 + d - 0.00001.
            Process.RunCounter += My.Settings.RunCounterDouble 'Increases the process by a tiny fraction of a number so later on when ordering processes in the form, if two processes have the same amount of executions 
            My.Settings.RunCounterDouble -= 0.00001 'then the more preferred one is the one run earlier so it will be higher up on the form

            Process.ID = My.Settings.IDInteger 'Gave an ID to the new process from the approriate setting
            My.Settings.IDInteger += 1 'increase the ID to the next value so the next added process does not have the same ID

            My.Settings.Save()
        End If

        ProcessList.Add(Process) 'Adds the process to the list
    End Sub

    ''' <summary>
    ''' Changes the data of an element in a process object in the list of processes
    ''' </summary>
    ''' <param name="ProcessName">New name of process</param>
    ''' <param name="ProcessPath">New path of process or the path to find the original file</param>
    ''' <param name="RunCounterIncrease">Amount to increase process' run count</param>
    ''' <param name="CustomOrder">Set the custom order to this variable if it is not -1</param>
    ''' <param name="SetDeleted">Set the process to be deleted</param>
    Public Sub ModifyProcess(ByVal ProcessName As String, ByVal ProcessPath As String, Optional ByVal RunCounterIncrease As Double = 0, Optional ByVal CustomOrder As Integer = -1, Optional ByVal SetDeleted As Boolean = False)
        ' The process is found by its path, so ProcessPath must already belong to an item in
        ' ProcessList; the path itself cannot be changed through this sub.
        Dim TempProcess As ProcessClass = GetProcessAtIndex(GetProcessIndex(ProcessPath)) 'Assigns temp process to process found in the appropriate index

        If ProcessName <> String.Empty Then 'If process name is not empty
            TempProcess.Name = ProcessName 'Change it to the new one
        End If

        If ProcessPath <> String.Empty Then 'Same with path
            TempProcess.Path = ProcessPath
        End If

        TempProcess.RunCounter += RunCounterIncrease 'Increases run counter

        If CustomOrder <> -1 Then 'If new order is not -1 then change the order to the new order
            TempProcess.CustomOrder = CustomOrder
        End If

        ' Every call without SetDeleted sets Deleted back to False, not just calls meant to
        ' restore.
        TempProcess.Deleted = SetDeleted 'Sets deleted to whatever the parameter was specified, filled with false as default
    End Sub

    ''' <summary>
    ''' Removes process from process list, sets deleted to true and adds the process to the removed list
    ''' </summary>
    ''' <param name="Process">Process to delete</param>
    Public Sub DeleteProcess(ByVal Process As ProcessClass)
        ' Saved with the flag set, the process goes back into DeletedList on the next LoadAll.
        Process.Deleted = True 'Set to true so that when the process list is saved it will not list the deleted processes otherwise it will add them to the processList when loading again
        ProcessList.Remove(Process) 'Remove from the process list so that it cannot be executed 
        DeletedList.Add(Process) 'It is stored in the deleted list still as it may be needed if you restore it
    End Sub

    ''' <summary>
    ''' Permanently deletes a processfrom the process list. Used by the form on close to permanently delete a process so that it cannot be added to the load list again.
    ''' </summary>
    ''' <param name="Process">Process to remove</param>
    Public Sub PermanentlyDeleteprocess(ByVal Process As ProcessClass)
        Try
            ProcessList.Remove(Process) 'This removes the process from anything so therefore it will not be added to the save procceslist and will not ever be added again
            DeletedList.Remove(Process)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks for processes with the specified path in the deleted list to be restored
    ''' </summary>
    ''' <param name="Path">The path of the process to restore</param>
    Public Sub RestoreProcess(ByVal Path As String)
        Dim ProcessFound As Boolean = False

        ' Counting backwards keeps the remaining indexes valid after a removal. Every matching
        ' entry is restored, not only the first.
        For i = DeletedList.Count - 1 To 0 Step -1 'Count backwards through the deleted list
            If DeletedList(i).Path = Path Then 'If equals then found process
                DeletedList(i).Deleted = False 'Not deleted anymore
                ProcessList.Add(DeletedList(i)) 'Add to processlist again
                DeletedList.Remove(DeletedList(i)) 'Remove from deleted list
                ProcessFound = True
            End If
        Next

        ' Callers must handle this exception when the path is not in DeletedList.
        If ProcessFound = False Then
            Throw New Exception("Process Not Found") 'Throw exeption if process was not found
        End If
    End Sub

    ''' <summary>
    ''' Adds all the processes in the process list to the parameter list
    ''' </summary>
    ''' <param name="NewProcessList">The list to add the processes to</param>
    Public Sub ReturnProcessList(ByRef NewProcessList As List(Of ProcessClass))
        ' Items are appended, so anything already in NewProcessList is kept.
        For Each Item In ProcessList
            NewProcessList.Add(Item)
        Next
    End Sub

    '---------------------------------------------------GETTER FUNCTIONS---------------------------------------------------------------------------
    ''' <summary>
    ''' Returns the number of processes in the process list
    ''' </summary>
    ''' <returns>Number of processes</returns>
    Public Function NumberOfProcesses() As Integer
        Return ProcessList.Count 'Returns number of items in the process list
    End Function

    ''' <summary>
    ''' Gets the process object in the process list at the specified index
    ''' </summary>
    ''' <param name="Index">Index of the process</param>
    ''' <returns>Process at the index</returns>
    Public Function GetProcessAtIndex(ByVal Index As Integer) As ProcessClass
        Return ProcessList(Index) 'Returns the process at the index
    End Function

    ''' <summary>
    ''' Gets the index of the process with the specified path
    ''' </summary>
    ''' <param name="Path">Unique path of the process</param>
    ''' <returns>Index of the process</returns>
    Public Function GetProcessIndex(ByVal Path As String) As Integer
        Dim index As Integer

        For index = 0 To ProcessList.Count - 1
            If Path = ProcessList(index).Path Then
                Return index
            End If
        Next

        ' When no path matches, the loop has already run index up to ProcessList.Count, so this
        ' returns one past the last item and indexing with it throws ArgumentOutOfRangeException.
        Return index 'If the path was not found
    End Function

    '----------------------------------------------------------------SAVE LOAD SUBS------------------------------------------------------
    ''' <summary>
    ''' Saves the process and deleted lists to the process setting string
    ''' </summary>
    Public Sub SaveAll()
        Try
            My.Settings.ProcessString = String.Empty 'Empty the previously save string so there is no crossover of data

            ' The deleted entries are saved too, with Deleted set to True, from a copy so that
            ' ProcessList itself is left as it is.
            Dim AllProcesses As New List(Of ProcessClass)(ProcessList)
            AllProcesses.AddRange(DeletedList)

            ' Each process writes six fields, each followed by [BREAK], so a name or path that
            ' contains [BREAK] shifts every later field.
            For Each Process As ProcessClass In AllProcesses 'For every process in the processlist
                My.Settings.ProcessString += Process.Name 'Add process name to ProcessString
                My.Settings.ProcessString += "[BREAK]" 'Break to mark end of process name

                My.Settings.ProcessString += Process.Path 'Add process path to ProcessString
                My.Settings.ProcessString += "[BREAK]" 'Break to mark end of process path

                My.Settings.ProcessString += Process.RunCounter.ToString 'Add run counter to ProcessString
                My.Settings.ProcessString += "[BREAK]" 'Break for end of run count

                My.Settings.ProcessString += Process.CustomOrder.ToString 'Add customorder to ProcessString
                My.Settings.ProcessString += "[BREAK]" 'Break for end of custom order

                My.Settings.ProcessString += Process.ID.ToString 'Add the ID to ProcessString
                My.Settings.ProcessString += "[BREAK]" 'Break for end of process ID

                My.Settings.ProcessString += Process.Deleted.ToString 'Add whether the process has been deleted
                My.Settings.ProcessString += "[BREAK]" 'Break for end of deleted boolean

                My.Settings.Save()
            Next
        Catch Ex As Exception
            DisplayError(InternalError.ModelSaveAll, "") 'Display error
        End Try
    End Sub

    ''' <summary>
    ''' Loads data from the process setting string into the process and deleted lists
    ''' </summary>
    Public Sub LoadAll()
        ' If a field fails to convert, the exception is swallowed. Processes read before it stay
        ' in ProcessList and the deleted ones are not moved out.
        Try
            ' Both lists are cleared, so a second load does not double any entry.
            ProcessList.Clear() 'Clear ProcessList to prepare it for adding processes that were saved
            DeletedList.Clear()

            Dim TempString As String = My.Settings.ProcessString 'Declare TempString and assign it to the setting processstring 
            ' The string ends with [BREAK], so the split gives 6 fields per process plus one
            ' trailing empty item. For example, 2 processes give 13 items and i takes 0 and 6.
            Dim DataArray As String() = Split(TempString, "[BREAK]") 'Declare array and assign it with a split of the TempString (declared in last line) and split it when a break is found

            ' An empty setting splits into one item, so the upper bound is -1 and nothing is
            ' loaded.
            For i = 0 To DataArray.Count - 2 Step 6 'Count in 6's so it adds all the data the object needs on every iteration like the name path etc.
                Dim NewProcess As New ProcessClass 'Declare new process and initialise it
                NewProcess.Name = DataArray(i) 'Assign DataArray to corresponding variables, i and i+1 etc. hold different data so it is assigned the correct data
                NewProcess.Path = DataArray(i + 1)
                NewProcess.RunCounter = CDec(DataArray(i + 2))
                NewProcess.CustomOrder = CInt(DataArray(i + 3))
                NewProcess.ID = CInt(DataArray(i + 4))
                NewProcess.Deleted = CBool(DataArray(i + 5))
                ProcessList.Add(NewProcess)
            Next

            ' Going backwards lets RemoveAt run without shifting the items still to be checked.
            For x = ProcessList.Count - 1 To 0 Step -1 'Counts through process list in increments of 1 (counts backwards)
                If (ProcessList(x).Deleted = True) Then 'If a processname is marked as deleted then move it to the DeletedList
                    DeletedList.Add(ProcessList(x))
                    ProcessList.RemoveAt(x)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
End Class
