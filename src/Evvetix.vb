Public Class Evvetix
    Public org As String
    Public grp As String
    ''' <summary>
    ''' Single holds about seven significant digits, so extra precision gets rounded.
    ''' </summary>
    Public exx As Single
End Class
