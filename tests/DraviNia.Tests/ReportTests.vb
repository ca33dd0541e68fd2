Imports System.IO

''' <summary>
''' VIEW / PRINT REPORTS and VOUCHER of the main window, community DEMO: the report service's PDF
''' arrives in pdfPath and holds the rows of the selection (NORTH / CITY / Harbour Club, lid 1002)
''' and dates picked; VOUCHER previews the hub's vouchers.
''' </summary>
Public Class ReportTests
    ''' <summary>Logs in to DEMO and clicks organization NORTH, group CITY and, when given, a venue.</summary>
    Private Function Selected(Optional venue As String = Nothing) As DraviNiaMain
        Dim f = Main("DEMO", "demo")
        Pick(f.lstOrg, "NORTH")
        Pick(f.lstGrp, "CITY")
        If venue IsNot Nothing Then Pick(f.lstVen, venue)
        f.labError.Text = ""
        Return f
    End Function

    Private Sub Press(f As Form, btn As String)
        Raise(f.Controls.Find(btn, True)(0), "Click")
    End Sub

    ''' <summary>Runs act and returns the text of the one PDF it brought into pdfPath whose name starts with title.</summary>
    Private Function NewPdf(title As String, act As Action) As String
        Dim mine = Function() Directory.GetFiles(pdfPath, title.Replace(" ", "_") & "_*.pdf")
        Dim before = mine()
        act()
        Dim pdf = Assert.Single(mine().Except(before))
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    ' Dates today-2 .. today hold CITY tickets 100200301/302/308 (Central Bar, 1001) and 100200303
    ' (Harbour Club, 1002); 100200307 (Harbour Club, today-3) is outside. Reports sent lid count only 1002's ticket.
    <Theory>
    <InlineData("btnOrgTotals", "ORGANIZATION TOTALS", "NORTH +4 ")>
    <InlineData("btnGrpTotals", "GROUP TOTALS", "NORTH / CITY +4 ")>
    <InlineData("btnComTotals", "COMMUNITY TOTALS", "DEMO +4 ")>
    <InlineData("btnVenTotals", "VENUE TOTALS", "Harbour Club \(1002\) +1 ")>
    <InlineData("btnTransactions", "TRANSACTIONS", "100200303", "100200301")>
    <InlineData("btnBetView", "BET VIEW", "100200303", "100200301")>
    <InlineData("btnTaxes", "TAX REPORT", "Harbour Club \(1002\) +1 ", "Central Bar")>
    <InlineData("btnOuts", "OUTS", "100200301")>
    <InlineData("btnCashSummary", "CASH SUMMARY", "{d} +1 ")>
    <InlineData("btnCashReport", "CASH REPORT", "Harbour Club \(1002\) +1 ", "Central Bar")>
    <InlineData("btnDayReport", "DAY REPORT", "{d} / Harbour Club +1 ", "Central Bar")>
    <InlineData("btnDateSummary", "DATE SUMMARY", "{d} +1 ")>
    <InlineData("btnDateSummaryRegion", "DATE SUMMARY BY REGION", "{d} / CITY +1 ")>
    <InlineData("btnTransactionsVenue", "VENUE SUMMARY", "Harbour Club \(1002\) +1 ", "Central Bar")>
    Public Sub ReportButtonBringsPdfOfSelectionAndDates(btn As String, title As String, row As String, Optional notRow As String = Nothing)
        Dim f = Selected("Harbour Club")
        Answer(Dates(Today.AddDays(-2), Today))
        Dim pdf = NewPdf(title, Sub() Press(f, btn))
        Assert.Equal("", f.labError.Text)
        Assert.Contains(title, pdf)
        Assert.Matches(row.Replace("{d}", Today.ToString("yyyy-MM-dd")), pdf)
        If notRow IsNot Nothing Then Assert.DoesNotContain(notRow, pdf)
    End Sub

    <Fact> Public Sub VenueListHoldsTheGroupsVenuesWithAccountAndPin()
        Dim f = Selected()
        Dim pdf = NewPdf("VENUE LIST", Sub() Press(f, "btnVenueList"))
        Assert.Equal("", f.labError.Text)
        Assert.Matches("Central Bar +1001 .* CB1001 +4411", pdf)
        Assert.Matches("Harbour Club +1002 .* HC1002 +4412", pdf)
        Assert.DoesNotContain("Beach Cafe", pdf)
    End Sub

    <Theory>
    <InlineData("btnOuts", "SELECT ORGANIZATION.    LOCAL ORGANIZATIONAL RATES REQUIRED.")>
    <InlineData("btnDateSummary", "SELECT ORGANIZATION for EXCHANGE RATES")>
    <InlineData("btnDateSummaryRegion", "SELECT ORGANIZATION for EXCHANGE RATES")>
    Public Sub ReportNeedingAnOrganizationSaysSoWithoutAskingDates(btn As String, msg As String)
        Dim f = Main("DEMO", "demo")
        Press(f, btn)
        Assert.Equal(msg, f.labError.Text)
    End Sub

    <Fact> Public Sub VoucherPreviewsTheHubsVouchersOfTheSelection()
        Dim f = Selected()
        f.dtpStart.Value = Today.AddDays(-2)
        f.dtpEnd.Value = Today
        Dim doc As Drawing.Printing.PrintDocument = Nothing
        Answer(AddressOf Ok, Sub(d)
                                 doc = CType(d, PrintPreviewDialog).Document
                                 d.Close()
                             End Sub)
        Press(f, "btnPrintVoucher")
        Assert.NotNull(doc)
        Dim pnt = f.GetType().GetField("pnt", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        Dim vx As EVVETIX.Vouchers = pnt.GetType().GetField("vx", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pnt)
        Assert.Equal({1001L, 1002L}, vx.vcr.Select(Function(v) v.lid).OrderBy(Function(l) l))
        ' SOURCE mode prints the amounts at the organization's exy.
        Assert.Equal(1.0, CDbl(exy))
    End Sub

    <Fact> Public Sub CalendarCancelAfterAReportRunsNoReport()
        Dim f = Selected()
        Dim pdfs = Function() Directory.GetFiles(pdfPath, "GROUP_TOTALS_*.pdf").Length
        Dim n = pdfs()
        Answer(Dates(Today.AddDays(-2), Today), Sub(d) CType(d, Calendar).btnClose.PerformClick())
        Press(f, "btnGrpTotals")
        Press(f, "btnGrpTotals")
        Assert.Equal(n + 1, pdfs())
    End Sub
End Class
