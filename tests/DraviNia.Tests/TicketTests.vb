''' <summary>
''' EDIT TICKETS jobs of the main window against the hub stand-in, community DEMO (seed tickets
''' 1002003xx). Writes: UPDATE 304 and 305, CANCEL BET 309 and 310 (COAST), FINALIZE 303; 301, 302,
''' 307 and 308 are only read.
''' </summary>
Public Class TicketTests
    ''' <summary>Selects NORTH and a group, dates from five days back to today, and SELECT TRANSACTIONS.</summary>
    Private Shared Function Open(grp As String) As DraviNiaMain
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, grp)
        f.dtpStart.Value = Date.Today.AddDays(-5)
        f.dtpEnd.Value = Date.Today
        ' With the track, signal and race filters empty and all status boxes clear, the first
        ' listing covers every ticket of the group in the range.
        f.txtTidx.Text = "" : f.txtSigx.Text = "" : f.txtRacx.Text = ""
        f.chkActive.Checked = False : f.chkResolved.Checked = False : f.chkSettled.Checked = False
        f.btnGetWagerDate.PerformClick()
        Return f
    End Function

    Private Shared Function Listed(f As DraviNiaMain) As String()
        ' Runs SELECT TRANSACTIONS again so the list reflects the filters set just before.
        f.btnGetWagerDate.PerformClick()
        Return f.lstTransactions.Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray()
    End Function

    ''' <summary>The ticket as the hub now holds it.</summary>
    Private Shared Function Hub(ser As String) As EVVETIX.transactioninfo
        ' Asks the hub for NORTH over the same five-day range with empty filters. Single fails if
        ' the serial is missing or appears twice.
        Return wsd.GetEditTransactions(0, "NORTH", "", Date.Today.AddDays(-5).ToString("yyyy-MM-dd"), Date.Today.ToString("yyyy-MM-dd"), "", "", 0, 0, "0").trx.Single(Function(t) t.ser = ser)
    End Function

    <Fact> Public Sub SelectTransactionsFiltersByDatesTrackSignalRaceAndStatus()
        Dim f = Open("CITY")
        ' CITY has five tickets in range, listed in this order.
        Assert.Equal({"100200307", "100200301", "100200302", "100200303", "100200308"}, Listed(f))
        Assert.Equal("Transactions= 5", f.labCount.Text)
        ' The header joins community, organization and group with the picked dates held in sDt and
        ' eDt.
        Assert.Equal("DEMO-NORTH-CITY:-  " & sDt & "  thru  " & eDt, f.labT.Text)
        f.txtTidx.Text = "RIV" : f.txtRacx.Text = "2"
        Assert.Equal({"100200302"}, Listed(f))
        f.Button2.PerformClick()
        Assert.Equal({"100200302", "100200308"}, Listed(f))
        f.Button3.PerformClick() : f.txtSigx.Text = "E"
        Assert.Equal({"100200307", "100200308"}, Listed(f))
        f.Button1.PerformClick()
        f.chkActive.Checked = True
        ' With one status box ticked at a time: Active keeps 308, Resolved keeps 301 and Settled
        ' keeps 307, and the other two drop out.
        Assert.Contains("100200308", Listed(f)) : Assert.DoesNotContain("100200301", Listed(f)) : Assert.DoesNotContain("100200307", Listed(f))
        f.chkActive.Checked = False : f.chkResolved.Checked = True
        Assert.Contains("100200301", Listed(f)) : Assert.DoesNotContain("100200307", Listed(f)) : Assert.DoesNotContain("100200308", Listed(f))
        f.chkResolved.Checked = False : f.chkSettled.Checked = True
        Assert.Contains("100200307", Listed(f)) : Assert.DoesNotContain("100200301", Listed(f)) : Assert.DoesNotContain("100200308", Listed(f))
        f.chkSettled.Checked = False
        f.dtpStart.Value = Date.Today
        ' Moving the start date to today drops 307 but keeps 308.
        Assert.DoesNotContain("100200307", Listed(f))
        Assert.Contains("100200308", Listed(f))
        ' With the Oblanix box ticked, nothing is listed and the count says 0.
        f.chkOblanix.Checked = True
        Assert.Empty(Listed(f))
        Assert.Equal("Transactions= 0", f.labCount.Text)
        f.chkOblanix.Checked = False
    End Sub

    <Fact> Public Sub PickingATicketShowsItsDetailsAndCopiesItsSerial()
        Dim f = Open("CITY")
        Pick(f.lstTransactions, "100200301")
        Assert.Equal({"RIVERSIDE DOWNS", "RIV", Date.Today.ToString("yyyy-MM-dd"), "1", "3", "WON", "RESOLVED"},
                     {f.labTrk.Text, f.labTid.Text, f.labDat.Text, f.labRac.Text, f.labTxt.Text, f.labSts.Text, f.labFlg.Text})
        ' Amount and pay use the current culture's N format, for example 10.00 and 42.00.
        Assert.Equal({(10.0).ToString("N"), (42.0).ToString("N")}, {f.labAmt.Text, f.txtPay.Text})
        ' Picking a ticket also puts its serial on the clipboard.
        Assert.Equal("100200301", Clipboard.GetText())
    End Sub

    <Fact> Public Sub StatusButtonsChangeStatusOrFlagOrBothOnlyInMemory()
        Dim f = Open("CITY")
        Pick(f.lstTransactions, "100200308")
        ' Resolved and Settled change only the flag, and Won only the status. Active sets both to
        ' ACTIVE, while Lost, Refund and Cancel set their status and flag SETTLED.
        For Each s In {(f.btnResolved, "ACTIVE/RESOLVED"), (f.btnSettled, "ACTIVE/SETTLED"), (f.btnWon, "WON/SETTLED"),
                       (f.btnActive, "ACTIVE/ACTIVE"), (f.btnWon, "WON/ACTIVE"), (f.btnLost, "LOST/SETTLED"),
                       (f.btnResolved, "LOST/RESOLVED"), (f.btnRefund, "REFUND/SETTLED"), (f.btnActive, "ACTIVE/ACTIVE"),
                       (f.btnCancel, "CANCEL/SETTLED")}
            s.Item1.PerformClick()
            Assert.Equal(s.Item2, f.labSts.Text & "/" & f.labFlg.Text)
        Next
        ' None of the button changes reach the hub: 308 is still Active with flag 1.
        Assert.Equal("Active/1", Hub("100200308").sts & "/" & Hub("100200308").flg)
    End Sub

    <Fact> Public Sub UpdateNeedsAGroupThenWritesPayAndTheGroupsWithholding()
        Dim f = Main("DEMO", "demo")
        Answer(AddressOf Ok)
        f.btnUpdate.PerformClick()
        ' Without an organization and group, UPDATE stops at a prompt answered by Ok.
        Assert.Equal("UPDATE TRX:SELECT AN ORGANIZATION/GROUP", Seen.Last())
        f = Open("COAST")
        Dim rate = wsd.GetCommunity("DEMO").org.Single(Function(o) o.org = "NORTH").grp.Single(Function(g) g.grp = "COAST").exx
        Pick(f.lstTransactions, "100200304")
        f.btnWon.PerformClick()
        f.txtPay.Text = "130.37"
        f.btnUpdate.PerformClick()
        Assert.Equal("", f.labSts.Text & f.labError.Text)
        Dim t = Hub("100200304")
        Assert.Equal("WON", t.sts)
        Assert.Equal(130.37, t.pay)
        Assert.True(rate > 0)
        ' Withholding is the group's exx rate times pay, rounded to 2 places. For example, a rate
        ' of 0.1 gives 13.04 for a pay of 130.37.
        Assert.Equal(Math.Round(rate * 130.37, 2), t.wtx)
    End Sub

    <Fact> Public Sub UpdateCancelAsksThenZeroesAmountPayAndRefund()
        Dim f = Open("COAST")
        Pick(f.lstTransactions, "100200305")
        f.btnCancel.PerformClick()
        ' Cancel on the confirmation leaves 305 unchanged at the hub.
        Answer(AddressOf Cancel)
        f.btnUpdate.PerformClick()
        Dim t = Hub("100200305")
        Assert.Equal("Won/2/19.4", t.sts & "/" & t.amt & "/" & t.pay)
        ' Ok on the same confirmation zeroes amount, pay and refund and sets flag 3.
        Answer(AddressOf Ok)
        f.btnUpdate.PerformClick()
        t = Hub("100200305")
        Assert.Equal("CANCEL/0/0/0/3", t.sts & "/" & t.amt & "/" & t.pay & "/" & t.rfd & "/" & t.flg)
    End Sub

    <Fact> Public Sub CancelBetCancelsEachSelectedTicketAtTheTote()
        Dim f = Open("COAST")
        f.lstTransactions.SelectedItems.Add("100200309")
        f.lstTransactions.SelectedItems.Add("100200310")
        ' Two Question prompts appear, one for each selected ticket.
        Assert.Equal(2, Answering(Of Question)(AddressOf f.btnCancelBet.PerformClick, AddressOf Ok))
        Assert.Equal("Cancel/3 Cancel/6", Hub("100200309").sts & "/" & Hub("100200309").rfd & " " & Hub("100200310").sts & "/" & Hub("100200310").rfd)
    End Sub

    <Fact> Public Sub FinalizeNeedsASelectionThenSettlesTheTicket()
        Dim f = Open("CITY")
        f.btnFinalize.PerformClick()
        Assert.Equal("NO TRANACTIONS SELECTED", f.labError.Text)
        Pick(f.lstTransactions, "100200303")
        ' Two prompts are answered by Ok. The last one reports COMPLETE, and 303's flag becomes 3.
        Answer(AddressOf Ok, AddressOf Ok)
        f.btnFinalize.PerformClick()
        Assert.Equal("FINALIZE TRANSACTIONS:COMPLETE", Seen.Last())
        Assert.Equal(3, Hub("100200303").flg)
    End Sub
End Class
