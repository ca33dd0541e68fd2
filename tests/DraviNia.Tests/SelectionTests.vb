''' <summary>
''' The main window's selection jobs (ORGANIZATIONS / GROUPS / VENUES, AVAILABLE TRACKS) against the hub stand-in,
''' in community DEMO (seed: NORTH, groups CITY and COAST, venues Central Bar 1001 ..., tracks RIV, OAK, HBD).
''' </summary>
Public Class SelectionTests
    ''' <summary>
    ''' Item texts of a ListBox as an array, for equality asserts.
    ''' </summary>
    Private Shared Function Texts(l As ListBox) As String()
        Return l.Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray()
    End Function

    ''' <summary>DEMO logged in, NORTH and CITY picked.</summary>
    Private Shared Function City() As DraviNiaMain
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, "CITY")
        Return f
    End Function

    <Fact> Public Sub SelectOrganizationShowsCurrencyGroupsAndBank()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Assert.Equal("EUR", f.labCurrency.Text)
        Assert.Contains("CITY", Texts(f.lstGrp))
        Assert.Contains("COAST", Texts(f.lstGrp))
        ' The bank label shows the hub balance of lid 1090 after BANK : .
        Assert.Equal("BANK : " & wsd.GetBalance(1090).bal, f.labBank.Text)
    End Sub

    <Fact> Public Sub SelectGroupListsItsVenuesWithLids()
        Dim f = City()
        ' Each venue becomes name|lid from its first two columns. Beach Cafe 1003 must not be
        ' among CITY's venues.
        Dim rows = f.lstVen.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text).ToList()
        Assert.Contains("Central Bar|1001", rows)
        Assert.Contains("Harbour Club|1002", rows)
        Assert.DoesNotContain("Beach Cafe|1003", rows)
    End Sub

    <Fact> Public Sub SelectVenueFillsTheBoxesFromTheHub()
        Dim f = City()
        Pick(f.lstVen, "Central Bar")
        ' The expected box contents come from the hub's own record for lid 1001, so the test
        ' follows whatever the seed holds.
        Dim v = wsd.GetCommunity("DEMO").org.First(Function(o) o.org = "NORTH").grp.First(Function(g) g.grp = "CITY").ven.First(Function(x) x.lid = 1001)
        ' Boxes b(1)..b(13) in order: lid, org, group, name, type, balance, cid, acc, pin, job,
        ' tx1, tx2, flg.
        Assert.Equal({"1001", "NORTH", "CITY", "Central Bar", v.typ, wsd.GetBalance(1001).bal, v.cid.ToString, v.acc, v.pin, v.job, v.tx1, v.tx2, v.flg.ToString},
                     Enumerable.Range(1, 13).Select(Function(i) f.b(i).Text))
        ' Loading a venue turns the save button LightGreen.
        Assert.Equal(Color.LightGreen, f.btnSave.BackColor)
    End Sub

    <Fact> Public Sub SelectTrackShowsItsCurrentRace()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstTid, "RIV")
        Dim crc = wsd.GetTrack("RIV").trk(0).crc
        Assert.Equal({"RIV", crc.ToString, "RIVERSIDE DOWNS", "8"}, {f.txtTid.Text, f.txtRace.Text, f.labTrk.Text, f.labNrs.Text})
        ' numRace starts one race before the current race but never below 1: crc 4 gives 3, while
        ' crc 1 gives 1.
        Assert.Equal(CDec(If(crc > 1, crc - 1, 1)), f.numRace.Value)
    End Sub

    <Fact> Public Sub RaceResultListsPlacingsAndExoticsOrAwaitsTheResult()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstTid, "RIV")
        f.numRace.Value = 1
        Raise(f.btnResult, "Click")
        Assert.True(f.grpResults.Visible)
        ' Race 1 has a result: five placing rows, the first for horse 3 Silver Arrow with three
        ' pays, plus EXACTA and TRIFECTA.
        Assert.Equal(5, f.lstWPS.Items.Count)
        Assert.Equal({"3 ", "Silver Arrow", "8.40", "4.20", "3.00"}, f.lstWPS.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(1).Select(Function(s) s.Text))
        Assert.Equal({"EXACTA", "TRIFECTA"}, f.lstExotics.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text))
        f.numRace.Value = 3
        Raise(f.btnResult, "Click")
        ' Race 3 has no result yet, so the panel hides and the label waits.
        Assert.False(f.grpResults.Visible)
        Assert.Equal("Awaiting result", f.labResult.Text)
    End Sub

    <Fact> Public Sub RaceOfficialAsksNotifiesTheHubThenShowsTheResult()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstTid, "RIV")
        f.txtRace.Text = "1"
        f.numRace.Value = 1
        Answer(AddressOf Ok)
        Raise(f.btnRof, "Click")
        ' The last prompt is the RACE OFFICIAL confirmation answered by Ok. After it the button
        ' turns grey and the results show.
        Assert.StartsWith("RACE OFFICIAL:", Seen.Last())
        Assert.Equal(Color.LightGray, f.btnRof.BackColor)
        Assert.True(f.grpResults.Visible)
    End Sub

    <Fact> Public Sub ReloadTrackAndResetTrackSetTheSelectedTrackBackToItsFirstUnofficialRace()
        Dim f = Main("DEMO", "demo")
        ' With no track picked, RESET PROGRAM only sets this error.
        Raise(f.btnResetProgram, "Click")
        Assert.Equal("SELECT A TRACK FIRST.!", f.labError.Text)
        Pick(f.lstTid, "OAK")
        Answer(AddressOf Ok)
        Raise(f.btnResetProgram, "Click")
        Pick(f.lstTid, "RIV")
        Answer(AddressOf Ok)
        Raise(f.btnReset, "Click")
        Pick(f.lstTid, "OAK")
        ' After RESET PROGRAM on OAK and RESET on RIV, OAK restarts at race 1 and RIV at race 2.
        Assert.Equal("1", f.txtRace.Text)
        Pick(f.lstTid, "RIV")
        Assert.Equal("2", f.txtRace.Text)
    End Sub

    <Fact> Public Sub ClearSelectionsReloadsTheCommunityAndDropsTheSelection()
        Dim f = City()
        Pick(f.lstVen, "Central Bar")
        Pick(f.lstTid, "RIV")
        Raise(f.btnCmy, "Click")
        Assert.Contains("NORTH", Texts(f.lstOrg))
        Assert.Equal({0, 0}, {f.lstGrp.Items.Count, f.lstVen.Items.Count})
        ' Cleared values: box b1, the track id, the global org and the value of the fourth info
        ' row all become empty.
        Assert.Equal({"", "", "", ""}, {f.b1.Text, f.txtTid.Text, org, f.lstInfo.Items(3).SubItems(1).Text})
        Assert.True(f.lstTid.Items.Count > 0)
    End Sub

    <Fact> Public Sub ReportModeNeedsAnOrganizationAndCyclesSourceLocalUsDollar()
        Dim f = Main("DEMO", "demo")
        Raise(f.btnReport, "Click")
        ' Without an organization, the click keeps SOURCE mode and says so.
        Assert.Equal("NO ORG - SOURCE MODE SELECTED", f.labError.Text)
        Pick(f.lstOrg, "NORTH")
        ' Each entry joins the button text and the saved reportMode. Three clicks step 0, 1, 2 and
        ' wrap back to 0.
        Dim s As New List(Of String) From {f.btnReport.Text & DraviNia.My.MySettings.Default.reportMode}
        For i = 1 To 3
            Raise(f.btnReport, "Click")
            s.Add(f.btnReport.Text & DraviNia.My.MySettings.Default.reportMode)
        Next
        Assert.Equal({"REPORT SOURCE0", "REPORT LOCAL1", "REPORT US DOLLAR2", "REPORT SOURCE0"}, s)
    End Sub

    <Fact> Public Sub EnterInAVenueBoxCapitalizesOrgAndGroupAndZeroesEmptyNumbers()
        Dim f = Main("DEMO", "demo")
        f.b2.Text = "north side" : f.b3.Text = "old TOWN"
        f.b4.Text = "" : f.b6.Text = "" : f.b7.Text = "" : f.b13.Text = ""
        ' Enter on each box: org and group become title case, b4 stays empty, and empty numeric
        ' boxes b6, b7 and b13 become 0.
        For Each x In {f.b2, f.b3, f.b4, f.b6, f.b7, f.b13}
            Raise(x, "KeyDown", New KeyEventArgs(Keys.Enter))
        Next
        Assert.Equal({"North Side", "Old Town", "", "0", "0", "0"}, {f.b2.Text, f.b3.Text, f.b4.Text, f.b6.Text, f.b7.Text, f.b13.Text})
        f.b4.Focus()
        ' A quote key press leaves focus on b4, Down moves it to b5, and Left moves it back.
        Raise(f.b4, "KeyPress", New KeyPressEventArgs("'"c))
        Assert.Same(f.b4, f.ActiveControl)
        Raise(f.b4, "KeyDown", New KeyEventArgs(Keys.Down))
        Assert.Same(f.b5, f.ActiveControl)
        Raise(f.b5, "KeyDown", New KeyEventArgs(Keys.Left))
        Assert.Same(f.b4, f.ActiveControl)
    End Sub
End Class
