''' <summary>
''' Lists the tellers available to the main window's community, organization and group, and starts,
''' locks or sets up a named teller through the web service. Each action first checks that a name
''' was entered, shows the service's reply in the error label, and then reloads the list, so each
''' teller's name, lid and flag reflect the change. Picking a row copies its name into the name box,
''' so an action can target a listed teller or a typed name.
''' </summary>
Public Class formTellerLogin
    Private Sub formTellerLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadTellers()
    End Sub

    Private Sub loadTellers()
        lstTellers.Items.Clear()
        Try
            ' If this fetch fails, the list stays cleared and the error label shows the message.
            Dim t As EVVETIX.Tellers = wsd.tellersAvailable(cmy, org, grp)
            For i As Integer = 0 To t.ntl - 1
                Dim ltm As New ListViewItem(t.tel(i).nam)
                ltm.SubItems.Add(t.tel(i).lid.ToString)
                ltm.SubItems.Add(t.tel(i).flg.ToString)
                lstTellers.Items.Add(ltm)
            Next
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub lstTellers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTellers.SelectedIndexChanged
        If lstTellers.SelectedItems.Count > 0 Then txtTeller.Text = lstTellers.SelectedItems(0).Text
    End Sub

    ''' <summary>
    ''' True, with a message, when no teller name is entered.
    ''' </summary>
    Private Function noTeller() As Boolean
        labError.Text = Nothing
        If txtTeller.Text.Trim = "" Then labError.Text = "ENTER TELLER NAME"
        ' A name made only of spaces counts as empty, the same way as the test above.
        Return txtTeller.Text.Trim = ""
    End Function

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If noTeller() Then Exit Sub
        Try
            ' The reply is the terminal the teller now works at.
            Dim t As EVVETIX.Terminal = wsd.tellerStart(txtTeller.Text.Trim, cmy, org, grp)
            ' On success the label shows the venue of the returned terminal; otherwise it shows
            ' the service's own text from exm.
            labError.Text = If(t.exm = "success", "STARTED AT " & t.ven, t.exm)
            loadTellers()
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub btnLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLock.Click
        If noTeller() Then Exit Sub
        Try
            labError.Text = wsd.tellerLock(txtTeller.Text.Trim, cmy, org, grp)
            loadTellers()
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub btnSetupVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupVenue.Click
        ' The name is checked before the venue, so when both are missing only ENTER TELLER NAME
        ' appears.
        If noTeller() Then Exit Sub
        ' The teller is set up at the venue selected in the main window.
        If lid = 0 Then
            labError.Text = "SELECT A VENUE FIRST"
            Exit Sub
        End If
        Try
            ' lid is the venue selected in the main window, already checked to be non-zero; the
            ' service's reply is shown as it is.
            labError.Text = wsd.tellerSetupVenue(txtTeller.Text.Trim, cmy, org, grp, lid)
            loadTellers()
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub
End Class
