' Handles the main form's buttons and list events: loading and filtering wager transactions,
' changing bet status, opening helper forms, printing date-range totals and sending terminal data
' to the web service. Most handlers read selection state held by the form, such as cmy, org, grp,
' odx, gdx and vdx, and stop early when a required level is not yet chosen. btnGetWagerDate fills
' both tx and lstTransactions in the same order, and btnCancelBet later maps a selected serial
' back into tx.trx by its list index, so the two must stay in step. Several helper-form buttons
' toggle: a form whose handle exists is closed, and otherwise a new instance is created and shown.
Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


#Region " Tranactions Display "
    ''' <summary>
    ''' Rebuilds the transaction list from the web service using the date range plus the serial,
    ''' signature, race and status filters on the form. Any failure, including a race number that
    ''' will not convert, is caught and shown through displayErrorMessage.
    ''' </summary>
    Private Sub btnGetWagerDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetWagerDate.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim bt As Integer = 0
            Dim type As Integer = 0
            Dim dt, sDt, eDt As String
            Dim dte As DateTime
            ' These locals feed only the label text; the service call further down reads the
            ' module values directly.
            sDt = DraviNiaMod.sDt   'starting date
            eDt = DraviNiaMod.eDt   'ending date

            labError.Text = Nothing
            ClearBet()
            lstTransactions.Items.Clear()
            ' The heading joins each non-empty level with "-", so cmy "ATR", org "X", an empty grp
            ' and ven "V" give "ATR-X-V". An empty cmy with org "X" gives "-X". In VB a Nothing
            ' string compares equal to "", so unset levels are skipped as well.
            dt = String.Empty   'date
            If cmy <> "" Then
                dt = cmy         'community
            End If
            If org <> "" Then
                dt += ("-" + org)      'organization
            End If
            If grp <> "" Then
                dt += ("-" + grp)   'group
            End If
            If ven <> "" Then
                dt += ("-" + ven)    'venue
            End If

            ' For ATR only the label shows dates as dd-MM-yyyy, so 2024-03-05 appears as
            ' 05-03-2024. The query below still uses the DraviNiaMod values unchanged.
            If cmy = "ATR" Then
                dte = DateTime.Parse(DraviNiaMod.sDt)
                sDt = dte.ToString("dd-MM-yyyy")
                dte = DateTime.Parse(DraviNiaMod.eDt)
                eDt = dte.ToString("dd-MM-yyyy")
            End If

            ' With cmy "ATR" and org "X" this reads "ATR-X:-  05-03-2024  thru  06-03-2024". The
            ' count label is set to zero first, so a failed fetch still leaves a defined count.
            labT.Text = dt + ":-  " + sDt + "  thru  " + eDt
            labCount.Text = "Transactions=0"

            tid = txtTidx.Text.Trim
            sig = txtSigx.Text.Trim

            ' A blank race box means 0. Text that is not a number makes CType throw, and the Catch
            ' below reports it.
            If txtRacx.Text.Trim = "" Then
                rac = 0
            Else
                rac = CType(txtRacx.Text, Integer)
            End If
            ' The checks are tested in order, so Active wins over Resolved and Resolved wins over
            ' Settled when several boxes are ticked; none ticked gives 0.
            If chkActive.Checked = True Then
                type = 1
            ElseIf chkResolved.Checked = True Then
                type = 2
            ElseIf chkSettled.Checked = True Then
                type = 3
            Else
                type = 0
            End If


            If chkOblanix.Checked Then
                ' No source is fetched for Oblanix, so the list below stays empty.
                tx = New EVVETIX.Transactions
            ElseIf chkGTtote.Checked Then
                ' The final argument is "2" when chkGTtote is ticked and "0" otherwise; the other
                ' filters are the same on both paths.
                tx = wsd.GetEditTransactions(lid, org, grp, DraviNiaMod.sDt, DraviNiaMod.eDt, tid, sig, rac, type, "2")
            Else
                tx = wsd.GetEditTransactions(lid, org, grp, DraviNiaMod.sDt, DraviNiaMod.eDt, tid, sig, rac, type, "0")
            End If


            ' BeginUpdate and EndUpdate stop the list repainting once per added serial. Each item
            ' is the transaction's ser, at the same index it has in tx.trx.
            lstTransactions.BeginUpdate()
            For bt = 0 To tx.ntx - 1
                lstTransactions.Items.Add(tx.trx(bt).ser)
            Next
            lstTransactions.EndUpdate()
            labCount.Text = "Transactions= " + tx.ntx.ToString
            stx = -1  'Set to that we have not selected any thing
        Catch exp As Exception
            displayErrorMessage(exp.Message)
        End Try
        ' This runs after the Try block, so the cursor is reset whether the load succeeded or an
        ' error was caught.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each of these three buttons clears one filter box. An empty signature or terminal ID goes to
    ''' the next query as an empty string, and an empty race box becomes 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtSigx.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtTidx.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        txtRacx.Text = ""
    End Sub
