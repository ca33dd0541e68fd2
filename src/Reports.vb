Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports DraviNia.solvara


''' <summary>
''' Builds reports two ways. Server-made PDFs are downloaded and opened, and print previews are
''' drawn page by page from web-service data. Paging and totals live in shared fields, so only one
''' preview can render at a time.
''' </summary>
Public Class PrintReport

    ''' <summary>
    ''' Nothing in the code shown reads idoc or wrt.
    ''' </summary>
    Dim idoc As iTextSharp.text.Document
    Dim wrt As iTextSharp.text.pdf.PdfWriter
    Dim inkColor As System.Drawing.Color = System.Drawing.Color.Black
    ''' <summary>
    ''' Each font is named by its point size, and a trailing b marks bold. f09, f16 and f18 are also
    ''' bold without the suffix. All sizes are in GraphicsUnit.Point, so text keeps its physical
    ''' size whatever PageUnit the page handlers set on the Graphics.
    ''' </summary>
    Dim f05 As System.Drawing.Font = New System.Drawing.Font("Ariel", 5, FontStyle.Regular, GraphicsUnit.Point)
    Dim f06 As System.Drawing.Font = New System.Drawing.Font("Ariel", 6, FontStyle.Regular, GraphicsUnit.Point)
    Dim f07 As System.Drawing.Font = New System.Drawing.Font("Ariel", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim f07b As System.Drawing.Font = New System.Drawing.Font("Ariel", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim f08 As System.Drawing.Font = New System.Drawing.Font("Ariel", 8, FontStyle.Regular, GraphicsUnit.Point)
    Dim f08b As System.Drawing.Font = New System.Drawing.Font("Ariel", 8, FontStyle.Bold, GraphicsUnit.Point)
    Dim f09 As System.Drawing.Font = New System.Drawing.Font("Ariel", 9, FontStyle.Bold, GraphicsUnit.Point)
    Dim f10 As System.Drawing.Font = New System.Drawing.Font("Ariel", 10, FontStyle.Regular, GraphicsUnit.Point)
    Dim f10b As System.Drawing.Font = New System.Drawing.Font("Ariel", 10, FontStyle.Bold, GraphicsUnit.Point)
    Dim f12 As System.Drawing.Font = New System.Drawing.Font("Ariel", 12, FontStyle.Regular, GraphicsUnit.Point)
    Dim f12b As System.Drawing.Font = New System.Drawing.Font("Ariel", 12, FontStyle.Bold, GraphicsUnit.Point)
    Dim f14b As System.Drawing.Font = New System.Drawing.Font("Ariel", 14, FontStyle.Bold, GraphicsUnit.Point)
    Dim f16 As System.Drawing.Font = New System.Drawing.Font("Ariel", 16, FontStyle.Bold, GraphicsUnit.Point)
    Dim f18 As System.Drawing.Font = New System.Drawing.Font("Ariel", 18, FontStyle.Bold, GraphicsUnit.Point)

    ''' <summary>
    ''' These fields hold the replies from web-service calls. A Print method overwrites one of them,
    ''' and its page handler then reads it while the preview renders, so a handler must not run
    ''' before its Print method has filled the matching field.
    ''' </summary>
    Dim tx As EVVETIX.Transactions = New EVVETIX.Transactions
    Dim ar As EVVETIX.BetReply = New EVVETIX.BetReply
    Dim br As EVVETIX.transactioninfo = New EVVETIX.transactioninfo
    Dim cs As EVVETIX.DateSummary = New EVVETIX.DateSummary
    Dim sw As post.FeeReport = New post.FeeReport
    Dim vx As EVVETIX.Vouchers = New EVVETIX.Vouchers
#If False Then ' Left out of the build: solvara.TransactionsAudit, Taxes, VenueSummary and DayReport exist nowhere in the tree, and nothing reads these fields
    Dim ta As solvara.TransactionsAudit = New solvara.TransactionsAudit
    Dim ex As solvara.Taxes = New solvara.Taxes
    Dim vs As solvara.VenueSummary = New solvara.VenueSummary
    Dim pp As solvara.DayReport = New solvara.DayReport
