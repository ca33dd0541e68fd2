''' <summary>
''' EDIT GROUP / VENUES and TOOLS jobs of the main window against the hub stand-in, community DEMO.
''' Groups and venues a test changes are its own (unique names under NORTH), so the seeded ones stay.
''' </summary>
Public Class EditTests
    ''' <summary>
    ''' Appends the first eight hex digits of a new GUID, upper-cased, so the name is unlikely to
    ''' repeat across runs, e.g. T2G followed by 8 characters.
    ''' </summary>
    Private Shared Function Unique(p As String) As String
        Return p & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
    End Function

    ''' <summary>
    ''' A ListView row reads as its text and first subitem joined by a bar, e.g. NewVenue|1001 for a
    ''' venue and its lid. Any other control is cast to ListBox, so passing neither throws.
    ''' </summary>
    Private Shared Function Names(c As Control) As String()
        If TypeOf c Is ListView Then Return CType(c, ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text).ToArray()
        Return CType(c, ListBox).Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray()
    End Function

    ''' <summary>The group as the hub now holds it (Nothing when gone).</summary>
    Private Shared Function HubGroup(g As String) As EVVETIX.grpinfo
        ' Single throws unless NORTH appears exactly once; SingleOrDefault gives Nothing when the
        ' group is gone and throws if it appears twice.
        Return wsd.GetCommunity("DEMO").org.Single(Function(o) o.org = "NORTH").grp.SingleOrDefault(Function(x) x.grp = g)
    End Function

    ''' <summary>A group of this test's own under NORTH, optionally with one terminal; the window reloads and selects it.</summary>
    Private Shared Function OwnGroup(f As DraviNiaMain, Optional ByRef lid As Long = 0, Optional acc As String = Nothing) As String
        ' AddGroup must answer success before the window reloads. With acc given, one terminal is
        ' created in the group with pin 4321, and its lid is handed back through lid.
        Dim g = Unique("T2G")
        Assert.Equal("success", wsd.AddGroup("NORTH", g, g.ToLower, 0.1, 0.1))
        If acc IsNot Nothing Then
            lid = wsd.NewTerminal(New EVVETIX.Venue With {.org = "NORTH", .grp = g, .ven = "NewVenue", .typ = "W", .acc = acc, .pin = "4321", .job = "b", .tx1 = " ", .tx2 = " "}).lid
        End If
        ' The reload makes the new group appear in the lists before it is picked.
        f.btnCmy.PerformClick()
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, g)
        Return g
    End Function

    Private Shared Function AccPin(lid As Long) As String
        ' Joins both account/pin pairs, e.g. UV2/2468/UVUS2/1357 for account UV2, pin 2468 and the
        ' US pair UVUS2, 1357.
        Dim ap = wsd.getAccountPin(lid)
        Return ap.acc & "/" & ap.pin & "/" & ap.accUS & "/" & ap.pinUS
    End Function

    <Fact> Public Sub AddGroupAsksNameAndRatesAndRefusesAnExistingName()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Dim g = Unique("T2G")
        ' Three texts answer the name and the two rates in that order; the hub keeps the rates as
        ' Single, hence the CSng comparisons.
        Answer(Text(g), Text("0.03"), Text("0.1"))
        f.btnAddGroup.PerformClick()
        Assert.Contains(g, Names(f.lstGrp))
        Assert.Equal(CSng(0.03), HubGroup(g).exx)
        Assert.Equal(CSng(0.1), HubGroup(g).sxx)
        ' Only the name is queued: the existing name is refused before any rate is asked, or the
        ' press would wait on an unanswered dialog.
        Answer(Text(g))
        f.btnAddGroup.PerformClick()
        Assert.Equal("ADD GROUP  " & g & "  EXISTING NAME", f.labError.Text)
    End Sub

    <Fact> Public Sub DeleteGroupAsksThenRemovesIt()
        Dim f = Main("DEMO", "demo")
        Dim g = OwnGroup(f)
        Answer(AddressOf Ok)
        f.btnDeleteGroup.PerformClick()
        Assert.DoesNotContain(g, Names(f.lstGrp))
        Assert.Null(HubGroup(g))
    End Sub

    <Fact> Public Sub AddVenueLoadsTheNewTerminal()
        Dim f = Main("DEMO", "demo")
        Dim g = OwnGroup(f)
        ' No dialog is needed; the window loads the new terminal into the b boxes, with its lid in
        ' b1.
        f.btnAddVenue.PerformClick()
        Dim lid = Long.Parse(f.b1.Text)
        Assert.Equal({"NORTH", g, "NewVenue"}, {f.b2.Text, f.b3.Text, f.b4.Text})
        Assert.Equal({"NewVenue|" & lid}, Names(f.lstVen))
        Assert.Equal(lid, HubGroup(g).ven.Single().lid)
    End Sub

    <Fact> Public Sub DeleteVenueAsksThenRemovesIt()
        Dim f = Main("DEMO", "demo")
        Dim lid As Long
        Dim g = OwnGroup(f, lid, "DV1")
        Pick(f.lstVen, "NewVenue")
        Answer(AddressOf Ok)
        f.btnDeleteVenue.PerformClick()
        Assert.Empty(Names(f.lstVen))
        Assert.Equal(0, HubGroup(g).nvn)
    End Sub

    <Fact> Public Sub UpdateVenueSavesItsFieldsAndBothPinMaps()
        Dim f = Main("DEMO", "demo")
        Dim lid As Long
        Dim g = OwnGroup(f, lid, "UV1")
        Pick(f.lstVen, "NewVenue")
        Assert.Equal("UV1", f.b8.Text)
        f.b4.Text = "Renamed Venue" : f.b8.Text = "UV2" : f.b9.Text = "2468" : f.b8US.Text = "UVUS2" : f.b9US.Text = "1357"
        ' Editing a box turns Save IndianRed; a successful save turns it LightGreen, and a failed
        ' one leaves it IndianRed.
        Assert.Equal(Color.IndianRed, f.btnSave.BackColor)
        f.btnSave.PerformClick()
        Assert.Equal(Color.LightGreen, f.btnSave.BackColor)
        Assert.Equal({"Renamed Venue|" & lid}, Names(f.lstVen))
        Assert.Equal("UV2/2468/UVUS2/1357", AccPin(lid))
        Assert.Equal("Renamed Venue", HubGroup(g).ven.Single().ven)
        ' An unknown group is refused with its organization/group path in the error.
        f.b3.Text = "NOGROUP"
        f.btnSave.PerformClick()
        Assert.Equal("ERROR GROUP NOT FOUND NORTH/NOGROUP", f.labError.Text)
        Assert.Equal(Color.IndianRed, f.btnSave.BackColor)
        ' With the group restored, a non-numeric b6 must still fail; only a non-empty error is
        ' required, not its wording.
        f.b3.Text = g : f.b6.Text = "abc"
        f.btnSave.PerformClick()
        Assert.NotEqual("", f.labError.Text)
        Assert.Equal(Color.IndianRed, f.btnSave.BackColor)
    End Sub

    <Fact> Public Sub RebuildPinMapWritesEveryVenuesAccountAndPin()
        Dim f = Main("DEMO", "demo")
        Dim lid As Long
        OwnGroup(f, lid, "RB1")
        ' A stale pin map entry is written first, so the rebuild is seen to overwrite it with the
        ' venue's own account and pin.
        wsd.AddPinMap(lid, "STALE", "0000")
        Answer(AddressOf Ok)
        f.btnRebuildPinMap.PerformClick()
        Assert.StartsWith("RB1/4321/", AccPin(lid))
        ' Every venue in the community with both account and pin set must lead its read-back with
        ' those two; the US half is not checked.
        For Each o In wsd.GetCommunity("DEMO").org
            For Each v In o.grp.SelectMany(Function(x) x.ven).Where(Function(x) x.acc <> "" And x.pin <> "")
                Assert.StartsWith(v.acc & "/" & v.pin & "/", AccPin(v.lid))
            Next
        Next
    End Sub

    <Fact> Public Sub ResetKeepAliveNeedsAVenueThenResetsItsTerminal()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, "CITY")
        ' Without a venue picked, the button refuses before asking anything, so no answer is
        ' queued for this press.
        f.btnKeepAlive.PerformClick()
        Assert.Equal("PLEASE SELECT A VENUE FIRST", f.labError.Text)
        Pick(f.lstVen, "Central Bar")
        Answer(AddressOf Ok)
        f.btnKeepAlive.PerformClick()
        Assert.Equal("", f.labError.Text)
        Assert.Equal(Color.FromArgb(20, 20, 20), f.btnKeepAlive.BackColor)
        Assert.True(f.btnKeepAlive.Enabled)
    End Sub

    <Fact> Public Sub ResetHeaderReportsReset()
        Dim f = Main("DEMO", "demo")
        ' Two answers are queued for the two dialogs the press opens; Seen.Last is the second
        ' one's form text and title label joined by a colon.
        Answer(AddressOf Ok, AddressOf Ok)
        f.btnGWS.PerformClick()
        Assert.Equal("SET HEADER:GWS HEADER:-" & vbCrLf & vbCrLf & "RESET", Seen.Last())
        Assert.Equal("", f.labError.Text)
    End Sub

    ''' <summary>A confirmed command button: the call runs, the button ends dark and enabled, no error shows.</summary>
    Private Shared Sub Confirmed(f As DraviNiaMain, btn As Button, title As String)
        ' Cleared first, so only this press can leave text in the error label.
        f.labError.Text = ""
        Answer(AddressOf Ok)
        btn.PerformClick()
        ' Seen entries read form text, a colon, then the title label, so the prefix check names
        ' the confirming dialog.
        Assert.StartsWith(title & ":", Seen.Last())
        Assert.Equal("", f.labError.Text)
        Assert.Equal(Color.FromArgb(20, 20, 20), btn.BackColor)
        Assert.True(btn.Enabled)
    End Sub

    <Fact> Public Sub RefreshBalanceConfirmsAndRuns()
        Dim f = Main("DEMO", "demo")
        Confirmed(f, f.btnRefreshBalance, "TERMINAL BALANCE REFRESH")
    End Sub

    <Fact> Public Sub ResetUKConfirmsAndRuns()
        Dim f = Main("DEMO", "demo")
        Confirmed(f, f.btnResetUK, "RESET UK")
    End Sub

    <Fact> Public Sub ResetUSConfirmsAndRuns()
        Dim f = Main("DEMO", "demo")
        Confirmed(f, f.btnResetCMY, "RESET US")
    End Sub
End Class
