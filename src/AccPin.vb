''' <summary>
''' Holds three public string fields, exm, acc and pin, without behavior.
''' </summary>
Public Class AccPin
    Public exm As String
    Public acc As String
    Public pin As String
End Class
