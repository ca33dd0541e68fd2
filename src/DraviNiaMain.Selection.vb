' Drives a cascading selection of community, then organization, then group, then venue on the main
' form, and the admin actions that work on the current selection. Each level resets the levels
' below it: names go empty, indexes odx, gdx and vdx go to -1, lid goes to 0 and sid to "0", and
' ClearVenue empties the venue fields before the lists are filled again from cy. Organization and
' group selection load rate and idle values from cy, and venue selection reads balances through
' wsd. Add and delete actions confirm through qes.message and then reload cy with
' wsd.GetCommunity, so the lists match the server. Long remote calls disable and recolour their
' button and call Application.DoEvents so the change is painted before the call blocks the form.
Imports System.net.mail
Imports System.Windows
Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the community and resets every lower level, so no organization, group or venue stays
    ''' selected. An exception from any step, including the reload, ends in the single not-found
    ''' message.
    ''' </summary>
    Private Sub SelectCommunity()
        Try
            labError.Text = Nothing
            ' The fetch comes first, so if it throws, the lists and selection state below are left
            ' as they were.
            cy = wsd.GetCommunity(CmyName)
            lstOrg.Items.Clear()
            lstGrp.Items.Clear()
            lstVen.Items.Clear()
            ' exx stays 1.0 until SelectGroup loads the selected group's own value.
            exx = 1.0
            org = ""
            grp = ""
            ven = ""
            odx = -1
            gdx = -1
            vdx = -1
            txtTid.Text = ""
            txtRace.Text = ""
            lid = 0
            sid = "0"
            ' DisplaySelected runs after the names are cleared, so the info list shows the
            ' community with blank lower levels.
            ClearVenue()
            DisplaySelected()
            DisplayOrg()
            getTracks()
        Catch ex As Exception
            displayErrorMessage("COMMUNITY NOT FOUND! " & cmy)
        End Try
    End Sub

    ''' <summary>
    ''' Modes 0, 1 and 2 each set a caption and colour. Any other value leaves the button unchanged,
    ''' but it is still stored in ReportMode and written to the setting.
    ''' </summary>
    Public Sub SetReportMode(ByVal mode As Integer)
        ReportMode = mode
        If mode = 0 Then
            btnReport.Text = "REPORT SOURCE"
            btnReport.BackColor = Color.LightGreen
        ElseIf mode = 1 Then
            btnReport.Text = "REPORT LOCAL"
            btnReport.BackColor = Color.IndianRed
        ElseIf mode = 2 Then
            btnReport.Text = "REPORT US DOLLAR"
            btnReport.BackColor = Color.Gold
        End If
        ' Lets the new caption and colour paint before the settings write.
        Application.DoEvents()
        My.Settings.reportMode = ReportMode
    End Sub
    ''' <summary>
    ''' Reads org, which the caller has already set, and resets the group and venue levels. odx must
    ''' be set before SetOrgRates, which indexes cy.org(odx).
    ''' </summary>
    Private Sub SelectOrganization()
        Try
            labError.Text = Nothing
            lstGrp.Items.Clear()
            lstVen.Items.Clear()
            exx = 1.0
            grp = ""
            ven = ""
            gdx = -1
            vdx = -1
            lid = 0
            sid = "0"
            ClearVenue()
            ' With no organization chosen, it stops after the resets, and odx keeps its earlier
            ' value.
            If org = "" Then Return
            odx = GetOdx(org)
            SetOrgRates()
            ' Reapplies the current mode so the report button's caption and colour are shown
            ' again.
            SetReportMode(ReportMode)
            DisplaySelected()
            DisplayGrp()
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    ''' <summary>The rate globals and the currency label from the selected organization (odx); EXCHANGE RATES calls it after a save.</summary>
    Friend Sub SetOrgRates()
        ' Needs a valid odx. SelectOrganization sets it just before calling this.
        exc = cy.org(odx).exc
        exz = cy.org(odx).exz
        exr = cy.org(odx).exr
        exy = cy.org(odx).exy
        labCurrency.Text = exc
    End Sub
    ''' <summary>
    ''' Clears grp before reading it again from lstGrp.Text. If nothing is selected, grp stays empty
    ''' and the method returns once the info list is refreshed.
    ''' </summary>
    Private Sub SelectGroup()
        Try
            labError.Text = Nothing
            lstVen.Items.Clear()
            lid = 0
            sid = "0"
            grp = ""
            ven = ""
            vdx = -1
            ClearVenue()
            grp = lstGrp.Text
            DisplaySelected()
            If grp = "" Then Return
            gdx = GetGdx(grp)
            ' exx and idleSec come from the chosen group, so they change whenever the group
            ' changes.
            exx = cy.org(odx).grp(gdx).exx
            idleSec = cy.org(odx).grp(gdx).idl
            DisplayVen()
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Needs ven and lid set by the caller and valid odx and gdx. It searches the group's nvn
    ''' venues for the one whose name (any case) and lid both match. Two venues with the same name
    ''' in one group are told apart by lid.
    ''' </summary>
    Private Sub SelectVenue()
        DisplaySelected()
        If ven = "" Then Return

        Dim aven As String = "", bven As String = ""
        Dim indx As Integer = 0

        labError.Text = Nothing
        vdx = -1
        For indx = 0 To cy.org(odx).grp(gdx).nvn - 1
            aven = cy.org(odx).grp(gdx).ven(indx).ven.ToUpper
            ' bven ends up holding the lid of the matched entry, because the loop exits right
            ' after the match. It is then used for the account PIN lookup.
            bven = cy.org(odx).grp(gdx).ven(indx).lid
            If aven = ven.ToUpper And lid = bven Then
                vdx = indx
                Exit For
            End If
        Next
        ' Clears the fields after the search and before filling them, which also resets
        ' VenChanged.
        ClearVenue()

        Dim ap As New EVVETIX.AccPin
        ap = wsd.getAccountPin(Long.Parse(bven))
        b8US.Text = ap.accUS
        b9US.Text = ap.pinUS

        ' Fills b(1) to b(13) in the same order ClearVenue clears them. sid takes the trimmed text
        ' of the venue's lid.
        With cy.org(odx).grp(gdx).ven(vdx)
            lid = .lid
            sid = lid.ToString.Trim
            b(1).Text = .lid.ToString
            b(2).Text = .org
            b(3).Text = .grp
            b(4).Text = .ven
            b(5).Text = .typ
            ' The balance lookups are skipped for this one community code, so b(6) stays blank
            ' from ClearVenue.
            If cmy <> "PYDG" Then
                ba = New EVVETIX.balance
                ba = wsd.GetBalance(lid)
                ' "success" in exm means the lookup worked. An empty balance is shown as blank,
                ' and any other exm text goes to labError.
                If ba.exm = "success" Then
                    labError.Text = ""
                    If String.IsNullOrEmpty(ba.bal) Then
                        b(6).Text = ""
                    Else : b(6).Text = ba.bal
                    End If
                Else
                    labError.Text = ba.exm
                End If
                ' The US balance is fetched only for the EVVETIX, SOLVARA and SNG communities.
                If cmy = "EVVETIX" Or cmy = "SOLVARA" Or cmy = "SNG" Then
                    ba = New EVVETIX.balance
                    ba = wsd.GetBalanceUS(lid)
                    If ba.exmUS = "success" Then
                        ' A successful lookup with an empty US balance still puts exmUS in
                        ' labError and blanks b6US.
                        If String.IsNullOrEmpty(ba.balUS) Then
                            labError.Text = ba.exmUS
                            b6US.Text = ""
                        Else
                            b6US.Text = ba.balUS
                        End If
                    Else
                        labError.Text = ba.exmUS
                    End If
                End If
            End If
            b(7).Text = .cid.ToString
            b(8).Text = .acc
            b(9).Text = .pin
            b(10).Text = .job.ToString
            b(11).Text = .tx1
            b(12).Text = .tx2
            b(13).Text = .flg.ToString
        End With
        ' Marks the freshly loaded venue as unchanged, so only later edits count as changes.
        btnSave.BackColor = Color.LightGreen
        VenChanged = False
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Runs only when the fetched track has at least one entry (nts &gt; 0). The race spinner is
    ''' set one below the current race: crc 5 gives 4, and crc 1 or 99 and above gives 1.
    ''' </summary>
    Private Sub SelectTid()
        Try
            labError.Text = Nothing
            tk = wsd.GetTrack(tid)
            If tk.nts > 0 Then
                ClearBet()
                tid = lstTid.SelectedItems(0).Text
                txtTid.Text = tid
                txtRace.Text = tk.trk(0).crc.ToString
                labTrk.Text = tk.trk(0).trk.ToUpper
                labNrs.Text = tk.trk(0).nrs
                ' Maximum changes only when nrs is positive. The value set below must fit inside
                ' the spinner's range, or the control throws and the catch shows the message.
                If tk.trk(0).nrs > 0 Then numRace.Maximum = tk.trk(0).nrs
                If tk.trk(0).crc > 1 And tk.trk(0).crc < 99 Then
                    numRace.Value = tk.trk(0).crc - 1
                Else
                    numRace.Value = 1
                End If
            End If
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks fields b(1) to b(13) and the two US account fields. It also turns the save button
    ''' green and clears VenChanged, so no pending edit is carried over to another venue.
    ''' </summary>
    Private Sub ClearVenue()
        Try
            Dim indx As Integer
            For indx = 1 To 13
                b(indx).Text = ""
            Next
            b8US.Text = ""
            b9US.Text = ""
            btnSave.BackColor = Color.LightGreen
            VenChanged = False
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists organizations 0 to nog-1 in cy order. That order is what GetOdx's index refers to. No
    ''' item is left selected, so the user must pick one.
    ''' </summary>
    Private Sub DisplayOrg()
        Try
            Dim indx As Integer
            labError.Text = Nothing
            lstOrg.Items.Clear()
            For indx = 0 To cy.nog - 1
                lstOrg.Items.Add(cy.org(indx).org)
            Next
            lstOrg.SelectedIndex = -1
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the current odx. When the organization has no groups (ngp = 0), the list stays empty.
    ''' </summary>
    Private Sub DisplayGrp()
        Try
            Dim indx As Integer
            labError.Text = Nothing
            lstGrp.Items.Clear()
            If cy.org(odx).ngp > 0 Then
                For indx = 0 To cy.org(odx).ngp - 1
                    lstGrp.Items.Add(cy.org(odx).grp(indx).grp)
                Next
                lstGrp.SelectedIndex = -1
            End If
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the four rows from the current names. Each row gets a new ListViewItem, because one
    ''' item cannot be added to a ListView twice.
    ''' </summary>
    Private Sub DisplaySelected()
        Try
            labError.Text = Nothing
            lstInfo.Items.Clear()

            Dim lstItem As New ListViewItem
            lstItem.Text = "COMMUNITY"
            lstItem.SubItems.Add(cmy)
            lstInfo.Items.Add(lstItem)

            lstItem = New ListViewItem
            lstItem.Text = "ORGANIZATION"
            lstItem.SubItems.Add(org)
            lstInfo.Items.Add(lstItem)

            lstItem = New ListViewItem
            lstItem.Text = "GROUP"
            lstItem.SubItems.Add(grp)
            lstInfo.Items.Add(lstItem)

            lstItem = New ListViewItem
            lstItem.Text = "VENUE"
            lstItem.SubItems.Add(ven)
            lstInfo.Items.Add(lstItem)

        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub
    Private Sub UpdateVenue()

    End Sub
    ''' <summary>
    ''' Needs a selected group (gdx ≥ 0) and confirmation. On "success" it reloads cy, drops the
    ''' group and venue indexes and refills the group list. Any other reply is shown with an ERROR
    ''' prefix.
    ''' </summary>
    Private Sub DeleteGroup()
        Dim ans As String
        Try
            labError.Text = Nothing
            If gdx < 0 Then Return
            If qes.message(4, "DELETE GROUP", "DELETE GROUP " & grp) Then
                ans = wsd.DeleteGroup(org, grp)
                If ans = "success" Then
                    cy = wsd.GetCommunity(CmyName)
                    gdx = -1
                    vdx = -1
                    DisplayGrp()
                    lstVen.Items.Clear()
                Else
                    labError.Text = "ERROR " & ans
                End If
            End If
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The local grp hides the form's grp field, so adding a group does not change the current
    ''' selection.
    ''' </summary>
    Private Sub AddNewGroup()
        Dim grp As String
        Dim ans As String
        labError.Text = Nothing
        If org = "" Then
            qes.message(3, "ADD GROUP", "ADD GROUP" & "||" & "NEED ORGANIZATION")
            Return
        End If
        Try
            Dim wtax As Double = 0
            Dim staxR As Double = 0
            If qes.message(2, "ADD GROUP", "ADD NEW GROUP|" &
                                  "TO " & org & " ORGANIZATION||" &
                                  "Enter the Group Name") Then
                grp = qes.textOut.Trim
                ' Refuses a name that GetGdx already finds in the selected organization.
                If GetGdx(qes.textOut) = -1 Then
                    ' A cancelled prompt or text that is not a number gives a rate of 0. Entering
                    ' 0.03 sends 3%.
                    If qes.message(2, "NEW GROUP", "ENTER THE WINNING TAX RATE||eg 0.03 = 3% Tax Rate") Then
                        If Not Double.TryParse(qes.textOut, wtax) Then wtax = 0
                    End If
                    If qes.message(2, "NEW GROUP", "ENTER THE SALES TAX RATE||eg 0.10 = 10% Tax Rate") Then
                        If Not Double.TryParse(qes.textOut, staxR) Then staxR = 0
                    End If
                    ' Sends the trimmed name and its lower-case form. The group list is reloaded
                    ' only on "success".
                    ans = wsd.AddGroup(org, grp, grp.ToLower, wtax, staxR)
                    If ans = "success" Then
                        cy = wsd.GetCommunity(CmyName)
                        DisplayGrp()
                    End If
                Else
                    displayErrorMessage("ADD GROUP  " & qes.textOut & "  EXISTING NAME")
                End If
            End If
        Catch ex As Exception
            displayErrorMessage("ADD GROUP ERROR " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs a selected organization and group. It sends a placeholder venue with lid 0 to
    ''' wsd.NewTerminal and reads the returned lid and exm.
    ''' </summary>
    Private Sub AddNewVenue()
        Dim w As EVVETIX.Venue
        If odx < 0 Or gdx < 0 Then
            ans = qes.message(3, "ADD NEW VENUE", "Organization||and||Group||needed")
            Return
        End If
        ClearVenue()
        w = New EVVETIX.Venue
        w.lid = 0
        w.org = cy.org(odx).org
        w.grp = cy.org(odx).grp(gdx).grp
        w.ven = "NewVenue"
        w.typ = "W"
        w.bal = 0
        w.cid = 0
        w.acc = " "
        w.pin = " "
        w.job = "b"
        w.tx1 = " "
        w.tx2 = " "
        w.flg = 0
        ' On success lid and ven take the server's values. After cy is reloaded, SelectVenue finds
        ' the new venue by that name and lid, and its search sets vdx again.
        w = wsd.NewTerminal(w)
        If w.exm = "success" Then
            lid = w.lid
            ven = w.ven
            cy = wsd.GetCommunity(CmyName)
            vdx = cy.org(odx).grp(gdx).nvn

            DisplayVen()
            SelectVenue()
        Else
            ' A failed add shows a red save button and ADD FAILED in the first field, with nothing
            ' flagged as changed.
            btnSave.BackColor = Color.IndianRed
            VenChanged = False
            b(1).Text = "ADD FAILED"
        End If
    End Sub
    ''' <summary>
    ''' addAmount stays 0, so AdjustAccount is sent an adjustment of 0 for the selected lid. The
    ''' returned balance is shown after the organization's exc text.
    ''' </summary>
    Private Sub CashExchange()
        labError.Text = Nothing
        Dim addAmount As Double = 0
        Dim ans As String = String.Empty
        Dim ba As New EVVETIX.balance
        Try
            ba = wsd.AdjustAccount(lid, addAmount, "Hub Op")
            qes.message(3, "CASH EXCHANGE", cmy & ":" & org & ":" & ven & "||ACCOUNT ADJUST||Balance = " & cy.org(odx).exc & ba.bal.ToString)
        Catch ex As Exception
            displayErrorMessage("ERROR " & ex.Message)
        End Try
    End Sub


    Private Sub ResetTerminalBalance()
        Dim ans As String = String.Empty
        ' The button stays disabled for the whole confirm-and-call sequence. It is enabled again
        ' even when the user cancels or the call throws, because the exception is caught inside.
        btnRefreshBalance.Enabled = False
        If qes.message(4, "TERMINAL BALANCE REFRESH", "REFRESH ALL TERMINALS BALANCE") Then
            btnRefreshBalance.BackColor = Color.Green
            Application.DoEvents()
            Try
                ans = wsd.setJobBalance()
            Catch ex As Exception
                displayErrorMessage("REFRESH TERMINALS BALANCE:- " & ex.Message)
            End Try
            btnRefreshBalance.BackColor = Color.FromArgb(20, 20, 20)
            Application.DoEvents()
        End If
        btnRefreshBalance.Enabled = True
    End Sub

    ''' <summary>
    ''' The four checks run from community down to venue, so the message names the highest missing
    ''' level. The reset is sent for the selected venue's lid.
    ''' </summary>
    Private Sub ResetTermionalKeepAlive()
        Dim ans As String = String.Empty
        If cmy = "" Then
            displayErrorMessage("PLEASE SELECT A COMMUNITY FIRST")
            Return
        End If
        If org = "" Then
            displayErrorMessage("PLEASE SELECT A ORGANIZATION FIRST")
            Return
        End If
        If grp = "" Then
            displayErrorMessage("PLEASE SELECT A GROUP FIRST")
            Return
        End If
        If ven = "" Then
            displayErrorMessage("PLEASE SELECT A VENUE FIRST")
            Return
        End If
        btnKeepAlive.Enabled = False
        If qes.message(4, "TERMINAL KEEPALIVE", "RESET TERMINALS KEEPALIVE") Then
            btnKeepAlive.BackColor = Color.Green
            Application.DoEvents()
            Try
                ans = wsd.ResetTermialKeepAlive(lid)
            Catch ex As Exception
                displayErrorMessage("RESET KEEPALIVE:- " & ex.Message)
            End Try
            btnKeepAlive.BackColor = Color.FromArgb(20, 20, 20)
            Application.DoEvents()
        End If
        btnKeepAlive.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the same confirmation as ResetCmy. This one passes an empty second argument to
    ''' ResetCommunity, where ResetCmy passes "US".
    ''' </summary>
    Private Sub btnResetUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetUK.Click
        Dim ans As String = String.Empty
        If cmy = "" Then
            displayErrorMessage("PLEASE SELECT A COMMUNITY FIRST")
            Return
        End If
        btnResetUK.Enabled = False
        If qes.message(4, "RESET UK", "RESET COMMUNITY" & "||" &
                   "1. SUSPEND BETTING FOR 30 SECONDS|" &
                   "2. CLEAR UN-SENT BETS|" &
                   "3. REFRESH ALL TRACKS & SPORTS||" &
                   "ALL TERMINALS WILL BE AFFECTED|" &
                   "IN THE COMMUNITY = " & cmy) Then
            btnResetUK.BackColor = Color.Green
            Application.DoEvents()
            Try
                ans = wsd.ResetCommunity(cmy, "", False)
            Catch ex As Exception
                displayErrorMessage("WARNING COMMUNITY RESET, NOT CONFIRMED:- " & ex.Message)
            End Try
            btnResetUK.BackColor = Color.FromArgb(20, 20, 20)
            Application.DoEvents()
        End If
        btnResetUK.Enabled = True
    End Sub

    Private Sub ResetCmy()
        Dim ans As String = String.Empty
        If cmy = "" Then
            displayErrorMessage("PLEASE SELECT A COMMUNITY FIRST")
            Return
        End If
        btnResetCMY.Enabled = False
        If qes.message(4, "RESET US", "RESET COMMUNITY" & "||" &
                       "1. SUSPEND BETTING FOR 30 SECONDS|" &
                       "2. CLEAR UN-SENT BETS|" &
                       "3. REFRESH ALL TRACKS & SPORTS||" &
                       "ALL TERMINALS WILL BE AFFECTED|" &
                       "IN THE COMMUNITY = " & cmy) Then
            btnResetCMY.BackColor = Color.Green
            Application.DoEvents()
            Try
                ans = wsd.ResetCommunity(cmy, "US", False)
            Catch ex As Exception
                displayErrorMessage("WARNING COMMUNITY RESET, NOT CONFIRMED:- " & ex.Message)
            End Try
            btnResetCMY.BackColor = Color.FromArgb(20, 20, 20)
            Application.DoEvents()
        End If
        btnResetCMY.Enabled = True
    End Sub

    Private Sub ResetTid()

    End Sub
    ''' <summary>
    ''' Track and race come from the text boxes that SelectTid fills, and both must be non-empty. A
    ''' race text that CInt cannot convert throws, which is caught, turns the button red and says
    ''' the notice is not confirmed.
    ''' </summary>
    Private Sub Raceofficial()
        labError.Text = Nothing
        Dim ans As String = String.Empty
        Dim t As String = txtTid.Text
        Dim r As String = txtRace.Text
        If t = Nothing Then
            displayErrorMessage("PLEASE SELECT A TRACK FIRST")
            Return
        End If
        If r = Nothing Then
            displayErrorMessage("PLEASE SELECT A RACE FIRST")
            Return
        End If
        btnRof.Enabled = False
        If qes.message(4, "RACE OFFICIAL", "NOTIFICATION||DO YOU WANT TO||EXECUTE A||NOTIFY RACE OFFICIAL?") Then
            btnRof.BackColor = Color.LightGreen
            Try
                ans = wsd.notifyRaceOfficial(cmy, t, CInt(r))
                ' The status line includes the reply from the call, whatever it is.
                labError.Text = "NOTIFY RACE OFFICIAL    " & cmy & "-" & tid & "-" & r & " " & ans
                btnRof.BackColor = Color.LightGray
            Catch ex As Exception
                btnRof.BackColor = Color.Red
                labError.Text = "NOTIFY RACE OFFICIAL    NOT CONFIRMED, " & ex.Message
            End Try
        End If
        btnRof.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens nothing without a community. Otherwise it shows a new SndMsg modally, owned by this
    ''' form.
    ''' </summary>
    Private Sub SendMessage()
        If cmy = "" Then
            Return
        End If
        msg = New SndMsg
        msg.ShowDialog(Me)
    End Sub

    Private Sub SetHeader()
        Dim ans As String = String.Empty
        Try
            If qes.message(4, "SET HEADER", "RESET GWS HEADER||This routine will:-|" &
                             "Reset GWS Header.|" &
                             "Retrieve BELSAVIK control.") Then
                ans = wsd.SetupGWS(cmy)
                ' This call reports success with "complete", not the "success" checked elsewhere.
                ' Any other reply is shown as the reason.
                If ans = "complete" Then
                    qes.message(3, "SET HEADER", "GWS HEADER:-||RESET")
                Else
                    qes.message(3, "SET HEADER", "GWS HEADER:-||NOT RESET||EX:-|" & ans)
                End If
            End If
        Catch ex As Exception
            displayErrorMessage("GWS HEADER NOT RESET EX:-" & ex.Message)
        End Try
    End Sub

    Private Sub TransactionPrint()
        ' The cal dialog supplies the start and end dates. One community code is sent to the
        ' teller transaction report, and the rest to the general one.
        If cal.ShowDialog(Me) = DialogResult.OK Then
            pnt = New PrintReport
            If cmy = "AFC" Then
                pnt.displayTellerTransactions(cal.sDate, cal.eDate)
            Else
                pnt.displayTransactions(cal.sDate, cal.eDate)
            End If
        End If
    End Sub

    Private Sub OutsPrint()
        ' An organization must be selected first, because this report uses that organization's
        ' local rates.
        If org = "" Then
            labError.Text = "SELECT ORGANIZATION.    LOCAL ORGANIZATIONAL RATES REQUIRED."
            Return
        End If
        If cal.ShowDialog(Me) = DialogResult.OK Then
            pnt = New PrintReport
            ' displayOuts returns "success" or the text to show in labError.
            Dim ans As String = pnt.displayOuts(cal.sDate, cal.eDate)
            If ans <> "success" Then
                labError.Text = ans
            End If
        End If
    End Sub

    Private Sub VenueListPrint()
        pnt = New PrintReport
        ' True is passed unchanged to displayVenueList. A reply other than "success" is shown in
        ' labError.
        Dim ans As String = pnt.displayVenueList(True)
        If ans <> "success" Then
            labError.Text = ans
        End If
    End Sub
End Class
