Public Class SndMsg
    Private Sub SndMsg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The message goes to the main window's selection: an empty group or a venue lid of 0
        ' widens it to the whole organization or group.
        labTo.Text = cmy & "  " & org & "  " & grp & "  " & ven
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        labError.Text = Nothing
        If txtMessage.Text.Trim = "" Then
            labError.Text = "ENTER A MESSAGE"
            Exit Sub
        End If
        Try
            Dim rts As String = wsd.SendMessage(cmy, org, grp, lid, txtMessage.Text.Trim)
            If rts = "success" Then rts = "MESSAGE SENT"
            labError.Text = rts
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub
End Class
