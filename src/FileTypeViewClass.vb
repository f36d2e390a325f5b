Public Class FileTypeViewClass
    Inherits BaseViewClass
    Public Overrides Function GetProcessAtIndex(ByVal Index As Integer) As ProcessClass
        Return ModelList(Index)
    End Function
    Public Overrides Function NumberOfProcesses() As Integer
        Return ModelList.Count
    End Function
    Private Function CompareTwoProcesses(ByVal Lhs As ProcessClass, ByVal Rhs As ProcessClass) As Integer
        ' Grouped by the extension of Path, in alphabetical order of the extension.
        Return IO.Path.GetExtension(Lhs.Path).CompareTo(IO.Path.GetExtension(Rhs.Path))
    End Function
    Public Overrides Sub SetModel(ByVal Model As ModelClass)
        CurrentModel = Model
        ' A new list each time, so sorting does not reorder the model.
        ModelList = New List(Of ProcessClass)
        For index = 0 To CurrentModel.NumberOfProcesses - 1
            ModelList.Add(CurrentModel.GetProcessAtIndex(index))
        Next
        ModelList.Sort(AddressOf CompareTwoProcesses)
    End Sub
    Public Overrides Function ToString() As String
        Return "FileTypeViewClass"
    End Function
End Class
