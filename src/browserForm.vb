''' <summary>
''' Declares the class browserForm with an empty body.
''' </summary>
Public Class browserForm

End Class
