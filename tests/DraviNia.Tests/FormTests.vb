Imports OfficeOpenXml

''' <summary>
''' Drives a modal form that a click opens, and the dialogs that an action opens, each from a timer
''' that lives only for that click or action (the shared answer timer does not tick while one of its
''' answers runs, and nothing is left behind to answer a later dialog).
''' </summary>
Public Module ModalForms
    ''' <summary>Clicks opener; body runs on the modal form of type T that the click opens, which is then closed.</summary>
    Public Sub OnModal(Of T As Form)(opener As Control, body As Action(Of T))
        ' err carries an exception out of the tick handler, where it would otherwise surface
        ' inside the modal loop. It is rethrown after Using ends.
        Dim err As Exception = Nothing
        Dim ran As Boolean
        Using tm As New Timer With {.Interval = 50}
            AddHandler tm.Tick, Sub()
                                    ' The handler acts only once a visible modal T exists; ticks
                                    ' before the form appears just return.
                                    Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                    If f Is Nothing Then Return
                                    ' Stopped before body runs, so a tick fired while body is busy
                                    ' cannot run it a second time.
                                    tm.Stop()
                                    ran = True
                                    Try
                                        body(f)
                                    Catch ex As Exception
                                        err = ex
                                    Finally
                                        ' Closing in Finally ends the modal loop even when body
                                        ' fails, which lets the click return.
                                        f.Close()
                                    End Try
                                End Sub
            tm.Start()
            ' The timer is started before the click because a modal form keeps the click from
            ' returning until it closes; ran stays False if no T opened.
            Raise(opener, "Click")
        End Using
        ' ExceptionDispatchInfo keeps the failing assert's stack trace, and a body failure is
        ' reported before the check that a form opened.
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
        Assert.True(ran, "no modal form opened")
    End Sub

    ''' <summary>Runs act and answers each dialog of type T it opens with the next of a, the last one over again; gives how many opened.</summary>
    Public Function Answering(Of T As Form)(act As Action, ParamArray a() As Action(Of Form)) As Integer
        ' n counts dialogs answered. Answer n uses a(min(n, length) - 1), so with two actions the
        ' third and later dialogs all get the second, e.g. n=3 gives a(1).
        Dim n = 0
        Using tm As New Timer With {.Interval = 50}
            AddHandler tm.Tick, Sub()
                                    ' The timer is not stopped, so each answer must close its
                                    ' dialog before the next tick, or that dialog is answered and
                                    ' counted again.
                                    Dim d = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                    If d Is Nothing Then Return
                                    n += 1
                                    a(Math.Min(n, a.Length) - 1)(d)
                                End Sub
            tm.Start()
            ' act runs to completion here; dialogs it opens are answered by ticks inside their own
            ' modal loops, and Using disposes the timer once act returns.
            act()
        End Using
        Return n
    End Function
End Module

Public Class FormTests
    <Fact> Public Sub WaitingWindowShowsItsTextAndTheNextCallClosesIt()
        Dim f = Main("DEMO", "demo")
        ' With text, showWaiting shows wgm owned by the main window; with an empty string it hides
        ' it.
        f.showWaiting("COLLECTING DATA PLEASE WAIT..")
        Assert.True(wgm.Visible)
        Assert.Same(f, wgm.Owner)
        Assert.Equal("COLLECTING DATA PLEASE WAIT..", wgm.labMessage.Text)
        f.showWaiting("")
        Assert.False(wgm.Visible)
    End Sub

    <Fact> Public Sub MessagesSendsTheTextAndAnEmptyMessageIsRefused()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Dim empty = "", sent = "", sendTo = ""
        ' Two sends on one form: the empty one must fail with ENTER A MESSAGE, then a real text
        ' reports MESSAGE SENT.
        OnModal(Of SndMsg)(f.btnSendMessage, Sub(m)
                                                 sendTo = m.labTo.Text
                                                 m.btnSend.PerformClick()
                                                 empty = m.labError.Text
                                                 m.txtMessage.Text = "T4 RACING STARTS AT 2PM"
                                                 m.btnSend.PerformClick()
                                                 sent = m.labError.Text
                                             End Sub)
        Assert.Contains("DEMO  NORTH", sendTo)
        ' the stand-in answers "EMPTY MESSAGE" to an empty text, so this one never reached it
        Assert.Equal("ENTER A MESSAGE", empty)
        Assert.Equal("MESSAGE SENT", sent)
    End Sub

    <Fact> Public Sub TerminalsFlagSetReadsBackInTheListAndTheHub()
        Dim f = Main("EVVETIX", "evx")
        Raise(f.btnResetTerminals, "Click")
        Assert.Equal("PLEASE SELECT A GROUP FIRST", f.labError.Text)
        Pick(f.lstOrg, "EVVORG")
        Pick(f.lstGrp, "SOUTH")
        Pick(f.lstVen, "South Inn")
        ' The new flag is the hub's current one plus one, wrapped by Mod 10, e.g. 9 becomes 0, so
        ' it differs from the stored value.
        Dim flg = (wsd.GetTerminals("EVVORG", "SOUTH").trm(0).flg + 1) Mod 10
        Dim noRow = "", result = "", shown = ""
        OnModal(Of ResetTerminals)(f.btnResetTerminals, Sub(r)
                                                            ' SetFlag with no row picked is refused first. The
                                                            ' checks then read row 0, third column, and the
                                                            ' hub's trm(0), so 3003 must be SOUTH's first
                                                            ' terminal.
                                                            r.btnSetFlag.PerformClick()
                                                            noRow = r.labError.Text
                                                            Pick(r.lstTerminals, "3003")
                                                            r.txtFlag.Text = flg.ToString
                                                            r.btnSetFlag.PerformClick()
                                                            result = r.labError.Text
                                                            shown = r.lstTerminals.Items(0).SubItems(2).Text
                                                        End Sub)
        Assert.Equal("SELECT A TERMINAL", noRow)
        Assert.Equal("success", result)
        Assert.Equal(flg.ToString, shown)
        Assert.Equal(flg, wsd.GetTerminals("EVVORG", "SOUTH").trm(0).flg)
        ' the main window's venue box shows the new flag, so UPDATE VENUE keeps it
        Assert.Equal(flg.ToString, f.b13.Text)
    End Sub

    <Fact> Public Sub ExchangeRatesSavedComeBackFromTheHubAndInTheMainWindow()
        Dim f = Main("DEMO", "demo")
        Raise(f.btnExchangeRates, "Click")
        Assert.Equal("SELECT ORGANIZATION FIRST.!", f.labError.Text)
        Pick(f.lstOrg, "NORTH")
        ' was keeps the organization's seeded rates, so Finally can write them back.
        Dim was = cy.org(odx)
        Raise(f.btnExchangeRates, "Click")
        Dim x = Application.OpenForms.OfType(Of exchangeRatesForm).Single
        Try
            Assert.Equal(was.exc, x.txtExc.Text)
            ' One empty field is enough for the form to refuse the save.
            x.txtExt.Text = ""
            x.btnSave.PerformClick()
            Assert.Equal("ENTER BOTH SYMBOLS AND ALL RATES", x.labError.Text)
            x.txtExc.Text = "T4C" : x.txtExt.Text = "T4S" : x.txtExz.Text = "1.5" : x.txtExy.Text = "2.5" : x.txtExr.Text = "3.25"
            x.btnSave.PerformClick()
            Assert.Equal("RATES SAVED", x.labError.Text)
            Dim o = wsd.GetCommunity("DEMO").org(odx)
            Assert.Equal({"T4C", "T4S", "1.5", "2.5", "3.25"}, {o.exc, o.ext, o.exz.ToString, o.exy.ToString, o.exr.ToString})
            Assert.Equal("T4C", f.labCurrency.Text)
            ' exr follows the saved rate at once, as the Single 3.25F.
            Assert.Equal(3.25F, exr)
            ' The form keeps saving to the organization it shows when the main window moves on,
            ' or has none selected.
            Pick(f.lstOrg, "SOUTH")
            ' After the main window reloads with SOUTH, saving still goes to NORTH: the final
            ' check expects NORTH's symbol restored and SOUTH's exc still NOK.
            Raise(f.btnCmy, "Click")
            x.btnSave.PerformClick()
            Assert.Equal("RATES SAVED", x.labError.Text)
        Finally
            x.txtExc.Text = was.exc : x.txtExt.Text = was.ext : x.txtExz.Text = was.exz.ToString : x.txtExy.Text = was.exy.ToString : x.txtExr.Text = was.exr.ToString
            x.btnSave.PerformClick()
            x.Close()
        End Try
        Dim c = wsd.GetCommunity("DEMO")
        Assert.Equal({was.exc, "NOK"}, c.org.Select(Function(o) o.exc))
    End Sub

    <Fact> Public Sub TaxRatesSavedComeBackFromTheHubAndInTheMainWindow()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Raise(f.btnTaxRates, "Click")
        Assert.Equal("SELECT ORGANIZATION AND GROUP FIRST.!", f.labError.Text)
        Pick(f.lstGrp, "COAST")
        ' was holds COAST's factors, so Finally can put them back.
        Dim was = cy.org(odx).grp(gdx)
        Raise(f.btnTaxRates, "Click")
        Dim x = Application.OpenForms.OfType(Of taxRatesForm).Single
        Try
            Assert.Equal(was.exx.ToString, x.txtExx.Text)
            x.txtSxx.Text = ""
            x.btnSave.PerformClick()
            Assert.Equal("ENTER BOTH TAX FACTORS", x.labError.Text)
            x.txtExx.Text = "0.35" : x.txtSxx.Text = "0.15"
            x.btnSave.PerformClick()
            Assert.Equal("TAX RATES SAVED", x.labError.Text)
            Dim g = wsd.GetCommunity("DEMO").org(odx).grp(gdx)
            Assert.Equal({0.35F, 0.15F}, {g.exx, g.sxx})
            Assert.Equal(0.35F, exx)
            ' Switching group, then organization, leaves the main window with no group; the save
            ' must still go to COAST.
            Pick(f.lstGrp, "CITY")
            ' SOUTH has no group, so the main window has none selected.
            Pick(f.lstOrg, "SOUTH")
            x.btnSave.PerformClick()
            Assert.Equal("TAX RATES SAVED", x.labError.Text)
        Finally
            x.txtExx.Text = was.exx.ToString : x.txtSxx.Text = was.sxx.ToString
            x.btnSave.PerformClick()
            x.Close()
        End Try
        Dim n = wsd.GetCommunity("DEMO").org(0).grp
        ' grp(1) is COAST, restored, and grp(0) is CITY, still 0.25 and 0.1, so the late save did
        ' not write into the newly picked group.
        Assert.Equal({was.exx, was.sxx, 0.25F, 0.1F}, {n(1).exx, n(1).sxx, n(0).exx, n(0).sxx})
    End Sub

    <Fact> Public Sub ExportReportWritesTheSelectedTicketsToAnExcelFileInThePdfFolder()
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, "CITY")
        ' A 2001 range gives no tickets, so Export refuses; the last five days must give at least
        ' one.
        f.dtpStart.Value = #1/1/2001# : f.dtpEnd.Value = #1/2/2001#
        f.btnGetWagerDate.PerformClick()
        Raise(f.btnExportReport, "Click")
        Dim x = Application.OpenForms.OfType(Of exportFile).Single
        Try
            x.btnExport.PerformClick()
            Assert.Equal("SELECT TRANSACTIONS FIRST", x.labError.Text)
            f.dtpStart.Value = Today.AddDays(-5) : f.dtpEnd.Value = Today
            f.btnGetWagerDate.PerformClick()
            Assert.True(f.lstTransactions.Items.Count > 0)
            ' On success labError holds the written file's full path, which must lie under
            ' pdfPath.
            x.btnExport.PerformClick()
            Dim fn = x.labError.Text
            Assert.StartsWith(pdfPath, fn)
            Using p As New ExcelPackage(New IO.FileInfo(fn))
                Dim ws = p.Workbook.Worksheets("TRANSACTIONS")
                Assert.Equal("SERIAL", ws.Cells(1, 1).Text)
                ' Row 1 is the SERIAL header, and each list item fills one row below it in order,
                ' so the last row is the item count plus one, e.g. 4 items end at row 5.
                Assert.Equal(f.lstTransactions.Items.Count + 1, ws.Dimension.End.Row)
                Assert.Equal(f.lstTransactions.Items.Cast(Of Object).Select(Function(s) s.ToString),
                             Enumerable.Range(2, f.lstTransactions.Items.Count).Select(Function(r) ws.Cells(r, 1).Text))
            End Using
        Finally
            x.Close()
        End Try
    End Sub

    <Fact> Public Sub SetupTellerSetsUpStartsAndLocksATellerAtTheSelectedVenue()
        Dim f = Main("DEMO", "demo")
        Raise(f.btnSetupTeller, "Click")
        Assert.Equal("SELECT AN GROUP FIRST.!", f.labError.Text)
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, "CITY")
        Pick(f.lstVen, "Central Bar")
        Raise(f.btnSetupTeller, "Click")
        ' mfm is read after the click, so it is the form the click just opened; it stays open for
        ' the steps, and Finally closes it.
        Dim m = mfm
        Dim boris = Function() wsd.tellersAvailable("DEMO", "NORTH", "CITY").tel.Single(Function(t) t.nam = "BORIS")
        Try
            ' Start is refused before a teller is picked; picking BORIS and setting up the venue
            ' gives him lid 1001.
            m.btnStart.PerformClick()
            Assert.Equal("ENTER TELLER NAME", m.labError.Text)
            Pick(m.lstTellers, "BORIS")
            m.btnSetupVenue.PerformClick()
            Assert.Equal("success", m.labError.Text)
            Assert.Equal(1001L, boris().lid)
            m.btnStart.PerformClick()
            Assert.Equal("STARTED AT Central Bar", m.labError.Text)
            ' flg goes to 1 on Start and to 2 on Lock, and the list row shows lid and flag in
            ' columns 1 and 2.
            Assert.Equal(1, boris().flg)
            m.btnLock.PerformClick()
            Assert.Equal("success", m.labError.Text)
            Assert.Equal(2, boris().flg)
            Dim row = m.lstTellers.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "BORIS")
            Assert.Equal({"1001", "2"}, {row.SubItems(1).Text, row.SubItems(2).Text})
        Finally
            m.Close()
        End Try
    End Sub
End Class
