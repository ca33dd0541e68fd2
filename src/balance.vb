''' <summary>
''' Pairs two public string fields, exm and bal, with no methods.
''' </summary>
Public Class balance
    Public exm As String
    Public bal As String
End Class
