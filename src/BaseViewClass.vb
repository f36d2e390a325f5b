''' <summary>
''' Base for the view classes: SetModel fills ModelList from the Model in the view's own order, and
''' the two queries then read that list.
''' </summary>
Public MustInherit Class BaseViewClass
    Protected CurrentModel As ModelClass
    Protected ModelList As List(Of ProcessClass)
    Public MustOverride Function GetProcessAtIndex(ByVal Index As Integer) As ProcessClass
    Public MustOverride Function NumberOfProcesses() As Integer
    Public MustOverride Sub SetModel(ByVal Model As ModelClass)
End Class