#End Region

    ''' <summary>
    ''' Each status button passes a fixed status word to SetStatus, which does the actual change.
    ''' </summary>
    Private Sub btnResolved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResolved.Click
        SetStatus("RESOLVED")
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        SetStatus("ACTIVE")
    End Sub

    Private Sub btnWon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWon.Click
        SetStatus("WON")
    End Sub

    Private Sub btnRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefund.Click
        SetStatus("REFUND")
    End Sub

    Private Sub btnLost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLost.Click
        SetStatus("LOST")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        SetStatus("CANCEL")
    End Sub

    Private Sub btnSettled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettled.Click
        SetStatus("SETTLED")
    End Sub

    '***Update Transaction Change Race, Runner, Wager****'
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Focus goes back to the list so the user can keep moving through transactions with the
        ' keyboard after an update.
        UpdateTrx()
        lstTransactions.Focus()
    End Sub

    Private Sub btnResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResult.Click
        GetRaceResult("")
    End Sub

    Private Sub lstTransactions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTransactions.SelectedIndexChanged
        SelectSerialNumber()
    End Sub

    ''' <summary>
    ''' Each click moves ReportMode through 0, 1, 2 and back to 0, then applies it. Without an
    ''' organisation the mode is reset to 0 and SetReportMode is not called. DoEvents lets the error
    ''' label repaint at once.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        labError.Text = Nothing
        If org = "" Then
            labError.Text = "NO ORG - SOURCE MODE SELECTED"
            Application.DoEvents()
            ReportMode = 0
            Exit Sub
        End If
        If ReportMode < 2 Then
            ReportMode += 1
        Else
            ReportMode = 0
        End If

        SetReportMode(ReportMode)
    End Sub

    Private Sub btnGWS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGWS.Click
        SetHeader()
    End Sub

    Private Sub btnGetStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStatus.Click
    End Sub

    ''' <summary>
    ''' Editing either PTP field marks the venue as changed and turns the Save button red to show
    ''' unsaved edits.
    ''' </summary>
    Private Sub txtPTPact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnSave.BackColor = Color.IndianRed
        VenChanged = True
        Application.DoEvents()
    End Sub

    Private Sub txtPTPpin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnSave.BackColor = Color.IndianRed
        VenChanged = True
        Application.DoEvents()
    End Sub

    Private Sub btnExchangeRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExchangeRates.Click
        labError.Text = Nothing
        ' odx of -1 means no organisation is selected, so the rates form is not loaded.
        If odx = -1 Then
            displayErrorMessage("SELECT ORGANIZATION FIRST.!")
            Exit Sub
        End If
        exchRates.loadRates()
        exchRates.Show()
    End Sub

    Private Sub btnTaxRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaxRates.Click
        labError.Text = Nothing
        ' Tax rates need both an organisation and a group; either index at -1 blocks the form.
        If odx = -1 Or gdx = -1 Then
            displayErrorMessage("SELECT ORGANIZATION AND GROUP FIRST.!")
            Exit Sub
        End If
        taxRates.loadRates()
        taxRates.Show()
    End Sub

    ''' <summary>
    ''' Printing happens only when the user confirms, and a new PrintReport is made for each print.
    ''' </summary>
    Private Sub VoucherPrint()
        If qes.message(4, "PRINT VOUCHERS", "Vouchers") = True Then
            pnt = New PrintReport
            pnt.PrintVoucherReport()
        End If
    End Sub

    Private Sub btnPrintVoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintVoucher.Click
        VoucherPrint()
    End Sub

    Private Sub balanceGalvatecReport()
        Dim msgx As String
        If qes.message(4, "BALANCE GALVATEC", "Balance Galvatec") = True Then
            msgx = InputBox("Enter Galvatec Total Handle, Commission, Client Rebate, Track Fee, Tote Fees, Payout", "Balance to Galvatec Report")
            pnt = New PrintReport
        End If
    End Sub

    ''' <summary>
    ''' Picking a CID hides the list and shows that CID's transactions for the range last chosen in
    ''' the cal dialog. The item text must parse as a Long.
    ''' </summary>
    Private Sub lstCids_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCids.SelectedIndexChanged
        labError.Text = Nothing
        If lstCids.SelectedItems.Count > 0 Then
            lstCids.Visible = False

            pnt = New PrintReport
            pnt.displayCIDTransactions(Long.Parse(lstCids.SelectedItems(0).Text), cal.sDate, cal.eDate)

        End If

    End Sub

    ''' <summary>
    ''' After confirmation, walks every organisation, group and venue in cy and calls AddPinMap for
    ''' each venue that has a lid above 0 and has acc and pin set. A group whose grp equals its
    ''' organisation's vgp is skipped with all its venues.
    ''' </summary>
    Private Sub btnRebuildPinMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRebuildPinMap.Click
        Dim msgx As String
        Dim ox, gx, vx As Integer
        If qes.message(4, "REBUILD PINMAP", "RE-BUILD PINMAP||REBUILD ASSOCIATION OF TERMINAL ID AND IDMAP") = True Then
            ox = 0
            gx = 0
            vx = 0
            msgx = String.Empty

            For ox = 0 To cy.nog - 1
                For gx = 0 To cy.org(ox).ngp - 1
                    If (cy.org(ox).grp(gx).grp <> cy.org(ox).vgp) Then
                        For vx = 0 To cy.org(ox).grp(gx).nvn - 1
                            If cy.org(ox).grp(gx).ven(vx).lid > 0 And cy.org(ox).grp(gx).ven(vx).acc <> Nothing And cy.org(ox).grp(gx).ven(vx).pin <> Nothing Then
                                msgx = wsd.AddPinMap(cy.org(ox).grp(gx).ven(vx).lid, cy.org(ox).grp(gx).ven(vx).acc, cy.org(ox).grp(gx).ven(vx).pin)
                            End If
                        Next
                    End If
                Next
            Next
        End If

    End Sub

    Private Sub btnBetView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetView.Click
        BetViewPrint()
    End Sub

    Private Sub btnTaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaxes.Click
        TaxPrint()
    End Sub

    Private Sub lstVen_ItemMouseHover(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ListViewItemMouseHoverEventArgs) Handles lstVen.ItemMouseHover
        ' The Oblanix form opens only for the Sample0 or Demo venue in the SEW community, and only
        ' while Ctrl is held during the hover.
        If (e.Item.Text = "Sample0" Or e.Item.Text = "Demo") And cmy = "SEW" Then
            ' Masking ModifierKeys with Keys.Control tests only the Ctrl bit, so Ctrl held with
            ' Shift or Alt also passes.
            If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                Dim cf As OblanixForm
                Me.Cursor = Cursors.WaitCursor
                cf = New OblanixForm
                cf.Show()
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' A first click opens the password form and a second click closes it. After Close the handle
    ''' is gone, so the next click creates a new instance.
    ''' </summary>
    Private Sub btnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPasswords.Click
        If epw.IsHandleCreated Then
            epw.Close()
        Else
            epw = New passwords
            epw.Show()
        End If
    End Sub


    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        grpResults.Visible = False
    End Sub

    ''' <summary>
    ''' Both pickers store their date as yyyy-MM-dd text.
    ''' </summary>
    Private Sub dtpStart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpStart.ValueChanged
        sDt = dtpStart.Value.ToString("yyyy-MM-dd")
    End Sub


    Private Sub dtpEnd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpEnd.ValueChanged
        eDt = dtpEnd.Value.ToString("yyyy-MM-dd")
    End Sub

    ''' <summary>
    ''' The reset dialog is modal. When it closes, the current venue is reloaded if one is selected
    ''' (vdx above -1), so the venue view shows the reset terminals.
    ''' </summary>
    Private Sub btnResetTerminals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetTerminals.Click
        Try
            labError.Text = Nothing
            If grp = Nothing Then
                labError.Text = "PLEASE SELECT A GROUP FIRST"
                Exit Sub
            End If
            rat = New ResetTerminals
            rat.ShowDialog(Me)
            If vdx > -1 Then SelectVenue()
        Catch exp As Exception
            displayErrorMessage(exp.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same open/close toggle as the password form, here for the export form.
    ''' </summary>
    Private Sub btnExportReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportReport.Click
        If exp.IsHandleCreated Then
            exp.Close()
        Else
            exp = New exportFile
            exp.Show()
        End If

    End Sub

    ''' <summary>
    ''' Sends the status call for each selected serial after confirmation. PYDG exits with no
    ''' message, and Oblanix mode is refused with a notice. Any reply other than "success" is shown
    ''' with its serial, and the loop goes on to the rest.
    ''' </summary>
    Private Sub btnFinalize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalize.Click
        Dim rt, ser As String

        If cmy = "PYDG" Then
            Exit Sub
        End If
        If chkOblanix.Checked Then
            qes.message(3, "FINALIZE TRANSACTIONS", "THIS ROUTINE IS ONLY FOR SOLVARA TRANSACTIONS, SET BET STATUS")
            Exit Sub
        End If
        If lstTransactions.SelectedItems.Count = 0 Then
            displayErrorMessage("NO TRANACTIONS SELECTED")
            Exit Sub
        End If
        If qes.message(4, "FINALIZE TRANSACTIONS", "FINALIZE SELECTED TRANSACTIONS||ANY STS/FLG") = False Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' rt starts empty so it always holds a string before the comparison.
        rt = String.Empty
        For Each ser In lstTransactions.SelectedItems
            If chkOblanix.Checked = False Then
                rt = wsd.lstBetStatus(ser)
            End If
            If rt <> "success" Then
                qes.message(3, "SET BET STATUS ERROR", rt + "|SER= " + ser)
            End If
        Next
        qes.message(3, "FINALIZE TRANSACTIONS", "COMPLETE")
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnKeepAlive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAlive.Click
        ResetTermionalKeepAlive()
    End Sub

    Private Sub btnRefreshBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshBalance.Click
        ResetTerminalBalance()
    End Sub

    ''' <summary>
    ''' After confirmation, calls ResetProgram for each selected track ID in lstTid; nothing happens
    ''' when none is selected.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim status As String = Nothing
        Dim lvi As ListViewItem
        If lstTid.SelectedItems.Count > 0 Then
            If qes.message(4, "RESET COMMUNITY", "RESET SELECTED TRACKS||CLEAR AND RE-POPULATE RACES, CURRENT RACE, STATUS, MTP") = True Then
                For Each lvi In lstTid.SelectedItems
                    status = wsd.ResetProgram(lvi.Text)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Together with the handler below, these keep the two source checkboxes exclusive: ticking one
    ''' clears the other. Both may be cleared, which selects the default source in btnGetWagerDate.
    ''' </summary>
    Private Sub chkOblanix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOblanix.CheckedChanged
        chkGTtote.Checked = False
    End Sub

    Private Sub chkGTtote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGTtote.CheckedChanged
        chkOblanix.Checked = False
    End Sub

    ''' <summary>
    ''' Cancels each selected ticket after a separate confirmation for each. The bet details are
    ''' shown before each prompt. AFC tickets are sent to the teller setup instead.
    ''' </summary>
    Private Sub btnCancelBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelBet.Click
        Dim ser As Long
        Dim timp As String
        Dim tn As Integer
        Dim trx As EVVETIX.transactioninfo

        If cmy = "AFC" Then
            qes.message(3, "CANCEL TICKET", "USE TELLER SETUP TO CANCEL TICKET")
            Exit Sub
        End If

        ser = 0
        For Each timp In lstTransactions.SelectedItems
            ser = Long.Parse(timp)
            DisplayBet()
            If qes.message(4, "CANCEL TICKET", "CANCEL " & timp) = True Then
                trx = New EVVETIX.transactioninfo
                ' The serial's position in lstTransactions is used as its index into tx.trx. This
                ' holds only while the list is the one filled from tx by btnGetWagerDate.
                tn = lstTransactions.Items.IndexOf(timp)
                trx = wsd.GetBetStatus(tx.trx(tn).lid, 0, tx.trx(tn).ven, tx.trx(tn).dat, timp, True)
                ' A reply exm other than "success" is shown to the user; on success the loop moves
                ' on without a message.
                If trx.exm <> "success" Then
                    qes.message(3, "CANCEL TICKET", trx.exm)
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' The four totals buttons follow one pattern: pick a range in the cal dialog, build the PDF
    ''' through a new PrintReport, and show any result other than "success" in the error label.
    ''' Cancelling the dialog does nothing.
    ''' </summary>
    Private Sub btnComTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComTotals.Click
        Dim rts As String
        If cal.ShowDialog(Me) = DialogResult.OK Then
            pnt = New PrintReport
            rts = pnt.displayComTotalsPDF(cal.sDate, cal.eDate)

            If rts <> "success" Then
                labError.Text = rts
                Exit Sub
            End If

        End If
    End Sub

    Private Sub btnOrgTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrgTotals.Click
        Dim rts As String
        If cal.ShowDialog(Me) = DialogResult.OK Then
            pnt = New PrintReport
            rts = pnt.displayOrgTotalsPDF(cal.sDate, cal.eDate)

            If rts <> "success" Then
                labError.Text = rts
                Exit Sub
            End If

        End If
    End Sub

    Private Sub btnGrpTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrpTotals.Click
        Dim rts As String
        If cal.ShowDialog(Me) = DialogResult.OK Then
            pnt = New PrintReport
            rts = pnt.displayGrpTotalsPDF(cal.sDate, cal.eDate)

            If rts <> "success" Then
                labError.Text = rts
                Exit Sub
            End If

        End If
    End Sub

    Private Sub btnVenTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenTotals.Click
        Dim rts As String
        If cal.ShowDialog(Me) = DialogResult.OK Then
            pnt = New PrintReport
            rts = pnt.displayVenTotalsPDF(cal.sDate, cal.eDate)

            If rts <> "success" Then
                labError.Text = rts
                Exit Sub
            End If

        End If
    End Sub

    Private Sub btnSetupTeller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupTeller.Click
        ' gdx of -1 means no group is selected. Setting Owner keeps the teller login form above
        ' the main form and minimises it with the main form.
        If gdx = -1 Then displayErrorMessage("SELECT AN GROUP FIRST.!") : Exit Sub
        If mfm.IsHandleCreated = True Then
            mfm.Close()
        Else
            mfm = New formTellerLogin
            mfm.Owner = Me
            mfm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Toggles the waiting form: a call while it is open closes it and ignores msg, so callers must
    ''' pair each show with a later call. DoEvents lets the form paint before the caller starts a
    ''' long task.
    ''' </summary>
    Public Sub showWaiting(ByVal msg As String)
        If wgm.IsHandleCreated = True Then
            wgm.Close()
        Else
            wgm = New waitngForm(msg)
            wgm.Owner = Me
            wgm.Show()
        End If
        Application.DoEvents()
    End Sub


    Private Sub lstVen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVen.SelectedIndexChanged

    End Sub

    Private Sub lstGrp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGrp.SelectedIndexChanged

    End Sub
End Class
