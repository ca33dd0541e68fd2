' Stand-in for the report service that builds PDFs (BELSAVIK.Service1, wsBELSAVIK.asmx on pdf.reports.example):
' no real report service is reachable, so each make*PDF computes its rows from the Store for the selection
' and dates it was asked for, writes them into a PDF with iTextSharp, keeps that PDF for
' GET http://pdf.reports.example/Cmy/<cmy>/<file> and returns the file name.
Option Strict Off
Option Explicit On
Option Infer On

Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports EV = DraviNia.EVVETIX

Public Class ReportService
    Dim st As Store
    Shared seq As Integer

    ' What a call asked for; "" or 0 means all.
    Dim mode As Integer, cmy As String, lid As Long, org As String = "", grp As String = ""
    Dim sDt As String = "", eDt As String = ""
    Dim c As EV.Community

    Public Sub New(ByVal st As Store)
        Me.st = st
    End Sub

    ''' <summary>
    ''' Answers one report call, parameters by position as text (argument orders of BELSAVIK/Service1.vb).
    ''' Returns the PDF's file name, an error text not ending in ".pdf", or Nothing when op is no report method.
    ''' </summary>
    Public Function Answer(ByVal op As String, ByVal a As String()) As Object
        Dim i = Function(n As Integer) CLng(Val(a(n)))
        Select Case op
            Case "makeComTotalsPDF", "makeOrgTotalsPDF", "makeGrpTotalsPDF", "makeVenTotalsPDF"
                Take(i(0), a(1), 0, a(2), a(3), a(4), a(5))
            Case "makeDayReportPDF", "makeVenueListPDF"
                Take(i(0), a(2), i(1), a(3), a(4), If(a.Length > 6, a(5), ""), If(a.Length > 6, a(6), ""))
            Case "makeOutsPDF"
                Take(i(0), a(1), 0, a(2), "", a(3), a(4))
            Case "makeTransfersReportPDF"
                Take(i(0), a(2), 0, a(3), a(4), a(5), a(6))
            Case "makeBetViewPDF", "makeCashReportPDF", "makeCashSummaryPDF", "makeTaxesPDF",
                 "makeTransactionsDatePDF", "makeTransactionsPDF", "makeTransactionsVenuePDF", "makeTellerTransactionsPDF",
                 "makeTransactionsDateRegionPDF"
                Take(i(0), a(1), i(2), a(3), a(4), a(5), a(6))
            Case Else
                Return Nothing
        End Select
        c = st.FindCommunity(cmy)
        If c Is Nothing Then Return "UNKNOWN COMMUNITY " & cmy
        Dim tix = Tickets()
        Select Case op
            Case "makeComTotalsPDF" : Return Totals("COMMUNITY TOTALS", "COMMUNITY", tix, Function(t) t.cmy)
            Case "makeOrgTotalsPDF" : Return Totals("ORGANIZATION TOTALS", "ORGANIZATION", tix, Function(t) t.org)
            Case "makeGrpTotalsPDF" : Return Totals("GROUP TOTALS", "ORGANIZATION / GROUP", tix, Function(t) t.org & " / " & t.grp)
            Case "makeVenTotalsPDF" : Return Totals("VENUE TOTALS", "VENUE (LID)", tix, AddressOf VenKey)
            Case "makeTransactionsVenuePDF" : Return Totals("VENUE SUMMARY", "VENUE (LID)", tix, AddressOf VenKey)
            Case "makeCashReportPDF" : Return Totals("CASH REPORT", "VENUE (LID)", tix, AddressOf VenKey)
            Case "makeCashSummaryPDF" : Return Totals("CASH SUMMARY", "DATE", tix, Function(t) t.dat)
            Case "makeTransactionsDatePDF" : Return Totals("DATE SUMMARY", "DATE", tix, Function(t) t.dat)
            Case "makeTransactionsDateRegionPDF" : Return Totals("DATE SUMMARY BY REGION", "DATE / GROUP", tix, Function(t) t.dat & " / " & t.grp)
            Case "makeDayReportPDF" : Return Totals("DAY REPORT", "DATE / VENUE", tix, Function(t) t.dat & " / " & t.ven)
            Case "makeTaxesPDF"
                Return Build("TAX REPORT", {"VENUE (LID)", "TICKETS", "SALES", "PAID", "SALES TAX", "WIN TAX"},
                             Grouped(tix, AddressOf VenKey, Function(t) t.amt, Function(t) t.pay, Function(t) Tax(t, True), Function(t) Tax(t, False)))
            Case "makeTransactionsPDF" : Return TicketList("TRANSACTIONS", tix)
            Case "makeTellerTransactionsPDF" : Return TicketList("TELLER TRANSACTIONS", tix)
            Case "makeBetViewPDF" : Return TicketList("BET VIEW", tix)
            ' Outs: winning tickets (a payout or a won flag) not yet cashed.
            Case "makeOutsPDF" : Return TicketList("OUTS", tix.FindAll(Function(t) (t.pay > 0 OrElse t.won > 0) AndAlso Not IsDate(t.cdt)))
            Case "makeTransfersReportPDF" : Return TransferList(CInt(Val(a(1))))
            Case Else : Return VenueList(String.Equals(a(5), "true", StringComparison.OrdinalIgnoreCase))
        End Select
    End Function

    Sub Take(ByVal m As Long, ByVal cm As String, ByVal l As Long, ByVal o As String, ByVal g As String, ByVal s As String, ByVal e As String)
        mode = CInt(m) : cmy = cm : lid = l : org = If(o, "") : grp = If(g, "") : sDt = If(s, "") : eDt = If(e, "")
    End Sub

    ''' <summary>The selection line printed under the title.</summary>
    Function Selection() As String
        Dim s = "COMMUNITY " & cmy & "   ORG " & If(org = "", "ALL", org) & "   GROUP " & If(grp = "", "ALL", grp)
        If lid <> 0 Then s &= "   LID " & lid
        If sDt <> "" Then s &= "   DATES " & sDt & " - " & eDt
        Return s & "   MODE " & mode & If(mode = 1, " LOCAL", If(mode = 2, " US$", " SOURCE"))
    End Function

    ''' <summary>Tickets of the selection between sDt and eDt.</summary>
    Function Tickets() As List(Of EV.transactioninfo)
        Return st.TicketsOf(cmy, sDt, eDt).FindAll(Function(t) Match(t.org, org) AndAlso Match(t.grp, grp) _
            AndAlso (lid = 0 OrElse t.lid = lid))
    End Function

    Shared Function Match(ByVal v As String, ByVal want As String) As Boolean
        Return String.IsNullOrEmpty(want) OrElse String.Equals(v, want, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>The rate of the report mode for a ticket's organization: 0 source (exy), 1 local (exz), 2 US$ (exr).</summary>
    Function Rate(ByVal t As EV.transactioninfo) As Double
        Dim o = st.FindOrg(c, t.org)
        Dim r As Double = If(o Is Nothing, 1, If(mode = 1, o.exz, If(mode = 2, o.exr, o.exy)))
        Return If(r = 0, 1, r)
    End Function

    ''' <summary>A ticket's sales tax (stx) or win tax (wtx); when not stored, sales times the group's sxx or paid times its exx.</summary>
    Function Tax(ByVal t As EV.transactioninfo, ByVal sale As Boolean) As Double
        If If(sale, t.stx, t.wtx) <> 0 Then Return If(sale, t.stx, t.wtx)
        Dim g = st.FindGroup(c, t.org, t.grp)
        Return If(g Is Nothing, 0, Math.Round(If(sale, t.amt * g.sxx, t.pay * g.exx), 2))
    End Function

    Shared Function VenKey(ByVal t As EV.transactioninfo) As String
        Return t.ven & " (" & t.lid & ")"
    End Function

    ''' <summary>A teller's tickets: those of the terminal set up for the teller, or of the teller's number.</summary>
    Shared Function Owns(ByVal u As TellerRow, ByVal t As EV.transactioninfo) As Boolean
        Return (u.lid <> 0 AndAlso u.lid = t.lid) OrElse (u.tlr <> 0 AndAlso u.tlr = t.tlr AndAlso Match(u.org, t.org))
    End Function

    Function TellerKey(ByVal t As EV.transactioninfo) As String
        Dim u = st.Tellers.Find(Function(x) Match(x.cmy, cmy) AndAlso Owns(x, t))
        Return t.tlr & If(u Is Nothing, "", " " & u.usr)
    End Function

    ''' <summary>Rows of key, ticket count and the sum of each value (scaled by the mode's rate), in key order, then a TOTAL row.</summary>
    Function Grouped(ByVal tix As List(Of EV.transactioninfo), ByVal key As Func(Of EV.transactioninfo, String),
                     ByVal ParamArray vals As Func(Of EV.transactioninfo, Double)()) As List(Of String())
        Dim sums As New SortedDictionary(Of String, Double())(StringComparer.OrdinalIgnoreCase)
        Dim tot(vals.Length) As Double
        For Each t In tix
            Dim k = key(t)
            If Not sums.ContainsKey(k) Then sums(k) = New Double(vals.Length) {}
            sums(k)(0) += 1 : tot(0) += 1
            For n = 0 To vals.Length - 1
                Dim v = vals(n)(t) * Rate(t)
                sums(k)(n + 1) += v : tot(n + 1) += v
            Next
        Next
        Dim rows As New List(Of String())
        If sums.Count = 0 Then Return rows
        For Each kv In sums.Concat({New KeyValuePair(Of String, Double())("TOTAL", tot)})
            rows.Add({kv.Key}.Concat(kv.Value.Select(Function(d, n) If(n = 0, d.ToString("0"), Store.Money(d)))).ToArray())
        Next
        Return rows
    End Function

    ''' <summary>Tickets grouped by key: sales, paid, refunds and cash (sales - paid - refunds).</summary>
    Function Totals(ByVal title As String, ByVal keyHead As String, ByVal tix As List(Of EV.transactioninfo), ByVal key As Func(Of EV.transactioninfo, String)) As String
        Return Build(title, {keyHead, "TICKETS", "SALES", "PAID", "REFUNDS", "CASH"},
                     Grouped(tix, key, Function(t) t.amt, Function(t) t.pay, Function(t) t.rfd, Function(t) t.amt - t.pay - t.rfd))
    End Function

    Function TicketList(ByVal title As String, ByVal tix As List(Of EV.transactioninfo)) As String
        Dim rows = tix.OrderBy(Function(t) t.dat & " " & t.btm).Select(Function(t) New String() {t.ser, (t.dat & " " & t.btm).Trim(), VenKey(t),
            TellerKey(t), t.tid & " " & t.trk, t.rac.ToString(), t.tps & " " & t.txt, Store.Money(t.amt * Rate(t)),
            Store.Money(t.pay * Rate(t)), Store.Money(t.rfd * Rate(t)), t.sts}).ToList()
        Return Build(title, {"TICKET", "DATE TIME", "VENUE (LID)", "TELLER", "TRACK", "RACE", "BET", "AMOUNT", "PAID", "REFUND", "STATUS"}, rows)
    End Function

    Function TransferList(ByVal xid As Integer) As String
        Dim rows = st.Transfers.FindAll(Function(x) Match(x.cmy, cmy) AndAlso Match(x.org, org) AndAlso Match(x.grp, grp) _
            AndAlso (xid = 0 OrElse x.xid = xid) AndAlso (sDt = "" OrElse String.CompareOrdinal(Left(x.dtm, 10), sDt) >= 0) _
            AndAlso (eDt = "" OrElse String.CompareOrdinal(Left(x.dtm, 10), eDt) <= 0)).Select(
            Function(x) New String() {x.xid.ToString(), x.dtm, x.org & " / " & x.grp, x.lidS.ToString(), Store.Money(x.amtS) & " " & x.natS,
                x.lidD.ToString(), Store.Money(x.amtD) & " " & x.natD, x.reason}).ToList()
        Return Build("TRANSFERS REPORT", {"XID", "DATE TIME", "ORG / GROUP", "FROM LID", "AMOUNT", "TO LID", "AMOUNT", "REASON"}, rows)
    End Function

    ''' <summary>Venues of the selection with balance, and account and pin when printAccPin.</summary>
    Function VenueList(ByVal printAccPin As Boolean) As String
        Dim head As New List(Of String) From {"ORGANIZATION", "GROUP", "VENUE", "LID", "TYPE", "BALANCE"}
        If printAccPin Then head.AddRange({"ACCOUNT", "PIN"})
        Dim rows As New List(Of String())
        For Each v In st.Venues(c, org, grp).FindAll(Function(x) lid = 0 OrElse x.ven.lid = lid)
            Dim r As New List(Of String) From {v.org.org, v.grp.grp, v.ven.ven, v.ven.lid.ToString(), v.ven.typ, Store.Money(v.ven.bal)}
            Dim acc = st.Accounts.Find(Function(x) x.lid = v.ven.lid)
            If printAccPin Then r.AddRange({If(acc?.acc, v.ven.acc), If(acc?.pin, v.ven.pin)})
            rows.Add(r.ToArray())
        Next
        Return Build("VENUE LIST", head.ToArray(), rows)
    End Function

    ''' <summary>
    ''' Writes title, selection line and a table of head and rows into a new PDF, keeps it under
    ''' /Cmy/<cmy>/<file> and returns the file name; no rows gives an error text.
    ''' </summary>
    Function Build(ByVal title As String, ByVal head As String(), ByVal rows As List(Of String())) As String
        If rows.Count = 0 Then Return "NO DATA FOR " & Selection()
        seq += 1
        Dim fn = title.Replace(" ", "_").Replace("/", "_") & "_" & Date.Now.ToString("yyyyMMddHHmmss") & "_" & seq & ".pdf"
        Dim ms As New MemoryStream()
        Dim doc As New Document(PageSize.A4.Rotate(), 20, 20, 20, 20)
        PdfWriter.GetInstance(doc, ms)
        doc.Open()
        doc.Add(New Paragraph(title, FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 14)))
        doc.Add(New Paragraph(Selection(), FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        doc.Add(New Paragraph(" "))
        Dim tbl As New PdfPTable(head.Length) With {.WidthPercentage = 100, .HeaderRows = 1}
        For Each h In head : tbl.AddCell(New Phrase(h, FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 8))) : Next
        For Each r In rows
            For Each v In r : tbl.AddCell(New Phrase(If(v, ""), FontFactory.GetFont(FontFactory.HELVETICA, 8))) : Next
        Next
        doc.Add(tbl)
        doc.Close()
        st.Files("/Cmy/" & cmy & "/" & fn) = ms.ToArray()
        Return fn
    End Function
End Class
