''' <summary>
''' Lists the terminals of the organization and group selected in the main window, showing each
''' one's venue and flag, and sends a new flag number for the chosen terminal. The list is filled
''' when the form opens and again after every SET FLAG, so the flags shown follow what the server
''' now holds. Picking a row copies its flag into the box for editing. A successful set also
''' refetches cy, so the main window sees the new flag.
''' </summary>
Public Class ResetTerminals
    Private Sub ResetTerminals_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadTerminals()
    End Sub

    Private Sub loadTerminals()
        lstTerminals.Items.Clear()
        Try
            ' If this fetch fails, the list stays empty because it was cleared above, and the
            ' error label shows the message.
            Dim t As EVVETIX.Terminals = wsd.GetTerminals(org, grp)
            ' The first column holds the lid that SET FLAG sends.
            For i As Integer = 0 To t.ntm - 1
                Dim ltm As New ListViewItem(t.trm(i).lid.ToString)
                ltm.SubItems.Add(t.trm(i).ven)
                ' Column index 2 holds the flag, which the selection handler reads back into the
                ' flag box.
                ltm.SubItems.Add(t.trm(i).flg.ToString)
                lstTerminals.Items.Add(ltm)
            Next
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub lstTerminals_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTerminals.SelectedIndexChanged
        If lstTerminals.SelectedItems.Count > 0 Then txtFlag.Text = lstTerminals.SelectedItems(0).SubItems(2).Text
    End Sub

    Private Sub btnSetFlag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetFlag.Click
        labError.Text = Nothing
        Dim f As Integer
        If lstTerminals.SelectedItems.Count = 0 Then
            labError.Text = "SELECT A TERMINAL"
            Exit Sub
        End If
        ' The text is trimmed before parsing, so " 3 " gives 3, while "3a" fails and nothing is
        ' sent.
        If Not Integer.TryParse(txtFlag.Text.Trim, f) Then
            labError.Text = "ENTER A FLAG NUMBER"
            Exit Sub
        End If
        Try
            labError.Text = wsd.SetTerminalFlag(CLng(lstTerminals.SelectedItems(0).Text), f)
            ' The main window's venue boxes read the flags from cy.
            If labError.Text = "success" Then cy = wsd.GetCommunity(CmyName)
            ' The list is reloaded even when the reply is not success, so it always shows the
            ' server's current flags.
            loadTerminals()
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub
End Class
