''' <summary>
''' Hides itself when moveImage is clicked, keeping the instance instead of disposing it.
''' </summary>
Public Class Results
    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        Me.Hide()
    End Sub
End Class
