Public Class waitngForm
    ''' <summary>
    ''' showWaiting opens this window with the text to show while a long call runs, and closes it
    ''' on the next call.
    ''' </summary>
    Public Sub New(ByVal msg As String)
        InitializeComponent()
        labMessage.Text = msg
    End Sub
End Class
