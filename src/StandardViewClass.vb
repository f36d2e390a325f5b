Public Class StandardViewClass
    Inherits BaseViewClass
    Public Overrides Function GetProcessAtIndex(ByVal Index As Integer) As ProcessClass
        Return ModelList(Index)
    End Function
    Public Overrides Function NumberOfProcesses() As Integer
        Return ModelList.Count
    End Function
    Public Overrides Sub SetModel(ByVal Model As ModelClass)
        CurrentModel = Model
        ' A new list each time, in the model's own order.
        ModelList = New List(Of ProcessClass)
        For index = 0 To CurrentModel.NumberOfProcesses - 1
            ModelList.Add(CurrentModel.GetProcessAtIndex(index))
        Next
    End Sub
    Public Overrides Function ToString() As String
        Return "StandardViewClass"
    End Function
End Class