#End If
    ''' <summary>
    ''' doc and pvd are shared by every preview. Each Print method assigns fresh instances before
    ''' showing the dialog, and showPreview reads doc directly.
    ''' </summary>
    Dim doc As PrintDocument
    Dim pvd As PrintPreviewDialog
    ''' <summary>
    ''' The paging fields belong to whichever preview is rendering. Page counts pages drawn so far,
    ''' and StartItem and EndItem bound the rows of the current page. ItemCount is the number of
    ''' rows per page.
    ''' </summary>
    Dim MaxPage As Integer = 0
    Dim Page As Integer = 0
    Dim MaxItem As Integer
    Dim StartItem As Integer
    Dim EndItem As Integer
    Dim ItemCount As Integer
    Dim aList As String()
    ''' <summary>
    ''' The running totals. The bet view handler adds each row's amt, pay and rfd into tAmt, tPay
    ''' and tRfd, while the date summary copies its totals from the service reply.
    ''' </summary>
    Dim tAmt As Double
    Dim tPay As Double
    Dim tRfd As Double
    Dim tCnt As Double
    Dim tAvg As Double
    Dim gAmt As Double
    Dim gPay As Double
    Dim tStx As Double
    Dim tWtx As Double
    Dim gRfd As Double
    Dim nOrg As Integer
    Dim nGrp As Integer
    Dim nVen As Integer
    ''' <summary>
    ''' displayCIDTransactions takes a parameter of the same name and never touches this field.
    ''' </summary>
    Dim cid As Int64
    Dim StartA As Integer
    Dim StartB As Integer
    Dim StartC As Integer
    Dim EndA As Integer
    Dim EndB As Integer
    Dim EndC As Integer
    Dim printAccPin As Boolean
    ''' <summary>
    ''' Holds the viewer process last started by showPDF, replaced on each call.
    ''' </summary>
    Dim proc As Process


    ''' <summary>
    ''' Downloads the file at URL pp into pdfPath, keeping the URL's last path segment as the local
    ''' name. It reports any failure in a message box and then rethrows it to displayPDF.
    ''' </summary>
    Private Sub downloadPDF(ByVal pp As String)
        ' This runs before the download is tried, so it happens even when the download fails.
        DraviNiaMain.resetStartEndDate()
        Try
            Dim ap As String
            ' A new WebClient is created for each download.
            Dim DownloadPath As System.Net.WebClient = New System.Net.WebClient
            ' The local file name is the text after the last "/" in the URL, placed under pdfPath.
            ap = pdfPath & System.IO.Path.GetFileName(pp.Substring((pp.LastIndexOf("/") + 1)))
            Try
                ' The old copy is removed first so the download writes a fresh file. File.Delete
                ' does not throw when the file is missing. A file held open by a viewer makes it
                ' throw; the message is then shown and the download is still tried in Finally.
                System.IO.File.Delete(ap)
            Catch ex As Exception
                ' A failed delete only shows its message. The download in Finally still runs and
                ' may then fail on the same locked file.
                MessageBox.Show(ex.Message)
            Finally
                ' DownloadFile blocks until the whole file is written. It throws WebException on
                ' an HTTP or network error, and the outer Catch receives that.
                DownloadPath.DownloadFile(pp, ap)
            End Try
        Catch ex As Exception
            ' The user sees the message first. Throw then rethrows the same exception, which
            ' displayPDF's bare Catch turns into "PDF NOT CREATED".
            MessageBox.Show(ex.Message)
            Throw
        End Try
    End Sub

    Private Function displayPDF(ByVal pp As String) As String
        ' Nothing from the service becomes "PDF NOT CREATED", so callers always get text back.
        If pp Is Nothing Then
            ' A null reply cannot reach EndsWith below, which would throw on Nothing.
            pp = "PDF NOT CREATED"
            Return pp
        End If
        ' Only results ending in ".pdf" are fetched and opened, and the check is case-sensitive.
        ' Any other string, such as service error text, is returned to the caller unchanged.
        If pp.EndsWith(".pdf") Then
            ' GetFileName keeps only the text after the last slash or backslash. For example, a
            ' reply of "out/cmy/report.pdf" gives "report.pdf", and that name is used for both the
            ' URL and the local file.
            Dim fn As String = System.IO.Path.GetFileName(pp)
            ' The file is fetched from a per-cmy folder on the report host. Only its file name is
            ' taken from the service result.
            Try
                downloadPDF("http://pdf.reports.example/Cmy/" & cmy & "/" & fn)
            Catch
                Return "PDF NOT CREATED"
            End Try
            ' showPDF looks for the file under pdfPath with the same name that downloadPDF saved
            ' it under. It runs only when the download did not throw.
            showPDF(fn)
            ' After a successful open the file name is replaced by "success", so callers do not
            ' receive the path.
            pp = "success"
        End If
        Return pp
    End Function

    ''' <summary>
    ''' Each display function asks the web service to build a PDF on the server, then downloads and
    ''' opens it through displayPDF. The result is "success", "PDF NOT CREATED" or whatever other
    ''' text the service returned.
    ''' </summary>
    Public Function displayTellerListReportPDF() As String
        ' The wait cursor is set before the service call and reset after displayPDF. There is no
        ' Try here, so if the service call throws, the exception reaches the caller and the cursor
        ' reset is skipped.
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        ' Each display function builds its own service proxy, so no connection state is kept
        ' between reports.
        svc = New BELSAVIK.Service1
        ' This report takes the single date in dat rather than a start and end date.
        pp = svc.makeTellerListReportPDF(DraviNiaMod.ReportMode, cmy, org, grp, ven, dat)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTellerVenueReportPDF() As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' This report reads the sDt and eDt fields instead of taking dates as parameters like the
        ' other range reports.
        pp = svc.makeTellerVenueReportPDF(DraviNiaMod.ReportMode, cmy, org, grp, ven, sDt, eDt)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayGrpTotalsPDF(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The totals reports send cmy, org and grp with the caller's dates, but no lid.
        pp = svc.makeGrpTotalsPDF(DraviNiaMod.ReportMode, cmy, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function
    Public Function displayOrgTotalsPDF(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeGrpTotalsPDF; only the service method differs.
        pp = svc.makeOrgTotalsPDF(DraviNiaMod.ReportMode, cmy, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayComTotalsPDF(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeGrpTotalsPDF; only the service method differs.
        pp = svc.makeComTotalsPDF(DraviNiaMod.ReportMode, cmy, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayVenTotalsPDF(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeGrpTotalsPDF; only the service method differs.
        pp = svc.makeVenTotalsPDF(DraviNiaMod.ReportMode, cmy, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayCashReport(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The cash reports send lid between cmy and org, the order most of the transaction reports
        ' below also use.
        pp = svc.makeCashReportPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayCashReportSummary(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeCashReportPDF.
        pp = svc.makeCashSummaryPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTransactions(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeCashReportPDF; the dates are the caller's parameters, not
        ' the sDt and eDt fields.
        pp = svc.makeTransactionsPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTellerTransactions(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeTellerTransactionsPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTransactionsVenue(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeTransactionsVenuePDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayDayReport(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' lid comes before cmy in this call, unlike most other make calls.
        pp = svc.makeDayReportPDF(DraviNiaMod.ReportMode, lid, cmy, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTransactionDate(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeTransactionsDatePDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTransactionDateRegion(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeTransactionsDateRegionPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayBetView(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeBetViewPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayVenueList(ByVal printAccPin As Boolean) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' lid comes before cmy here, as in makeDayReportPDF. The printAccPin argument hides the
        ' field of the same name.
        pp = svc.makeVenueListPDF(DraviNiaMod.ReportMode, lid, cmy, org, grp, printAccPin)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTracksReport(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeTracksReportPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayOuts(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' Only cmy and org narrow this report. No lid or grp is sent.
        pp = svc.makeOutsPDF(DraviNiaMod.ReportMode, cmy, org, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayEntries() As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' This report filters by tid and a single start date only, with no ReportMode.
        pp = svc.makeEntriesPDF(cmy, tid, sDt)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTaxes(ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The argument list matches makeTransactionsPDF.
        pp = svc.makeTaxesPDF(DraviNiaMod.ReportMode, cmy, lid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    Public Function displayTransfers(ByVal xid As Integer, ByVal o As String, ByVal g As String, ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' o and g come from the caller and take the place of the org and grp fields for this
        ' report.
        pp = svc.makeTransfersReportPDF(DraviNiaMod.ReportMode, xid, cmy, o, g, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    ''' <summary>
    ''' The cid parameter hides the class field of the same name, and only the argument is sent.
    ''' </summary>
    Public Function displayCIDTransactions(ByVal cid As Int64, ByVal sDate As String, ByVal eDate As String) As String
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim svc As BELSAVIK.Service1
        Dim pp As String = ""
        svc = New BELSAVIK.Service1
        ' The cid here is the Int64 argument, sent in the position where the other transaction
        ' reports send lid.
        pp = svc.makeCIDTransactionsPDF(DraviNiaMod.ReportMode, cmy, cid, org, grp, sDate, eDate)
        pp = displayPDF(pp)
        Windows.Forms.Cursor.Current = Cursors.Default
        Return pp
    End Function

    ''' <summary>
    ''' pp is already a bare file name when displayPDF calls this. GetFileName leaves it unchanged
    ''' and joins it to pdfPath, the folder downloadPDF wrote to.
    ''' </summary>
    Private Sub showPDF(ByVal pp As String)
        Dim pn As String = pdfPath & System.IO.Path.GetFileName(pp)
        Try
            ' Tries acrobat, then AcroRd32, then the file itself through its shell association.
            ' The path is quoted so spaces survive. The message appears only when all three fail.
            proc = System.Diagnostics.Process.Start("acrobat", """" & pn & """")
        Catch ex As Exception
            Try
                ' Process.Start throws when it cannot find or launch the named program. That is
                ' what moves the code on to the next choice.
                proc = System.Diagnostics.Process.Start("AcroRd32", """" & pn & """")
            Catch ex2 As Exception
                Try
                    ' Starting the file path itself uses the shell's file association for .pdf.
                    proc = System.Diagnostics.Process.Start(pn)
                Catch ex3 As Exception
                    ' This box appears only after all three starts have thrown.
                    MsgBox("PLEASE CLOSE PDF")
                End Try
            End Try
        End Try

    End Sub




    ''' <summary>
    ''' Starts the executable registered under App Paths with FileName as its argument, keeping the
    ''' window hidden. It then waits for that process to end, for at most about five seconds.
    ''' </summary>
    Private Sub AdobeReader(ByVal FileName As String)
        Dim p As ProcessStartInfo = New ProcessStartInfo
        p.Verb = "print"
        ' Reads the default value of the App Paths key for AcroRd32.exe. OpenSubKey returns
        ' Nothing for a missing key, so the chained calls throw NullReferenceException when any
        ' level is absent.
        p.FileName = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows").OpenSubKey("CurrentVersion").OpenSubKey("App Paths").OpenSubKey("AcroRd32.exe").GetValue(String.Empty).ToString() ' find the default application
        p.Arguments = FileName
        p.CreateNoWindow = True
        p.WindowStyle = ProcessWindowStyle.Hidden
        p.UseShellExecute = False
        ' i counts the one-second sleeps. It starts at zero as an Integer local.
        Dim i As Integer
        ' Process.Start with this ProcessStartInfo returns the started process, and the loop below
        ' polls it.
        Dim Proces2 As Process = Process.Start(p)
        Proces2.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        ' Polls once a second for at most five seconds, then closes and kills the process if it is
        ' still running.
        While Proces2.HasExited = False
            System.Threading.Thread.Sleep(1000)
            i += 1
            If i = 5 Then Exit While
        End While
        If Not Proces2.HasExited Then
            ' CloseMainWindow asks the process to close, and Kill follows at once without waiting
            ' for that request to take effect.
            Proces2.CloseMainWindow()
            Proces2.Kill()
        End If
    End Sub


    ''' <summary>
    ''' Shows d in a modal preview sized to one page at full zoom. The page handlers draw each page
    ''' as the preview requests it.
    ''' </summary>
    Private Sub showPreview(ByVal d As PrintDocument)
        ' The cursor goes back to normal before the modal dialog opens, so the user does not see
        ' the wait cursor during the preview.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        pvd = New PrintPreviewDialog
        pvd.UseAntiAlias = True
        ' The size comes from the doc field, not d, so doc must be set before this call. Every
        ' caller passes doc itself.
        pvd.ClientSize = New System.Drawing.Size(doc.DefaultPageSettings.Bounds.Width, doc.DefaultPageSettings.Bounds.Height)
        ' Zoom 1.0 shows the page at full size. With the client area set to the page bounds, one
        ' whole page fits the dialog.
        pvd.PrintPreviewControl.Zoom = 1.0
        ' Assigning the document lets the preview control start rendering, and that raises the
        ' PrintPage events.
        pvd.Document = d
        pvd.StartPosition = FormStartPosition.CenterScreen
        pvd.PrintPreviewControl.BackColor = System.Drawing.Color.Black
        ' ShowDialog blocks until the dialog closes, so callers can dispose doc and pvd straight
        ' after.
        pvd.ShowDialog()
    End Sub


    ''' <summary>
    ''' Loads the date summary from the service into cs and previews it in portrait, 60 rows a page.
    ''' The totals line comes from the reply's summary values.
    ''' </summary>
    Public Sub PrintOblanixTransactionDate()
        ' An empty cmy ends the method at once, before the wait cursor and with no notice.
        If cmy = "" Then Exit Sub
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' InLocale goes to the service and also chooses the currency label in the page header.
        cs = wsd.oblanixDateSummary(lid, org, grp, sDt, eDt, InLocale)
        ' Either a non-success exm or zero rows shows the notice and skips the preview.
        If cs.exm <> "success" Or cs.nvn = 0 Then
            ans = qa.Answer("NO TRANSACTIONS RETURNED!", Qax.Presets.onlyOK, "", 10, 10, 408, 496)
            Exit Sub
        End If
        ' Here MaxItem is the last index, not the count, and the clamp below uses "> MaxItem". The
        ' other reports store the count and clamp to MaxItem-1. Example: nvn = 130 with 60 per
        ' page gives MaxPage 3 and rows 0-59, 60-119, 120-129.
        MaxItem = cs.nvn - 1
        ItemCount = 60
        ' Math.Ceiling returns a Double. The whole-number result is stored in the Integer MaxPage.
        MaxPage = Math.Ceiling(cs.nvn / ItemCount)
        Page = 0
        ' StartItem starts one page below zero because each PrintPage call adds ItemCount before
        ' drawing, so the first page covers items 0 to ItemCount-1.
        StartItem = ItemCount * -1
        ' A new PrintDocument and dialog are created for each run. showPreview then replaces pvd
        ' again with its own dialog.
        doc = New PrintDocument
        pvd = New PrintPreviewDialog
        ' The handler is attached before showPreview, because the preview raises PrintPage while
        ' ShowDialog is open.
        AddHandler doc.PrintPage, AddressOf Me.doc_PrintOblanixTransactionDate
        ' StandardPrintController renders without the status dialog that the default controller
        ' shows.
        doc.PrintController = New System.Drawing.Printing.StandardPrintController()
        ' Portrait is set before showPreview, which sizes the dialog from this document's page
        ' bounds.
        doc.DefaultPageSettings.Landscape = False
        showPreview(doc)
        doc.Dispose()
        pvd.Dispose()
        ' PrintVarsReset runs once the preview has closed, so the next report starts with clear
        ' paging and totals.
        PrintVarsReset()
        ' The handler is detached from the disposed document. The next run assigns a new document
        ' to doc, so handlers from earlier runs do not stay on it.
        RemoveHandler doc.PrintPage, AddressOf Me.doc_PrintOblanixTransactionDate
    End Sub

    ''' <summary>
    ''' Draws one page of the date summary. It advances StartItem by one page and draws rows
    ''' StartItem to EndItem from cs.trx, then sets HasMorePages. The totals line follows the row
    ''' whose index equals MaxItem.
    ''' </summary>
    Private Sub doc_PrintOblanixTransactionDate(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' A call made after the last page draws nothing and goes straight to the HasMorePages
        ' logic below.
        If Page < MaxPage Then
            Page += 1
            ' With ItemCount 60, the first call moves StartItem from -60 to 0 and EndItem becomes
            ' 59. The second call gives 60 and 119.
            StartItem += ItemCount
            EndItem = StartItem + ItemCount - 1
            If EndItem > MaxItem Then EndItem = MaxItem
            ' Totals come from the service summary rather than from the rows, and are read again
            ' on every page.
            tAmt = cs.amt
            tPay = cs.pay
            tCnt = cs.cnt
            tAvg = cs.avg
            tRfd = cs.rfd
            ' Local copies let the "PGG" and "ALL" substitutions change only the printed text,
            ' never the shared filter fields.
            Dim c As String = cmy
            Dim g As String = org
            Dim ct As String = grp
            Dim vn As String = ven
            Dim ln As String = String.Empty
            Dim pn As String = String.Empty
            Dim sln As String = String.Empty
            Dim spn As String = String.Empty
            Dim a As String
            ' The header shows "EVVETIX" as "PGG", and empty filters print as "ALL".
            If c = "EVVETIX" Then c = "PGG"
            If g = "" Then g = "ALL"
            If ct = "" Then ct = "ALL"
            If vn = "" Then vn = "ALL"
            ' Display units map to 1/100 inch on a printer, so the fixed coordinates below are
            ' hundredths of an inch with the margins zeroed.
            e.Graphics.PageUnit = GraphicsUnit.Display
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawString("DRAVINIA", f06, Brushes.Black, 20, 10)
                ' InLocale picks the exc currency label for the header; otherwise the header says
                ' US$.
                If InLocale Then
                    a = exc
                Else
                    a = "US$ "
                End If
                .DrawString("Oblanix DATE SUMMARY  " & a & "  " & sDt & " - " & eDt, f12b, Brushes.Black, 50, 25)
                ' The page number comes from Page, which is 1 on the first drawn page because it
                ' is incremented before drawing.
                a = "Page: " & Page.ToString
                .DrawString(a, f12b, Brushes.Black, 700, 10)
                a = "COMMUNITY"
                .DrawString(a, f12b, Brushes.Black, 50, 70)
                a = "ORGANIZATION"
                .DrawString(a, f12b, Brushes.Black, 50, 90)
                a = "GROUP"
                .DrawString(a, f12b, Brushes.Black, 400, 70)
                a = "VENUE"
                .DrawString(a, f12b, Brushes.Black, 400, 90)
                .DrawString(c, f12b, Brushes.Black, 220, 70)
                .DrawString(g, f12b, Brushes.Black, 220, 90)
                .DrawString(ct, f12b, Brushes.Black, 500, 70)
                .DrawString(vn, f12b, Brushes.Black, 500, 90)

                ' Column headings start 1.2 inches from the top, below the filter block.
                Dim sy As Single = 120
                Dim sze As SizeF

                ln = "Date"
                .DrawString(ln, f08b, Brushes.Black, 100, sy)
                ln = "Amount"
                sze = .MeasureString(ln, f08)
                ' Right-aligned columns subtract the measured text width from the column's right
                ' edge.
                .DrawString(ln, f08b, Brushes.Black, 240 - (sze.Width), sy)
                ln = "Payout"
                sze = .MeasureString(ln, f08)
                .DrawString(ln, f08b, Brushes.Black, 340 - (sze.Width), sy)
                ln = "Counts"
                sze = .MeasureString(ln, f08)
                .DrawString(ln, f08b, Brushes.Black, 440 - (sze.Width), sy)
                ln = "Average"
                sze = .MeasureString(ln, f08)
                .DrawString(ln, f08b, Brushes.Black, 540 - (sze.Width), sy)
                ln = "Refund"
                sze = .MeasureString(ln, f08)
                .DrawString(ln, f08b, Brushes.Black, 640 - (sze.Width), sy)
                ' After the headings, sy moves down one bold line plus 2 units before the rule,
                ' and then 4 more before the first row.
                sy += f08b.Height + 2
                .DrawLine(Pens.Black, 50, sy, 750, sy)
                sy += 4
                Dim fp As Double
                Dim i As Integer
                For t As Integer = StartItem To EndItem
                    ln = cs.trx(t).dat
                    ' Only ATR dates are reformatted here; other cmy values print dat exactly as
                    ' the service sent it.
                    If cmy.ToUpper = "ATR" Then
                        ' Date.Parse uses the current culture and throws on text it cannot read,
                        ' which ends rendering of this page.
                        Dim dr As Date = Date.Parse(cs.trx(t).dat)
                        ln = dr.ToString("dd-MM")
                    End If
                    sze = .MeasureString(ln, f08)
                    .DrawString(ln, f08, Brushes.Black, 100, sy)
                    fp = cs.trx(t).amt
                    ' Format "N" gives group separators and two decimals in the current culture.
                    ' For example, 1234.5 prints as "1,234.50" under an English culture.
                    ln = fp.ToString("N")
                    sze = .MeasureString(ln, f08)
                    .DrawString(ln, f08, Brushes.Black, 240 - (sze.Width), sy)
                    fp = cs.trx(t).pay
                    ln = fp.ToString("N")
                    sze = .MeasureString(ln, f08)
                    .DrawString(ln, f08, Brushes.Black, 340 - (sze.Width), sy)
                    i = cs.trx(t).cnt
                    ln = i.ToString
                    sze = .MeasureString(ln, f08)
                    .DrawString(ln, f08, Brushes.Black, 440 - (sze.Width), sy)
                    fp = cs.trx(t).avg
                    ln = fp.ToString("N")
                    sze = .MeasureString(ln, f08)
                    .DrawString(ln, f08, Brushes.Black, 540 - (sze.Width), sy)
                    fp = cs.trx(t).rfd
                    ln = fp.ToString("N")
                    sze = .MeasureString(ln, f08)
                    .DrawString(ln, f08, Brushes.Black, 640 - (sze.Width), sy)
                    ' Each row advances by the bold font's height, although rows are drawn in the
                    ' regular 8-point font.
                    sy += f08b.Height

                    ' Because MaxItem is the last index in this report, the totals follow the
                    ' final row on the final page.
                    If t = MaxItem Then
                        sy += 4
                        .DrawLine(Pens.Black, 50, sy, 750, sy)
                        sy += 4
                        ' The totals use the bold font and the same right edges as the row
                        ' columns, so each total lines up under its column.
                        ln = tAmt.ToString("N")
                        sze = .MeasureString(ln, f08b)
                        .DrawString(ln, f08b, Brushes.Black, 240 - (sze.Width), sy)
                        ln = tPay.ToString("N")
                        sze = .MeasureString(ln, f08b)
                        .DrawString(ln, f08b, Brushes.Black, 340 - (sze.Width), sy)
                        ' tCnt is a Double and is printed without a number format.
                        ln = tCnt.ToString
                        sze = .MeasureString(ln, f08b)
                        .DrawString(ln, f08b, Brushes.Black, 440 - (sze.Width), sy)
                        ln = tAvg.ToString("N")
                        sze = .MeasureString(ln, f08b)
                        .DrawString(ln, f08b, Brushes.Black, 540 - (sze.Width), sy)
                        ln = tRfd.ToString("N")
                        sze = .MeasureString(ln, f08b)
                        .DrawString(ln, f08b, Brushes.Black, 640 - (sze.Width), sy)
                        sy += f08b.Height + 4
                        .DrawLine(Pens.Black, 50, sy, 750, sy)
                    End If
                Next
            End With
        End If
        ' More pages are requested until Page reaches MaxPage.
        If MaxPage > Page Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting Page and StartItem after the last page lets the preview render the
            ' document again from the first page, for example when it is printed from the dialog.
            Page = 0
            StartItem = ItemCount * -1
        End If
    End Sub

    ''' <summary>
    ''' Loads transactions into tx and previews them in landscape, 50 rows a page. The running
    ''' totals are added up while the pages render.
    ''' </summary>
    Public Sub PrintOblanixBetView()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' The argument order here is lid, org, grp. The voucher and balance calls pass org, grp,
        ' lid.
        tx = wsd.oblanixTransactions(lid, org, grp, sDt, eDt)
        If tx.exm <> "success" Or tx.ntx = 0 Then
            ans = qa.Answer("NO TRANSACTIONS RETURNED!", Qax.Presets.onlyOK, "", 10, 10, 408, 496)
            Exit Sub
        End If
        doc = New PrintDocument
        pvd = New PrintPreviewDialog
        AddHandler doc.PrintPage, AddressOf Me.doc_PrintOblanixBetView
        doc.PrintController = New System.Drawing.Printing.StandardPrintController()
        ' Landscape is set before showPreview reads the page bounds, so the dialog opens wide
        ' enough for the 1100-unit rows.
        doc.DefaultPageSettings.Landscape = True
        ' MaxItem holds the row count here, so the last index is MaxItem-1. Example: ntx = 130
        ' with 50 per page gives MaxPage = Ceiling(2.6) = 3 and rows 0-49, 50-99, 100-129.
        MaxItem = tx.ntx
        ItemCount = 50
        MaxPage = Math.Ceiling(MaxItem / ItemCount)
        Page = 0
        StartItem = ItemCount * -1
        showPreview(doc)
        doc.Dispose()
        pvd.Dispose()
        ' This also clears tAmt, tPay and tRfd, in case the preview closed before the last page
        ' had reset them.
        PrintVarsReset()
        RemoveHandler doc.PrintPage, AddressOf Me.doc_PrintOblanixBetView
    End Sub

    ''' <summary>
    ''' Draws one landscape page of bet rows from tx.trx. It adds each row's amt, pay and rfd into
    ''' the running totals, and prints those totals after the last row.
    ''' </summary>
    Private Sub doc_PrintOblanixBetView(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        If Page < MaxPage Then
            Page += 1
            StartItem += ItemCount
            EndItem = StartItem + ItemCount - 1
            ' The clamp stops EndItem at the last index. For example, with 130 rows the third page
            ' gets StartItem 100, and EndItem falls from 149 to 129.
            If EndItem >= MaxItem Then EndItem = MaxItem - 1
            Dim r As Integer = 0
            Dim t As Integer = 0
            Dim sy As Single = 0
            Dim c As String = cmy
            Dim g As String = org
            Dim ct As String = grp
            Dim vn As String = ven
            Dim ln As String = String.Empty
            Dim pn As String = String.Empty
            Dim sln As String = String.Empty
            Dim spn As String = String.Empty
            Dim a As String
            If c = "EVVETIX" Then c = "PGG"
            If g = "" Then g = "ALL"
            If ct = "" Then ct = "ALL"
            If vn = "" Then vn = "ALL"
            e.Graphics.PageUnit = GraphicsUnit.Display
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawString("DRAVINIA", f06, Brushes.Black, 20, 10)
                ' This header has no currency label, unlike the date summary and voucher reports.
                .DrawString("USTOTE BETVIEW  " & sDt & " - " & eDt, f12b, Brushes.Black, 50, 25)
                a = "Page: " & Page.ToString
                .DrawString(a, f12b, Brushes.Black, 700, 10)
                a = "COMMUNITY"
                .DrawString(a, f12b, Brushes.Black, 50, 70)
                a = "ORGANIZATION"
                .DrawString(a, f12b, Brushes.Black, 50, 90)
                a = "GROUP"
                .DrawString(a, f12b, Brushes.Black, 400, 70)
                a = "VENUE"
                .DrawString(a, f12b, Brushes.Black, 400, 90)
                .DrawString(c, f12b, Brushes.Black, 220, 70)
                .DrawString(g, f12b, Brushes.Black, 220, 90)
                .DrawString(ct, f12b, Brushes.Black, 500, 70)
                .DrawString(vn, f12b, Brushes.Black, 500, 90)

                Dim sz As SizeF
                sy = 120
                .DrawString("TRK", f06, Brushes.Black, 10, sy)
                .DrawString("DAT", f06, Brushes.Black, 100, sy)
                .DrawString("SER", f06, Brushes.Black, 135, sy)
                .DrawString("VEN", f06, Brushes.Black, 195, sy)
                .DrawString("RAC", f06, Brushes.Black, 250, sy)
                .DrawString("BET", f06, Brushes.Black, 275, sy)
                .DrawString("WO", f06, Brushes.Black, 310, sy)
                .DrawString("TPS", f06, Brushes.Black, 335, sy)
                .DrawString("RUNNERS", f06, Brushes.Black, 362, sy)
                .DrawString("AMT", f06, Brushes.Black, 850, sy)
                .DrawString("PAY", f06, Brushes.Black, 910, sy)
                .DrawString("RFD", f06, Brushes.Black, 980, sy)
                .DrawString("STS", f06, Brushes.Black, 1035, sy)

                sy += f06.Height + 2
                ' The rule reaches x = 1100, 11 inches in these units, so it needs the landscape
                ' setting made in PrintOblanixBetView.
                .DrawLine(Pens.Black, 10, sy, 1100, sy)
                sy += 4
                t = 0
                ' Starting one row height up lets the loop add the height before each row,
                ' including the first.
                sy -= f08.Height
                For r = StartItem To EndItem
                    t += 1
                    sy += f08.Height
                    a = tx.trx(r).trk
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 10, sy)
                    ' Substring(5, 5) needs a dat of at least ten characters. A shorter value
                    ' throws ArgumentOutOfRangeException and stops the page.
                    a = tx.trx(r).dat.Substring(5, 5)
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 100, sy)

                    If tx.trx(r).ser.Length < 9 Then
                        a = tx.trx(r).ser
                    Else
                        ' Serials of nine or more characters show "xxxxx" followed by everything
                        ' from index 5, so the first five characters are hidden. Shorter serials
                        ' print whole. Example: a 12-character serial prints as five x's plus its
                        ' last seven characters.
                        a = "xxxxx" & tx.trx(r).ser.Substring(5)
                    End If
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 135, sy)
                    a = tx.trx(r).ven
                    sz = .MeasureString(a, f08)
                    ' The venue is right-aligned so that its text ends at x = 235, just left of
                    ' RAC.
                    .DrawString(a, f08, Brushes.Black, 235 - (sz.Width), sy)
                    ' rac, and won below, are assigned to an Integer and printed with plain
                    ' ToString.
                    Dim q As Integer = tx.trx(r).rac
                    a = q.ToString
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 265 - (sz.Width), sy)
                    Dim fp As Double = tx.trx(r).dol
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 310 - (sz.Width), sy)
                    q = tx.trx(r).won
                    a = q.ToString
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 315, sy)
                    a = tx.trx(r).tps
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 330, sy)
                    ' ",WT," separators in the runner text print as " / ".
                    a = tx.trx(r).txt.Replace(",WT,", " / ")
                    sz = .MeasureString(a, f07)
                    ' The runner text uses the smaller 7-point font and is drawn left-aligned from
                    ' x = 360 toward the AMT column at 850.
                    .DrawString(a, f07, Brushes.Black, 360, sy)
                    fp = tx.trx(r).amt
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 880 - (sz.Width), sy)
                    fp = tx.trx(r).pay
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 950 - (sz.Width), sy)
                    fp = tx.trx(r).rfd
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 1020 - (sz.Width), sy)
                    a = tx.trx(r).sts
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 1062 - (sz.Width), sy)
                    ' The row number is the 1-based position in the full list, so numbering
                    ' carries on across pages. The first row of page 2 prints 51.
                    Dim z As Integer = r + 1
                    a = z.ToString
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 1085 - (sz.Width), sy)

                    ' Totals are summed row by row as pages render. They are right only if every
                    ' page is drawn once, in order, within one pass.
                    tAmt += tx.trx(r).amt
                    tPay += tx.trx(r).pay
                    tRfd += tx.trx(r).rfd

                    ' Only the row with the last index gets the totals line, so it appears on the
                    ' final page only.
                    If r = MaxItem - 1 Then
                        ' The step below the last row uses the height last measured, which is the
                        ' row number's.
                        sy += sz.Height + 4
                        .DrawLine(Pens.Black, 10, sy, 1100, sy)
                        sy += 2
                        a = tAmt.ToString("N")
                        sz = .MeasureString(a, f08)
                        ' The amount total's right edge is 882, two units right of the 880 used
                        ' for row amounts. Pay and refund totals use the same edges as their rows.
                        .DrawString(a, f08, Brushes.Black, 882 - (sz.Width), sy)
                        a = tPay.ToString("N")
                        sz = .MeasureString(a, f08)
                        .DrawString(a, f08, Brushes.Black, 950 - (sz.Width), sy)
                        a = tRfd.ToString("N")
                        sz = .MeasureString(a, f08)
                        .DrawString(a, f08, Brushes.Black, 1020 - (sz.Width), sy)
                    End If
                Next
            End With
        End If
        If MaxPage > Page Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            Page = 0
            StartItem = ItemCount * -1
            ' Clearing the running totals here keeps a second render pass from adding the same
            ' rows again.
            tAmt = 0.0
            tPay = 0.0
            tRfd = 0.0
        End If
    End Sub

    ''' <summary>
    ''' Loads vouchers into vx and previews them in landscape, 50 rows a page. There are no totals.
    ''' </summary>
    Public Sub PrintVoucherReport()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' This call passes org, grp, lid, the same order as BalanceGalvatec and GetSewFeeReport.
        vx = wsd.GetVoucherReport(org, grp, lid, sDt, eDt)
        If vx.exm <> "success" Or vx.nov = 0 Then
            ans = qa.Answer("NO VOUCHERS RETURNED!", Qax.Presets.onlyOK, "", 10, 10, 408, 496)
            Exit Sub
        End If
        doc = New PrintDocument
        pvd = New PrintPreviewDialog
        AddHandler doc.PrintPage, AddressOf Me.doc_PrintVoucherReport
        doc.PrintController = New System.Drawing.Printing.StandardPrintController()
        doc.DefaultPageSettings.Landscape = True
        MaxItem = vx.nov
        ItemCount = 50
        MaxPage = Math.Ceiling(MaxItem / ItemCount)
        Page = 0
        StartItem = ItemCount * -1
        showPreview(doc)
        doc.Dispose()
        pvd.Dispose()
        ' No PrintVarsReset call follows in this method. The paging fields keep their values until
        ' the next Print method sets its own.
        RemoveHandler doc.PrintPage, AddressOf Me.doc_PrintVoucherReport
    End Sub

    ''' <summary>
    ''' Draws one page of vouchers from vx.vcr. The header dates, voucher times and the currency
    ''' label with its scaling all depend on cmy and ReportMode.
    ''' </summary>
    Private Sub doc_PrintVoucherReport(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        If Page < MaxPage Then
            Page += 1
            StartItem += ItemCount
            EndItem = StartItem + ItemCount - 1
            If EndItem >= MaxItem Then EndItem = MaxItem - 1
            Dim r As Integer = 0
            Dim t As Integer = 0
            Dim sy As Single = 0
            Dim c As String = cmy
            Dim g As String = org
            Dim ct As String = grp
            Dim vn As String = ven
            ' sdTxt and edTxt default to the raw sDt and eDt. They are replaced only in the ATR
            ' and UKT branch below.
            Dim sdTxt As String = sDt
            Dim edTxt As String = eDt
            Dim ln As String = String.Empty
            Dim pn As String = String.Empty
            Dim sln As String = String.Empty
            Dim spn As String = String.Empty
            Dim a As String
            If c = "EVVETIX" Then c = "PGG"
            If g = "" Then g = "ALL"
            If ct = "" Then ct = "ALL"
            If vn = "" Then vn = "ALL"
            e.Graphics.PageUnit = GraphicsUnit.Display
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawString("DRAVINIA", f06, Brushes.Black, 20, 10)
                ' ATR and UKT get day-first header dates. sDt and eDt are parsed with the current
                ' culture and throw if unreadable.
                If cmy = "ATR" Or cmy = "UKT" Then
                    Dim dt As DateTime = DateTime.Parse(sDt)
                    sdTxt = dt.ToString("dd-MM-yyyy")
                    dt = DateTime.Parse(eDt)
                    edTxt = dt.ToString("dd-MM-yyyy")
                End If
                ' ReportMode picks the currency label: 0 gives "SOURCE", 1 gives exc and 2 gives
                ' "US$". Any other value leaves ln empty in the title.
                If ReportMode = 0 Then
                    ln = "SOURCE"
                ElseIf ReportMode = 1 Then
                    ln = exc
                ElseIf ReportMode = 2 Then
                    ln = "US$"
                End If
                .DrawString("VOUCHER REPORT  " & ln & "  " & sdTxt & " - " & edTxt, f12b, Brushes.Black, 50, 25)
                ln = "Page: " & Page.ToString
                .DrawString(ln, f12b, Brushes.Black, 700, 10)
                ln = "COMMUNITY"
                .DrawString(ln, f12b, Brushes.Black, 50, 70)
                ln = "ORGANIZATION"
                .DrawString(ln, f12b, Brushes.Black, 50, 90)
                ln = "GROUP"
                .DrawString(ln, f12b, Brushes.Black, 400, 70)
                ln = "VENUE"
                .DrawString(ln, f12b, Brushes.Black, 400, 90)
                .DrawString(c, f12b, Brushes.Black, 220, 70)
                .DrawString(g, f12b, Brushes.Black, 220, 90)
                .DrawString(ct, f12b, Brushes.Black, 500, 70)
                .DrawString(vn, f12b, Brushes.Black, 500, 90)

                Dim sze As SizeF
                sy = 120
                .DrawString("VID", f06, Brushes.Black, 0, sy)
                .DrawString("CID", f06, Brushes.Black, 600, sy)
                .DrawString("ACC", f06, Brushes.Black, 890, sy)
                .DrawString("PIN", f06, Brushes.Black, 930, sy)
                .DrawString("SDT", f06, Brushes.Black, 720, sy)
                .DrawString("EDT", f06, Brushes.Black, 805, sy)
                .DrawString("NAM", f06, Brushes.Black, 805, sy)
                .DrawString("AMT", f06, Brushes.Black, 980, sy)
                .DrawString("PAY", f06, Brushes.Black, 1030, sy)
                .DrawString("LID", f06, Brushes.Black, 640, sy)
                .DrawString("LDX", f06, Brushes.Black, 680, sy)
                .DrawString("FLG", f06, Brushes.Black, 680, sy)

                sy += f06.Height + 2
                ' The rule runs from x = 0 to 1150, the widest rule among these reports.
                .DrawLine(Pens.Black, 0, sy, 1150, sy)
                sy += 4
                t = 0
                sy -= f08.Height
                For r = StartItem To EndItem
                    t += 1
                    sy += f08.Height
                    ' cid is drawn at x = 0 in the 7-point font.
                    a = vx.vcr(r).cid
                    .DrawString(a, f07, Brushes.Black, 0, sy)
                    ' lid is read into a Long and printed with plain ToString.
                    Dim lp As Long = vx.vcr(r).lid
                    a = lp.ToString
                    .DrawString(a, f07, Brushes.Black, 600, sy)
                    ' ATR and UKT print voucher times day first. Every other cmy prints them month
                    ' first.
                    If cmy = "ATR" Or cmy = "UKT" Then
                        a = vx.vcr(r).sdt.ToString("dd-MM-yyyy HH:mm")
                    Else
                        a = vx.vcr(r).sdt.ToString("MM-dd-yyyy HH:mm")
                    End If
                    .DrawString(a, f07, Brushes.Black, 720, sy)
                    If cmy = "ATR" Or cmy = "UKT" Then
                        a = vx.vcr(r).edt.ToString("dd-MM-yyyy HH:mm")
                    Else
                        a = vx.vcr(r).edt.ToString("MM-dd-yyyy HH:mm")
                    End If
                    .DrawString(a, f07, Brushes.Black, 805, sy)
                    a = vx.vcr(r).acc
                    ' acc and pin are drawn as plain text in their own columns.
                    .DrawString(a, f07, Brushes.Black, 890, sy)
                    a = vx.vcr(r).pin
                    .DrawString(a, f07, Brushes.Black, 930, sy)
                    Dim fp As Double
                    ' Each amount is scaled by the rate that matches ReportMode: exy for 0, exz
                    ' for 1, exr for 2. The header label above follows the same mode.
                    If ReportMode = 0 Then
                        ' With ReportMode 1, an exz of 0.5 and an amt of 200, for example, the AMT
                        ' column would show 100.00. The same scaling is applied to pay below.
                        fp = exy * vx.vcr(r).amt
                        a = fp.ToString("N")
                    ElseIf ReportMode = 1 Then
                        fp = exz * vx.vcr(r).amt
                        a = fp.ToString("N")
                    ElseIf ReportMode = 2 Then
                        fp = exr * vx.vcr(r).amt
                        a = fp.ToString("N")
                    End If
                    sze = .MeasureString(a, f07)
                    ' Amounts are right-aligned to end at x = 1010, and pay at 1060.
                    .DrawString(a, f07, Brushes.Black, 1010 - (sze.Width), sy)
                    If ReportMode = 0 Then
                        fp = exy * vx.vcr(r).pay
                        a = fp.ToString("N")
                    ElseIf ReportMode = 1 Then
                        fp = exz * vx.vcr(r).pay
                        a = fp.ToString("N")
                    ElseIf ReportMode = 2 Then
                        fp = exr * vx.vcr(r).pay
                        a = fp.ToString("N")
                    End If
                    sze = .MeasureString(a, f07)
                    .DrawString(a, f07, Brushes.Black, 1060 - (sze.Width), sy)
                Next
            End With
        End If
        ' The end-of-report branch resets only Page and StartItem, because this report keeps no
        ' running totals.
        If MaxPage > Page Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            Page = 0
            StartItem = ItemCount * -1
        End If
    End Sub

    ''' <summary>
    ''' Loads transactions into tx with BalanceGalvatec and previews them in landscape, 50 rows a
    ''' page. No totals are kept.
    ''' </summary>
    Public Sub PrintBalanceGalvatec(ByVal ReportTitle As String)
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        tx = wsd.BalanceGalvatec(org, grp, lid, sDt, eDt)
        If tx.exm <> "success" Or tx.ntx = 0 Then
            ans = qa.Answer("NO TRANSACTIONS RETURNED!", Qax.Presets.onlyOK, "", 10, 10, 408, 496)
            Exit Sub
        End If
        doc = New PrintDocument
        pvd = New PrintPreviewDialog
        AddHandler doc.PrintPage, AddressOf Me.doc_PrintBalanceGalvatec
        doc.PrintController = New System.Drawing.Printing.StandardPrintController()
        doc.DefaultPageSettings.Landscape = True
        MaxItem = tx.ntx
        ItemCount = 50
        MaxPage = Math.Ceiling(MaxItem / ItemCount)
        Page = 0
        StartItem = ItemCount * -1
        showPreview(doc)
        doc.Dispose()
        pvd.Dispose()
        PrintVarsReset()
        RemoveHandler doc.PrintPage, AddressOf Me.doc_PrintBalanceGalvatec
    End Sub

    ''' <summary>
    ''' Draws one landscape page of transaction rows from tx.trx. Dates, serials, bet text and row
    ''' numbers change font or format depending on their length, cmy and lid versus ldx.
    ''' </summary>
    Private Sub doc_PrintBalanceGalvatec(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        If Page < MaxPage Then
            Page += 1
            StartItem += ItemCount
            EndItem = StartItem + ItemCount - 1
            If EndItem >= MaxItem Then EndItem = MaxItem - 1
            Dim r As Integer = 0
            Dim t As Integer = 0
            Dim sy As Single = 0
            Dim c As String = cmy
            Dim g As String = org
            Dim ct As String = grp
            Dim vn As String = ven
            Dim sdTxt As String = sDt
            Dim edTxt As String = eDt
            Dim ln As String = String.Empty
            Dim pn As String = String.Empty
            Dim sln As String = String.Empty
            Dim spn As String = String.Empty
            Dim a As String
            If c = "EVVETIX" Then c = "PGG"
            If g = "" Then g = "ALL"
            If ct = "" Then ct = "ALL"
            If vn = "" Then vn = "ALL"
            e.Graphics.PageUnit = GraphicsUnit.Display
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawString("DRAVINIA", f06, Brushes.Black, 20, 10)
                ' Only ATR is reformatted here, compared in upper case. The voucher report also
                ' covers UKT and compares case-sensitively.
                If cmy.ToUpper = "ATR" Then
                    Dim dt As DateTime = DateTime.Parse(sDt)
                    sdTxt = dt.ToString("dd-MM-yyyy")
                    dt = DateTime.Parse(eDt)
                    edTxt = dt.ToString("dd-MM-yyyy")
                End If
                .DrawString("BALANCE GALVATEC  " & sdTxt & " - " & edTxt, f12b, Brushes.Black, 50, 25)
                a = "Page: " & Page.ToString
                .DrawString(a, f12b, Brushes.Black, 700, 10)
                a = "COMMUNITY"
                .DrawString(a, f12b, Brushes.Black, 50, 70)
                a = "ORGANIZATION"
                .DrawString(a, f12b, Brushes.Black, 50, 90)
                a = "GROUP"
                .DrawString(a, f12b, Brushes.Black, 400, 70)
                a = "VENUE"
                .DrawString(a, f12b, Brushes.Black, 400, 90)
                .DrawString(c, f12b, Brushes.Black, 220, 70)
                .DrawString(g, f12b, Brushes.Black, 220, 90)
                .DrawString(ct, f12b, Brushes.Black, 500, 70)
                .DrawString(vn, f12b, Brushes.Black, 500, 90)

                Dim sz As SizeF
                sy = 120
                ' The column headings are fixed x positions in the 6-point font. Row values are
                ' drawn near them, some left-aligned and some right-aligned.
                .DrawString("TID", f06, Brushes.Black, 40, sy)
                .DrawString("TRK", f06, Brushes.Black, 90, sy)
                .DrawString("DAT", f06, Brushes.Black, 160, sy)
                .DrawString("SER", f06, Brushes.Black, 230, sy)
                .DrawString("RAC", f06, Brushes.Black, 298, sy)
                .DrawString("EXR", f06, Brushes.Black, 330, sy)
                .DrawString("BET", f06, Brushes.Black, 366, sy)
                .DrawString("TPS", f06, Brushes.Black, 394, sy)
                .DrawString("PST", f06, Brushes.Black, 440, sy)
                .DrawString("AMT", f06, Brushes.Black, 536, sy)
                .DrawString("PAY", f06, Brushes.Black, 584, sy)
                .DrawString("RFD", f06, Brushes.Black, 634, sy)
                .DrawString("CDT", f06, Brushes.Black, 675, sy)
                .DrawString("CTM", f06, Brushes.Black, 700, sy)
                .DrawString("STS", f06, Brushes.Black, 734, sy)
                .DrawString("FLG", f06, Brushes.Black, 768, sy)
                .DrawString("SPT", f06, Brushes.Black, 790, sy)
                .DrawString("VEN", f06, Brushes.Black, 820, sy)
                .DrawString("VNS", f06, Brushes.Black, 910, sy)

                sy += f06.Height + 2
                ' The rule spans x = 40 to 1000.
                .DrawLine(Pens.Black, 40, sy, 1000, sy)
                sy += 4
                t = 0

                sy -= f08.Height
                For r = StartItem To EndItem
                    t += 1
                    sy += f08.Height

                    a = tx.trx(r).tid
                    sz = .MeasureString(a, f06)
                    ' tid is drawn in the 6-point font at the left edge, the smallest text in the
                    ' row.
                    .DrawString(tx.trx(r).tid, f06, Brushes.Black, 40, sy)
                    a = tx.trx(r).trk
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 70, sy)
                    ' The same ten-character precondition on dat applies here. For ATR the value
                    ' is instead parsed with the current culture and printed day first.
                    a = tx.trx(r).dat.Substring(5, 5)
                    If cmy.ToUpper = "ATR" Then
                        Dim dt As DateTime = DateTime.Parse(tx.trx(r).dat)
                        a = dt.ToString("dd-MM")
                    End If
                    sz = .MeasureString(a, f07)
                    ' The date is right-aligned to end at x = 207.
                    .DrawString(a, f07, Brushes.Black, 207 - (sz.Width), sy)

                    a = tx.trx(r).ser
                    ' Serials of 15 or more characters drop to the 7-point font to fit before the
                    ' RAC column.
                    If Len(a) < 15 Then
                        sz = .MeasureString(a, f08)
                        .DrawString(tx.trx(r).ser, f08, Brushes.Black, 210, sy)
                    Else
                        sz = .MeasureString(a, f07)
                        .DrawString(tx.trx(r).ser, f07, Brushes.Black, 210, sy)
                    End If
                    ' This local vx is an Integer and hides the vouchers field inside the loop.
                    Dim vx As Integer = tx.trx(r).rac
                    a = vx.ToString
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 335 - (sz.Width), sy)
                    ' exr is held in a Single and printed with plain ToString, so 1.25 prints as
                    ' "1.25" and 1 prints as "1", with no fixed decimals.
                    Dim fl As Single = tx.trx(r).exr
                    a = fl.ToString
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 370 - (sz.Width), sy)
                    ' dol is right-aligned at x = 408 with "N" formatting.
                    Dim fp As Double = tx.trx(r).dol
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 408 - (sz.Width), sy)
                    a = tx.trx(r).tps
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 418, sy)
                    a = tx.trx(r).txt
                    ' Bet text longer than 12 characters is cut to 12 plus "..." and drawn
                    ' smaller, so it stays clear of AMT.
                    If Len(a) > 12 Then
                        a = a.Substring(0, 12) & "..."
                        sz = .MeasureString(a, f07)
                        .DrawString(a, f07, Brushes.Black, 450, sy)
                    Else
                        sz = .MeasureString(a, f08)
                        .DrawString(a, f08, Brushes.Black, 450, sy)
                    End If
                    fp = tx.trx(r).amt
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 560 - (sz.Width), sy)
                    fp = tx.trx(r).pay
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 600 - (sz.Width), sy)
                    fp = tx.trx(r).rfd
                    a = fp.ToString("N")
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 640 - (sz.Width), sy)
                    ' IsDate uses the current culture. An empty or unreadable cdt prints "-----".
                    If IsDate(tx.trx(r).cdt) Then
                        ' IsDate guards only the parse. Substring(5, 5) still needs at least ten
                        ' characters.
                        a = tx.trx(r).cdt.Substring(5, 5)
                        If cmy.ToUpper = "ATR" Then
                            Dim dt As DateTime = DateTime.Parse(tx.trx(r).cdt)
                            a = dt.ToString("dd-MM")
                        End If
                    Else
                        a = "-----"
                    End If
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 660, sy)
                    ' A blank ctm prints as "-----"; otherwise the value is prefixed with "@".
                    If tx.trx(r).ctm <> "" Then
                        a = "@" & tx.trx(r).ctm
                    Else
                        a = "-----"
                    End If
                    sz = .MeasureString(a, f07)
                    .DrawString(a, f07, Brushes.Black, 690, sy)
                    a = tx.trx(r).sts
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 730, sy)
                    ' flg is converted to an Integer for display.
                    Dim vlf As Integer = tx.trx(r).flg
                    a = vlf.ToString
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 770, sy)
                    a = tx.trx(r).spt
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 790, sy)
                    a = tx.trx(r).ven
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 810, sy)
                    a = tx.trx(r).vns
                    sz = .MeasureString(a, f08)
                    .DrawString(a, f08, Brushes.Black, 900, sy)
                    ' The row number is r + 1, the 1-based position in the whole list, so it keeps
                    ' counting across pages.
                    Dim t2 As Integer = r + 1
                    a = t2.ToString
                    ' Row numbers print bold when lid differs from ldx, so those rows stand out.
                    If tx.trx(r).lid = tx.trx(r).ldx Then
                        sz = .MeasureString(a, f08)
                        .DrawString(a, f08, Brushes.Black, 1010 - (sz.Width), sy)
                    Else
                        sz = .MeasureString(a, f08b)
                        .DrawString(a, f08b, Brushes.Black, 1010 - (sz.Width), sy)
                    End If
                Next
            End With
        End If
        If MaxPage > Page Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            Page = 0
            StartItem = ItemCount * -1
        End If
    End Sub

    ''' <summary>
    ''' Loads the fee report into sw and previews it as a single portrait page. The page shows two
    ''' commission tables, their totals, rates and fees, and a combined fee.
    ''' </summary>
    Public Sub PrintSEWFees()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        sw = wsd.GetSewFeeReport(org, grp, lid, sDt, eDt)
        ' The check uses nts, but the page itself draws the itp and vtp arrays.
        If sw.exm <> "success" Or sw.nts = 0 Then
            ans = qa.Answer("NO TRANSACTIONS RETURNED!", Qax.Presets.onlyOK, "", 10, 10, 408, 496)
            Exit Sub
        End If
        doc = New PrintDocument
        pvd = New PrintPreviewDialog
        AddHandler doc.PrintPage, AddressOf Me.doc_PrintSEWFee
        doc.PrintController = New System.Drawing.Printing.StandardPrintController()
        doc.DefaultPageSettings.Landscape = False
        MaxItem = sw.nts
        ItemCount = 50
        ' MaxPage is fixed at 1, so exactly one page is drawn whatever nts is. Every itp and vtp
        ' row goes on that page.
        MaxPage = 1
        Page = 0
        StartItem = ItemCount * -1
        showPreview(doc)
        doc.Dispose()
        pvd.Dispose()
        PrintVarsReset()
        RemoveHandler doc.PrintPage, AddressOf Me.doc_PrintSEWFee
    End Sub

    ''' <summary>
    ''' Draws the single fee page. It fills the itp table with its total, rate and fee, then the vtp
    ''' table with its own, then a combined rate and total fee.
    ''' </summary>
    Private Sub doc_PrintSEWFee(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        If Page < MaxPage Then
            Page += 1
            StartItem += ItemCount
            ' StartItem and EndItem are computed as in the other handlers, but the loops below
            ' walk the whole itp and vtp arrays instead.
            EndItem = StartItem + ItemCount - 1
            If EndItem >= MaxItem Then EndItem = MaxItem - 1
            Dim r As Integer = 0
            Dim t As Integer = 0
            Dim sy As Single = 0
            Dim ln As String = String.Empty
            Dim lp As String = String.Empty
            ' This header shows only community and organization, so only those two get the "PGG"
            ' and "ALL" substitutions.
            Dim c As String = cmy
            Dim g As String = org
            Dim svc As String = ""
            Dim vcs As String = ""
            Dim a As String
            If c = "EVVETIX" Then c = "PGG"
            If g = "" Then g = "ALL"
            e.Graphics.PageUnit = GraphicsUnit.Display
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawString("DRAVINIA", f06, Brushes.Black, 20, 10)
                .DrawString("SEW COMMISSIONS   " & sDt & " - " & eDt, f12b, Brushes.Black, 50, 25)
                a = "Page: " & Page.ToString
                .DrawString(a, f12b, Brushes.Black, 700, 10)
                a = "COMMUNITY"
                .DrawString(a, f12b, Brushes.Black, 50, 90)
                a = "ORGANIZATION"
                .DrawString(a, f12b, Brushes.Black, 50, 110)
                .DrawString(c, f12b, Brushes.Black, 220, 90)
                .DrawString(g, f12b, Brushes.Black, 220, 110)

                Dim sze As SizeF
                ' A mismatch warning would sit at y = 160, below the header block.
                sy = 160
                ' A currency mismatch reported by the service only adds a warning line. The
                ' figures below are still drawn.
                If sw.curMisMatch Then
                    .DrawString("WARNING, TRANSACTION CURRENCY MIS-MATCH", f10, Brushes.Black, 60, sy)
                End If
                ' The table starts at y = 200 whether or not the warning was drawn, so the layout
                ' does not shift.
                sy = 200
                .DrawString("TPS", f06, Brushes.Black, 60, sy)
                .DrawString("TPL", f06, Brushes.Black, 100, sy)
                .DrawString("CUR", f06, Brushes.Black, 310, sy)
                ' The unary plus has no effect; this simply adds the heading height plus 2.
                sy += +f06.Height + 2
                .DrawLine(Pens.Black, 60, sy, 460, sy)
                sy += 4
                t = 0
                ' This is the same pre-subtract trick as in the other handlers, using the 10-point
                ' height the loop adds back.
                sy -= f10.Height
                Dim fp As Double
                For r = 0 To sw.itp.Length - 1
                    t += 1
                    sy += f10.Height
                    a = sw.itp(r).tps
                    sze = .MeasureString(a, f10)
                    .DrawString(a, f10, Brushes.Black, 60, sy)
                    a = sw.itp(r).tpl
                    sze = .MeasureString(a, f10)
                    .DrawString(a, f10, Brushes.Black, 100, sy)
                    ln = sw.itp(r).cur
                    sze = .MeasureString(ln, f06)
                    .DrawString(ln, f10, Brushes.Black, 310, sy)
                    fp = sw.itp(r).itSek
                    ' Format "#,###.00" gives separators and two decimals with no leading zero.
                    ' For example, 1234.5 prints "1,234.50", 0.5 prints ".50" and 0 prints ".00".
                    a = fp.ToString("#,###.00")
                    sze = .MeasureString(a, f10)
                    .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                Next
                sy += f06.Height + 8
                .DrawLine(Pens.Black, 60, sy, 460, sy)
                sy += 6
                ' The table total is taken from the reply's itSekTotal, not summed from the rows
                ' drawn above.
                fp = sw.itSekTotal
                a = fp.ToString("#,###.00")
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                sy += f10.Height + 4
                a = "ITSP Commission Rate "
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 60, sy)
                fp = sw.itComRate
                ' Rates print with four decimals, so 0.05 prints as "0.0500".
                a = fp.ToString("0.0000")
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                sy += f10b.Height + 8
                ' ln is the cur of the last itp row, as left by the loop above. It stays empty
                ' when itp has no rows.
                a = "ITSP FEE " & ln
                sze = .MeasureString(a, f10b)
                .DrawString(a, f10b, Brushes.Black, 160, sy)
                fp = sw.itFeeSek
                a = fp.ToString("#,###.00")
                sze = .MeasureString(a, f10b)
                .DrawString(a, f10b, Brushes.Black, 460 - (sze.Width), sy)
                ' A 100-unit gap separates the itp section from the vtp table below.
                sy += 100
                .DrawString("TPS", f06, Brushes.Black, 60, sy)
                .DrawString("TPL", f06, Brushes.Black, 100, sy)
                .DrawString("CUR", f06, Brushes.Black, 310, sy)
                sy += +f06.Height + 2
                .DrawLine(Pens.Black, 60, sy, 460, sy)
                sy += 4
                sy -= f10.Height
                ' The second table repeats the first table's layout for vtp. t keeps counting from
                ' the first loop.
                For r = 0 To sw.vtp.Length - 1
                    t += 1
                    sy += f10.Height
                    a = sw.vtp(r).tps
                    sze = .MeasureString(a, f10)
                    .DrawString(a, f10, Brushes.Black, 60, sy)
                    a = sw.vtp(r).tpl
                    sze = .MeasureString(a, f10)
                    .DrawString(a, f10, Brushes.Black, 100, sy)
                    lp = sw.vtp(r).cur
                    sze = .MeasureString(lp, f06)
                    .DrawString(lp, f10, Brushes.Black, 310, sy)
                    fp = sw.vtp(r).vtSek
                    a = fp.ToString("#,###.00")
                    sze = .MeasureString(a, f10)
                    .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                Next
                sy += f06.Height + 8
                .DrawLine(Pens.Black, 60, sy, 460, sy)
                sy += 6
                ' As with the first table, vtSekTotal comes from the reply.
                fp = sw.vtSekTotal
                a = fp.ToString("#,###.00")
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                sy += f10.Height + 4
                a = "VBET Average Commission Rate "
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 60, sy)
                fp = sw.vtComRate
                a = fp.ToString("0.0000")
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                sy += f10.Height + 8
                ' lp is the cur of the last vtp row, as left by the loop above. It stays empty
                ' when vtp has no rows.
                a = "VBET FEE " & lp & " "
                sze = .MeasureString(a, f10b)
                .DrawString(a, f10b, Brushes.Black, 160, sy)
                fp = sw.vtFeeSek
                a = fp.ToString("#,###.00")
                sze = .MeasureString(a, f10b)
                .DrawString(a, f10b, Brushes.Black, 460 - (sze.Width), sy)

                sy += 40
                .DrawLine(Pens.Black, 60, sy, 460, sy)
                sy += 2
                a = "Average Commission Rate "
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 60, sy)
                ' feeRate is the reply's overall rate, printed with four decimals under a rule 40
                ' units below the VBET fee.
                fp = sw.feeRate
                a = fp.ToString("0.0000")
                sze = .MeasureString(a, f10)
                .DrawString(a, f10, Brushes.Black, 460 - (sze.Width), sy)
                sy += f10.Height + 8
                a = "TOTAL FEE " & lp & " "
                sze = .MeasureString(a, f10b)
                .DrawString(a, f10b, Brushes.Black, 160, sy)
                ' The label uses lp from the vtp list while the amount is prefixed with ln from
                ' the itp list. Both depend on the loops above having run.
                fp = sw.itFeeSek + sw.vtFeeSek
                a = ln & " " & fp.ToString("#,###.00")
                sze = .MeasureString(a, f10b)
                .DrawString(a, f10b, Brushes.Black, 460 - (sze.Width), sy)

            End With
        End If
        If MaxPage > Page Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            Page = 0
            StartItem = ItemCount * -1
            ' The totals are cleared here as in the bet view handler, and PrintSEWFees also calls
            ' PrintVarsReset afterwards.
            tAmt = 0.0
            tPay = 0.0
            tRfd = 0.0
        End If
    End Sub

    ''' <summary>
    ''' Builds a Code 128 barcode for BarCodeText with iTextSharp and renders it to a black-on-white
    ''' System.Drawing image. The image is saved as a PNG file.
    ''' </summary>
    Private Sub GenerateBarCode(ByVal BarCodeText As String)
        ' Barcode128 is iTextSharp's Code 128 generator. CreateDrawingImage below turns its bars
        ' into a System.Drawing image.
        Dim barcode128 As New iTextSharp.text.pdf.Barcode128
        barcode128.Code = BarCodeText
        barcode128.StartStopText = True
        barcode128.GenerateChecksum = False
        barcode128.Extended = True
        barcode128.BarHeight = 70
        ' Writes Barcode.png to the current working directory and replaces any earlier file of
        ' that name.
        barcode128.CreateDrawingImage(Drawing.Color.Black, Drawing.Color.White).Save("Barcode.png")
    End Sub
    
    ''' <summary>
    ''' Clears paging state and running totals so the next report starts from zero. It is called
    ''' after each preview closes.
    ''' </summary>
    Private Sub PrintVarsReset()
        ' Paging goes back to zero, so a page handler reached before its Print method runs again
        ' would draw nothing.
        MaxPage = 0
        Page = 0
        MaxItem = 0
        StartItem = 0
        EndItem = 0
        ItemCount = 0
        ' New String(0) {} holds one slot at index 0, not zero elements.
        aList = New String(0) {}
        ' Both the running totals and the copied summary totals are cleared, so no report carries
        ' amounts into the next one.
        tAmt = 0.0
        tPay = 0.0
        tRfd = 0.0
        tCnt = 0.0
        tAvg = 0.0
        gAmt = 0.0
        gPay = 0.0
        gRfd = 0.0
        ' The organization, group and venue counters and the A, B and C ranges are also zeroed.
        ' Nothing in the other methods here reads them.
        nOrg = 0
        nGrp = 0
        nVen = 0
        StartA = 0
        StartB = 0
        StartC = 0
        EndA = 0
        EndB = 0
        EndC = 0
    End Sub


End Class
