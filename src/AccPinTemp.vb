''' <summary>
''' Holds the same three public string fields, exm, acc and pin.
''' </summary>
Public Class AccPinTemp
    Public exm As String
    Public acc As String
    Public pin As String
End Class
