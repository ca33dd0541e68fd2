' Launches date-range reports, edits the selected bet and venue records, and routes the main
' form's buttons and list clicks. Most report methods share one pattern: show the date dialog cal,
' and on OK build a new PrintReport, pass it cal.sDate and cal.eDate, and put any reply other than
' "success" into labError. Bet editing works through the shared index stx into tx.trx.
' SelectSerialNumber sets stx, DisplayBet fills the screen from that record, SetStatus changes its
' status and the form flag flg, and UpdateTrx sends the result to wsd and clears the screen. Venue
' fields live in boxes b(1) to b(13) plus b8US and b9US. Any edit sets VenChanged, and
' btnSave_Click writes the fields to the service and, on success, into the cached cy tree at odx,
' gdx and vdx.
Imports Softgroup.NetResize.Resizer
Imports MySql.Data.MySqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refuses to run with no organization selected and shows a message instead of the date dialog.
    ''' Otherwise it follows the common report pattern and hands the chosen range to
    ''' displayTransactionDate.
    ''' </summary>
    Private Sub DateSummaryPrint()
        Dim b As String
        If org = "" Then
            displayErrorMessage("SELECT ORGANIZATION for EXCHANGE RATES")
        Else
            If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                pnt = New PrintReport
                b = pnt.displayTransactionDate(cal.sDate, cal.eDate)
                ' The reply must be exactly "success"; any other string, including an empty one,
                ' is shown as the error text.
                If b <> "success" Then
                    labError.Text = b
                End If
            End If
        End If
    End Sub

    Public Sub SewFees()
        If org = "" Then
            SetReportMode(1)
        End If

        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
        End If
    End Sub
    ''' <summary>
    ''' Unlike DateSummaryPrint, this report runs whether or not an organization is selected.
    ''' </summary>
    Public Sub BetViewPrint()
        Dim b As String

        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
            b = pnt.displayBetView(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub
    Public Sub oblanixBetViewPrint()
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If org = "" Then
                SetReportMode(1)
            End If
            pnt = New PrintReport
        End If
    End Sub
    Public Sub TaxPrint()
        Dim b As String

        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A new PrintReport is created for each request and replaces the one held in pnt.
            pnt = New PrintReport
            b = pnt.displayTaxes(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub
    Public Sub CashReportPrint()
        Dim b As String

        ' Same dialog-then-report pattern as TaxPrint, using displayCashReport for the chosen
        ' range.
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
            b = pnt.displayCashReport(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub
    Public Sub CashSummaryPrint()
        Dim b As String

        ' Same pattern, using the summary form of the cash report.
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
            b = pnt.displayCashReportSummary(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub
    Private Sub TracksReportPrint()
        Dim b As String

        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
            b = pnt.displayTracksReport(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub
    Private Sub DayReportPrint()
        Dim b As String

        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
            b = pnt.displayDayReport(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub

    Private Sub VenueSummaryPrint()
        Dim b As String

        ' Same pattern, reporting transactions by venue for the chosen range.
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            pnt = New PrintReport
            b = pnt.displayTransactionsVenue(cal.sDate, cal.eDate)
            If b <> "success" Then
                labError.Text = b
            End If
        End If
    End Sub
    ''' <summary>
    ''' Walks every venue of every group of every organization in cy and returns True on the first
    ''' venue whose lid equals x. The bounds nog, ngp and nvn are used inclusively in For loops, so
    ''' they act as highest indexes rather than counts. If the walk throws, the message is shown and
    ''' the value found so far is returned, which is False unless a match came first.
    ''' </summary>
    Private Function LidExists(ByVal x As Long) As Boolean
        Dim i As Integer = 0, n As Integer = 0, v As Integer = 0
        Dim bR As Boolean = False
        Try
            For i = 0 To cy.nog
                For n = 0 To cy.org(i).ngp
                    For v = 0 To cy.org(i).grp(n).nvn
                        If cy.org(i).grp(n).ven(v).lid = x Then
                            bR = True
                            ' Exit For leaves only the innermost loop, so bR is tested after each
                            ' level to break out of the two enclosing loops as well.
                            Exit For
                        End If
                    Next
                    If bR Then
                        Exit For
                    End If
                Next
                If bR Then
                    Exit For
                End If
            Next
        Catch ex As Exception
            displayErrorMessage("ERROR " & ex.Message)
        End Try
        Return bR
    End Function
    ''' <summary>
    ''' Draws random ids until LidExists reports one that no cached venue uses; the loop ends only
    ''' when a free id is found. NextDouble is in [0, 1), so nm is below 999995, and values under
    ''' 100000 are raised by 100000. For example, 0.05 gives 49999.75, which is raised to 149999.75
    ''' and rounded by CLng to 150000. The rounded value is the one both checked and returned.
    ''' </summary>
    Private Function NextLid() As Long
        Dim ra As New Random
        Dim nm As Double
        Dim gt As Boolean = False
        Do Until gt = True
            nm = ra.NextDouble() * 999995
            If nm < 100000 Then
                nm += 100000
            End If
            If LidExists(CLng(nm)) = False Then
                gt = True
            End If
        Loop
        Return CLng(nm)
    End Function
    Private Sub GetBets()
    End Sub
    '
    ' CLEAR ANY BET INFO
    '
    Private Sub ClearBet()
        ' Empties only what is on screen, including the two editable boxes; stx and the cached
        ' record in tx.trx are left as they are.
        labTid.Text = Nothing
        labTrk.Text = Nothing
        labVen.Text = Nothing
        labDat.Text = Nothing
        labSig.Text = Nothing
        labRac.Text = Nothing
        labDol.Text = Nothing
        labTps.Text = Nothing
        labTxt.Text = Nothing
        labExr.Text = Nothing
        labAmt.Text = Nothing
        labCdt.Text = Nothing
        labSts.Text = Nothing
        labFlg.Text = Nothing
        txtPay.Text = Nothing
        txtRfd.Text = Nothing
    End Sub
    '
    ' UPDATE SELECTED BET DETAIL
    '
    Private Sub UpdateTrx()
        ' Builds a transactioninfo from the record at stx plus the pay and refund boxes, and sends
        ' it with wsd.UpdateTransaction. Both org and grp must be chosen because the group's exx
        ' rate is read. If stx does not index a record, the indexing throws and the catch reports
        ' that nothing was recorded.
        Try
            Dim msg As String
            If org = "" Or grp = "" Then
                qes.message(3, "UPDATE TRX", "SELECT AN ORGANIZATION/GROUP")
                Exit Sub
            End If
            Dim ETO As Single = 0
            Dim pay As Double = 0
            Dim nfo As New EVVETIX.transactioninfo
            labError.Text = Nothing
            nfo.dat = tx.trx(stx).dat
            nfo.ser = tx.trx(stx).ser
            nfo.sts = tx.trx(stx).sts
            nfo.amt = tx.trx(stx).amt
            ' A record already marked CANCEL, normally by SetStatus, has its amount, refund and
            ' pay zeroed once the user confirms. Declining returns without sending anything.
            If nfo.sts.ToUpper = "CANCEL" Then
                If qes.message(4, "UPDATE TRX", "THIS WILL CANCEL THE BET" & "||" & "IT IS NON-REVERSIBLE" & "||" & "THIS WILL --NOT SEND A CANCEL TICKET TO TOTE--" & "||" & "DO YOU WISH TO CONTINUE ANYWAY?") Then
                    nfo.amt = 0
                    nfo.rfd = 0
                    nfo.pay = 0
                    txtPay.Text = "0.00"
                    txtRfd.Text = "0.00"
                Else
                    Exit Sub
                End If
            Else
                ' A box that does not parse leaves nfo.pay or nfo.rfd unset instead of raising an
                ' error. The variable pay is reused as the parse target for the refund.
                If Double.TryParse(txtPay.Text, pay) Then
                    nfo.pay = pay
                End If
                If Double.TryParse(txtRfd.Text, pay) Then
                    nfo.rfd = pay
                End If
                ' The organization and group indexes are refreshed from the names before the rate
                ' is read.
                odx = GetOdx(org)
                gdx = GetGdx(grp)
                ETO = cy.org(odx).grp(gdx).exx
                ' nfo.wtx is set only for a positive rate and equals the rate times pay, rounded
                ' to two places. For example, exx 0.25 and pay 80 give 20.00.
                If ETO > 0 Then
                    nfo.wtx = ((Math.Round(ETO * nfo.pay, 2)))
                End If
            End If
            ' The change date and time come from the local clock at send time. flg is the
            ' form-level value last set by SetStatus or DisplayBet.
            With nfo
                .cdt = Date.Now.ToString("yyyy-MM-dd")
                .ctm = Date.Now.ToString("HH:mm")
                .flg = flg
                .ldx = tx.trx(stx).lid
                .vns = tx.trx(stx).ven
            End With
            msg = String.Empty
            msg = wsd.UpdateTransaction(nfo)
            ' A failure reply is shown, but ClearBet still runs, so the on-screen values are
            ' cleared whether or not the update was recorded.
            If msg <> "success" Then
                displayErrorMessage("BET EDIT, CHANGES WERE NOT RECORDED! " & msg)
            End If
            ClearBet()
        Catch ex As Exception
            displayErrorMessage("BET EDIT, CHANGES WERE NOT RECORDED! " & ex.Message)
        End Try
    End Sub
    '
    ' SET THE BET RECORD STATUS
    '
    Private Sub SetStatus(ByVal asSts As String)
        ' Changes only the in-memory record and flg, then redraws; nothing reaches the service
        ' until UpdateTrx runs. RESOLVED and SETTLED change the flag but keep the record's status,
        ' and WON changes the status but keeps the current flg. An unrecognised string changes
        ' nothing except writing the current flg back to the record.
        If stx < 0 Then Exit Sub
        Select Case (asSts)
            Case "ACTIVE"
                tx.trx(stx).sts = asSts
                flg = 1
            Case "RESOLVED"
                flg = 2
            Case "SETTLED"
                flg = 3
            Case "LOST"
                tx.trx(stx).sts = asSts
                flg = 3
            Case "WON"
                tx.trx(stx).sts = asSts
            Case "REFUND"
                tx.trx(stx).sts = asSts
                flg = 3
            Case "CANCEL"
                tx.trx(stx).sts = asSts
                flg = 3
        End Select
        ' DisplayBet reloads flg from the record, so this write keeps the redrawn flag in step
        ' with the choice just made.
        tx.trx(stx).flg = flg
        DisplayBet()
    End Sub

    ''' <summary>
    ''' Makes the chosen list row the current bet. The row position is used directly as the index
    ''' into tx.trx, so the list must be filled in the same order as that array. The row text is
    ''' also copied to the clipboard. It is passed to GetRaceResult only when chkDisplayResult is
    ''' checked; when that box is unchecked, the results panel is hidden.
    ''' </summary>
    Private Sub SelectSerialNumber()
        labError.Text = Nothing
        If lstTransactions.SelectedItems.Count > 0 Then
            If chkDisplayResult.Checked = False Then
                grpResults.Visible = False
            End If
            stx = lstTransactions.SelectedIndex
            DisplayBet()
            Clipboard.Clear()
            Clipboard.SetText(lstTransactions.SelectedItem)
            If chkDisplayResult.Checked Then
                GetRaceResult(lstTransactions.SelectedItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the labels and the pay and refund boxes from tx.trx(stx) and loads flg from the
    ''' record. Dates are shown day-first for the ATR community and year-first for all others. If
    ''' .dat does not parse, filling stops part way and the error is shown.
    ''' </summary>
    Private Sub DisplayBet()
        Try
            Dim rf As String = String.Empty
            With tx.trx(stx)
                flg = .flg
                labTrk.Text = .trk.ToUpper
                labVen.Text = .ven
                labTid.Text = .tid
                If cmy = "ATR" Then
                    rf = Date.Parse(.dat).ToString("dd-MM-yyyy")
                Else
                    rf = Date.Parse(.dat).ToString("yyyy-MM-dd")
                End If
                labDat.Text = rf
                labSig.Text = .sig
                labRac.Text = .rac.ToString
                labDol.Text = Math.Round(.dol, 2).ToString
                labTps.Text = .tps
                labTxt.Text = .txt.Replace(",WT,", " / ")
                labExr.Text = .exr.ToString
                labAmt.Text = .amt.ToString("N")
                ' The change date is shown only when IsDate accepts it; otherwise labCdt keeps
                ' whatever text it had before.
                If IsDate(.cdt) Then
                    If cmy = "ATR" Then
                        rf = Date.Parse(.cdt).ToString("dd-MM-yyyy")
                    Else
                        rf = Date.Parse(.cdt).ToString("yyyy-MM-dd")
                    End If
                    labCdt.Text = rf
                End If
                labSts.Text = .sts.ToUpper
                ' The "N" format adds group separators and two decimals; UpdateTrx later parses
                ' these same boxes back into numbers.
                txtPay.Text = .pay.ToString("N")
                txtRfd.Text = .rfd.ToString("N")
            End With
            DisplayFlag()
        Catch ex As Exception
            displayErrorMessage("ERROR DISPLAY BET " & ex.Message)
        End Try
    End Sub
    Private Sub DisplayFlag()
        ' Values of flg other than 1, 2 or 3 leave labFlg unchanged, so it keeps the previous
        ' bet's label.
        Select Case flg
            Case 1
                labFlg.Text = "ACTIVE"
            Case 2
                labFlg.Text = "RESOLVED"
            Case 3
                labFlg.Text = "SETTLED"
        End Select
    End Sub
    Private Sub lstOrg_Click(ByVal sender As Object, _
         ByVal e As System.EventArgs) Handles lstOrg.Click
        Try
            labError.Text = Nothing
            org = lstOrg.Text
            SelectOrganization()
            ' The balance is looked up for cy.org(odx) using odx as it stands after
            ' SelectOrganization. For the PYDG community no balance is fetched, and labBank keeps
            ' its earlier text.
            If cmy <> "PYDG" Then
                ba = New EVVETIX.balance
                ba = wsd.GetBalance(cy.org(odx).bnk)
                labBank.Text = "BANK : " & ba.bal
            End If
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub lstGrp_Click(ByVal sender As Object, _
         ByVal e As System.EventArgs) Handles lstGrp.Click
        grp = lstGrp.Text
        SelectGroup()
    End Sub
    Private Sub lstVen_Click(ByVal sender As Object, _
         ByVal e As System.EventArgs) Handles lstVen.Click
        ' The venue id lid is taken from the row's second column, and the venue name from its
        ' first.
        If lstVen.SelectedItems.Count > 0 Then
            ven = lstVen.SelectedItems(0).Text
            lid = lstVen.SelectedItems(0).SubItems(1).Text
            SelectVenue()
        End If
    End Sub
    Private Sub lstTID_Click(ByVal sender As Object, _
         ByVal e As System.EventArgs) Handles lstTid.Click
        ' stx is reset to -1 so that SetStatus ignores requests until a bet is picked from the new
        ' track's list.
        If (lstTid.SelectedItems.Count > 0) Then
            tid = lstTid.SelectedItems(0).SubItems(0).Text
            stx = -1
            SelectTid()
        End If
    End Sub

    Private Sub b1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles b8.GotFocus, b7.GotFocus, b6.GotFocus, b3.GotFocus, b2.GotFocus, b13.GotFocus, b12.GotFocus, b11.GotFocus, b10.GotFocus, b1.GotFocus, b9.GotFocus, b5.GotFocus, b4.GotFocus
        ' Each box's Tag is converted to its index in b, from 1 to 13. Focus shows the box white
        ' with black text, and losing focus restores dark slate gray with white text.
        Dim ndx As Integer = CType(sender, Control).Tag
        b(ndx).BackColor = Color.White
        b(ndx).ForeColor = Color.Black
    End Sub
    Private Sub b1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles b7.LostFocus, b6.LostFocus, b1.LostFocus, b2.LostFocus, b5.LostFocus, b4.LostFocus, b3.LostFocus, b8.LostFocus, b9.LostFocus, b10.LostFocus, b11.LostFocus, b12.LostFocus, b13.LostFocus
        Dim ndx As Integer = CType(sender, Control).Tag
        b(ndx).BackColor = Color.DarkSlateGray
        b(ndx).ForeColor = Color.White
    End Sub
    Private Sub b1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles b1.KeyDown, b2.KeyDown, b3.KeyDown, b4.KeyDown, b5.KeyDown, b6.KeyDown, b7.KeyDown, b8.KeyDown, b9.KeyDown, b10.KeyDown, b11.KeyDown, b12.KeyDown, b13.KeyDown
        ' Enter tidies the box and then moves on. Boxes 2 and 3 pass through Capinit, and blank
        ' boxes 6, 7 and 13 become "0", matching the numeric fields that btnSave_Click parses.
        ' Focus moves to the next box, wrapping from 13 back to 1.
        Dim ndx As Integer = CType(sender, Control).Tag
        Select Case (e.KeyCode)
            Case Keys.Enter
                Dim rf As String = b(ndx).Text
                Select Case (ndx)
                    Case 1
                    Case 2
                        rf = Capinit(rf)
                    Case 3
                        rf = Capinit(rf)
                    Case 4
                    Case 5
                    Case 6
                        If rf = "" Then
                            rf = "0"
                        End If
                    Case 7
                        If rf = "" Then
                            rf = "0"
                        End If
                    Case 8
                    Case 9
                    Case 10
                    Case 11
                    Case 12
                    Case 13
                        If rf = "" Then
                            rf = "0"
                        End If
                End Select
                b(ndx).Text = rf
                If ndx < 13 Then
                    b(ndx + 1).Focus()
                Else
                    b(1).Focus()
                End If
            ' The arrow keys step focus forward or back through the 13 boxes, wrapping at each end.
            Case Keys.Right, Keys.Down
                ndx += 1
                If ndx > 13 Then
                    b(1).Focus()
                Else
                    b(ndx).Focus()
                End If
            Case Keys.Left, Keys.Up
                ndx -= 1
                If ndx > 0 Then
                    b(ndx).Focus()
                Else
                    b(13).Focus()
                End If
        End Select
    End Sub

    Private Sub b1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.TextChanged, b2.TextChanged, b3.TextChanged, b4.TextChanged, b5.TextChanged, b6.TextChanged, b7.TextChanged, b8.TextChanged, b9.TextChanged, b10.TextChanged, b11.TextChanged, b12.TextChanged, b13.TextChanged
        ' Any edit in the 13 boxes marks the venue dirty: btnSave turns red, and VenChanged lets
        ' btnSave_Click proceed. DoEvents lets the colour change paint at once.
        Dim ndx As Integer = CType(sender, Control).Tag
        btnSave.BackColor = Color.IndianRed
        VenChanged = True
        Application.DoEvents()
    End Sub

    Private Sub b8US_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b8US.TextChanged
        ' b8US is handled like the 13 boxes; it is the first of the two values btnSave_Click sends
        ' through UpdatePinMapUS.
        Dim ndx As Integer = CType(sender, Control).Tag
        btnSave.BackColor = Color.IndianRed
        VenChanged = True
        Application.DoEvents()
    End Sub

    Private Sub b9US_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b9US.TextChanged
        ' b9US marks the venue dirty in the same way; it is the second value for UpdatePinMapUS.
        Dim ndx As Integer = CType(sender, Control).Tag
        btnSave.BackColor = Color.IndianRed
        VenChanged = True
        Application.DoEvents()
    End Sub


    Private Sub btnOuts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnOuts.Click
        OutsPrint()
    End Sub

    Private Sub btnCmy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCmy.Click
        SelectCommunity()
    End Sub
    Private Sub btnSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnSendMessage.Click
        SendMessage()
    End Sub

    Private Sub btnAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAddGroup.Click
        AddNewGroup()
    End Sub
    Private Sub btnAddVenue_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAddVenue.Click
        AddNewVenue()
    End Sub

    Private Sub btnDeleteGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnDeleteGroup.Click
        DeleteGroup()
    End Sub
    Private Sub btnDeleteVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnDeleteVenue.Click
        DeleteVenue()
    End Sub

    Private Sub btnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnTransactions.Click
        TransactionPrint()
    End Sub

    Private Sub btnVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnVenueList.Click
        VenueListPrint()
    End Sub
    Private Sub btnDateSummaryRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnDateSummaryRegion.Click
        ' Same organization check and date dialog as DateSummaryPrint, but the report is the
        ' regional form from displayTransactionDateRegion.
        Dim b As String
        If org = "" Then
            displayErrorMessage("SELECT ORGANIZATION for EXCHANGE RATES")
        Else
            If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                pnt = New PrintReport
                b = pnt.displayTransactionDateRegion(cal.sDate, cal.eDate)
                If b <> "success" Then
                    labError.Text = b
                End If
            End If
        End If
    End Sub
    Private Sub btnDateSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnDateSummary.Click
        DateSummaryPrint()
    End Sub

    Private Sub btnCashReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCashReport.Click
        CashReportPrint()
    End Sub
    Private Sub btnCashSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCashSummary.Click
        CashSummaryPrint()
    End Sub

    Private Sub btnDayReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnDayReport.Click
        DayReportPrint()
    End Sub
    Private Sub btnTransactionsVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnTransactionsVenue.Click
        VenueSummaryPrint()
    End Sub
    Private Sub btnRof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnRof.Click
        ' After Raceofficial runs, the race result display is refreshed with an empty selection.
        Raceofficial()
        GetRaceResult("")
    End Sub
    Private Sub btnResetCmy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnResetCMY.Click
        ResetCmy()
    End Sub
    Private Sub btnResetProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnResetProgram.Click
        ' Once the user confirms, one ResetProgram request is sent per selected track, named by
        ' each row's text. req keeps only the last reply.
        Dim req As String = Nothing
        Dim itm As System.Windows.Forms.ListViewItem
        If lstTid.SelectedItems.Count = 0 Then
            displayErrorMessage("SELECT A TRACK FIRST.!")
        Else
            If qes.message(4, "RESET TRACK", "OPERATION WILL, RESET SELECTED TRACKS" & "|" & "CLEAR AND RE-POPULATE RACES" & "|" & "SET CURRENT RACE" & "|" & "SET RACE STATUS" & "|" & "SET RACE MTP") Then
                For Each itm In lstTid.SelectedItems
                    req = wsd.ResetProgram(itm.Text)
                Next
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Does nothing unless a venue box was edited. The 13 boxes are parsed into a Venue before
        ' anything is sent, so a box that does not parse stops the save with nothing written.
        If VenChanged Then
            Dim req As String
            Dim mod1 As EVVETIX.Venue
            Dim srv As post.Venue
            labError.Text = Nothing
            mod1 = New EVVETIX.Venue
            srv = New post.Venue
            Try
                If String.IsNullOrEmpty(b(1).Text) Then
                    mod1.lid = 0
                Else
                    ' Blank numeric fields become 0. Text that is not a number makes Parse throw; the
                    ' catch below shows the message and nothing is saved.
                    mod1.lid = Long.Parse(b(1).Text)
                End If
                mod1.org = b(2).Text.Trim
                mod1.grp = b(3).Text.Trim
                mod1.ven = b(4).Text.Trim
                mod1.typ = b(5).Text.Trim
                If String.IsNullOrEmpty(b(6).Text) Then
                    mod1.bal = 0
                Else
                    mod1.bal = Double.Parse(b(6).Text)
                End If
                If String.IsNullOrEmpty(b(7).Text) Then
                    mod1.cid = 0
                Else
                    ' cid is parsed as a Double and then converted, so "12.6" is accepted and
                    ' becomes 13.
                    mod1.cid = CLng(Double.Parse(b(7).Text))
                End If
                mod1.acc = b(8).Text.Trim
                mod1.pin = b(9).Text.Trim
                mod1.job = b(10).Text.Trim
                mod1.tx1 = b(11).Text.Trim
                mod1.tx2 = b(12).Text.Trim
                If String.IsNullOrEmpty(b(13).Text) Then
                    mod1.flg = 0
                Else
                    mod1.flg = Integer.Parse(b(13).Text)
                End If
            Catch exp As Exception
                displayErrorMessage(exp.Message)
                Exit Sub
            End Try
            ' Each call runs only when the one before it succeeded, so req keeps the first failure.
            req = wsd.UpdateVenue(mod1)
            If req = "success" Then req = wsd.AddPinMap(mod1.lid, mod1.acc, mod1.pin)
            ' The US pin map is sent only when both b8US and b9US hold text. Otherwise req keeps
            ' the AddPinMap reply.
            If req = "success" AndAlso Not String.IsNullOrEmpty(b8US.Text) Then
                If Not String.IsNullOrEmpty(b9US.Text) Then
                    req = wsd.UpdatePinMapUS(mod1.lid, b8US.Text, b9US.Text)
                End If
            End If
            ' srv copies mod1 field by field; only its acc and pin are read afterwards, into the
            ' cache's pcc and ppn.
            srv.lid = mod1.lid
            srv.org = mod1.org
            srv.grp = mod1.grp
            srv.ven = mod1.ven
            srv.typ = mod1.typ
            srv.bal = mod1.bal
            srv.cid = mod1.cid
            srv.acc = mod1.acc
            srv.pin = mod1.pin
            srv.job = mod1.job
            srv.tx1 = mod1.tx1
            srv.tx2 = mod1.tx2
            srv.flg = mod1.flg
            ' The cached venue at cy.org(odx).grp(gdx).ven(vdx) is overwritten only when every
            ' call that was sent returned "success". Those three indexes must still point at the
            ' venue being edited.
            If req = "success" Then
                With cy.org(odx).grp(gdx).ven(vdx)
                    .lid = mod1.lid
                    .org = mod1.org
                    .grp = mod1.grp
                    .ven = mod1.ven
                    .typ = mod1.typ
                    .bal = mod1.bal
                    .cid = mod1.cid
                    .acc = mod1.acc
                    .pin = mod1.pin
                    .pcc = srv.acc
                    .ppn = srv.pin
                    .job = mod1.job
                    .tx1 = mod1.tx1
                    .tx2 = mod1.tx2
                    .flg = mod1.flg
                End With
                btnSave.BackColor = Color.LightGreen
                VenChanged = False
                DisplayVen()
            Else
                ' On failure VenChanged stays set and the button stays red, so the same edits can
                ' be saved again.
                displayErrorMessage("ERROR " & req)
            End If
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Settings are saved first because End stops the process at once, without raising the
        ' form's closing events.
        My.Settings.Save()
        End
    End Sub
    Private Sub btnCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredit.Click
        ' An existing transfer window is brought forward instead of a second one being opened.
        ' Transfers are offered only for the EVVETIX community.
        If acT.IsHandleCreated Then
            acT.Focus()
            Exit Sub
        End If
        If cmy = "EVVETIX" Then
            ' A new accountTransfers replaces the one held in acT each time and is shown modally
            ' over this form.
            acT = New accountTransfers
            acT.ShowDialog(Me)
        End If
    End Sub
End Class
