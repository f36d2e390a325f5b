''' <summary>
''' Holds one entry's data: name, path, a Decimal run counter, custom order, ID and a Deleted flag,
''' defaulting to empty strings, zero and False. The Deleted flag makes RefreshListView leave a row
''' out of the list view while it stays in ProcessList. WriteAllDataToFile writes the six properties
''' as one line each, and ReadInDataFile reads them back in the same order. ToString returns the
''' name, so anything that displays the object shows its name.
''' </summary>
Public Class ProcessClass
    Private _Name As String = ""
    Private _Path As String = ""
    Private _RunCounter As Decimal = 0
    Private _CustomOrder As Integer = 0
    Private _ID As Integer = 0
    Private _Deleted As Boolean = False

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property Path() As String
        Get
            Return _Path
        End Get
        Set(ByVal value As String)
            _Path = value
        End Set
    End Property

    Public Property RunCounter() As Decimal
        Get
            Return _RunCounter
        End Get
        Set(ByVal value As Decimal)
            _RunCounter = value
        End Set
    End Property

    Public Property CustomOrder() As Integer
        Get
            Return _CustomOrder
        End Get
        Set(ByVal value As Integer)
            _CustomOrder = value
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property

    Public Property Deleted() As Boolean
        Get
            Return _Deleted
        End Get
        Set(ByVal value As Boolean)
            _Deleted = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return _Name
    End Function

End Class
