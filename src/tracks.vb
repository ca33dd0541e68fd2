''' <summary>
''' Holds four string values that the constructor sets together; each one can then be read or
''' replaced through its own property, and no value is checked or converted.
''' </summary>
Public Class tracks
    Private _name As String
    Private _cost As String
    Private _curr As String
    Private _last As String
    ''' <summary>
    ''' The arguments map by position: a goes to Name, b to Cost, c to Curr and e to Last, and null
    ''' or empty strings are stored as given.
    ''' </summary>
    Public Sub New(ByVal a As String, ByVal b As String, ByVal c As String, ByVal e As String)
        _name = a
        _cost = b
        _curr = c
        _last = e
    End Sub
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    ''' <summary>
    ''' Cost is stored as a string, so any numeric use has to parse it first.
    ''' </summary>
    Public Property Cost() As String
        Get
            Return _cost
        End Get
        Set(ByVal value As String)
            _cost = value
        End Set
    End Property
    Public Property Curr() As String
        Get
            Return _curr
        End Get
        Set(ByVal value As String)
            _curr = value
        End Set
    End Property
    Public Property Last() As String
        Get
            Return _last
        End Get
        Set(ByVal value As String)
            _last = value
        End Set
    End Property
End Class
