Imports System.Globalization

''' <summary>DISPLAY VENUES (EVVETIX): the accountTransfers form, modal, driven from inside its dialog.</summary>
Public Class TransfersTests
    Private Shared Function Money(s As String) As Double
        Return Double.Parse(s, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function Row(t As accountTransfers, lid As String) As ListViewItem
        Return t.lstVenues.Items.Cast(Of ListViewItem).First(Function(i) i.Text = lid)
    End Function

    ''' <summary>A mouse click on one account cell (column 4 local, 7 US) of the venue with this lid.</summary>
    Private Shared Sub ClickCell(t As accountTransfers, lid As String, col As Integer)
        Dim r = Row(t, lid)
        t.lstVenues.SelectedItems.Clear()
        r.Selected = True
        Dim b = r.SubItems(col).Bounds
        Run(t, "lstVenues_MouseClick", t.lstVenues, New MouseEventArgs(MouseButtons.Left, 1, b.X + b.Width \ 2, b.Y + b.Height \ 2, 0))
    End Sub

    ''' <summary>Picks destination then source, types the amount and confirms TRANSFER.</summary>
    Private Shared Sub Transfer(t As accountTransfers, src As String, dst As String, col As Integer, amt As String)
        ClickCell(t, dst, col)
        ClickCell(t, src, col)
        t.txtCashTransfer.Text = amt
        Answering(Of Question)(AddressOf t.btnTransfer.PerformClick, AddressOf Ok)
    End Sub

    Private Shared Sub Balances(t As accountTransfers, org As String, Optional grp As String = Nothing)
        Pick(t.lstOrg, org)
        If grp IsNot Nothing Then Pick(t.lstGrp, grp)
        t.btnDisplayBalances.PerformClick()
    End Sub

    <Fact> Public Sub TransferMovesTheAmountBetweenLocalAndBetweenUsAccounts()
        Dim f = Main("EVVETIX", "evx")
        Dim s0, d0, s1, d1, sUS0, dUS0, sUS1, dUS1 As Double, done = "", doneUS = "", inside = False
        OnModal(Of accountTransfers)(f.btnCredit, Sub(t)
                                                      ' the form is sized to the screen, and its controls scaled into it
                                                      inside = t.ClientRectangle.Contains(t.btnTransfer.Bounds) And t.ClientRectangle.Contains(t.btnPrintTransfers.Bounds)
                                                      Balances(t, "EVVORG", "WEST")
                                                      s0 = Money(Row(t, "3001").SubItems(6).Text) : d0 = Money(Row(t, "3002").SubItems(6).Text)
                                                      sUS0 = Money(Row(t, "3001").SubItems(9).Text) : dUS0 = Money(Row(t, "3002").SubItems(9).Text)
                                                      Transfer(t, "3001", "3002", 4, "10")
                                                      done = t.labComplete.Text
                                                      s1 = Money(Row(t, "3001").SubItems(6).Text) : d1 = Money(Row(t, "3002").SubItems(6).Text)
                                                      Transfer(t, "3001", "3002", 7, "5")
                                                      doneUS = t.labComplete.Text
                                                      sUS1 = Money(Row(t, "3001").SubItems(9).Text) : dUS1 = Money(Row(t, "3002").SubItems(9).Text)
                                                  End Sub)
        Assert.True(inside)
        Assert.Equal({"COMPLETED", "COMPLETED"}, {done, doneUS})
        Assert.Equal({s0 - 10, d0 + 10, sUS0 - 5, dUS0 + 5}, {s1, d1, sUS1, dUS1})
        Assert.Equal({s1, d1}, {Money(wsd.GetBalance(3001).bal), Money(wsd.GetBalance(3002).bal)})
        Assert.Equal({sUS1, dUS1}, {Money(wsd.GetBalance(3001).balUS), Money(wsd.GetBalance(3002).balUS)})
    End Sub

    <Fact> Public Sub TransferFromAnEmptyAccountIsRefused()
        Dim f = Main("EVVETIX", "evx")
        Dim d0 = Money(wsd.GetBalance(3001).bal)
        Dim msg = ""
        OnModal(Of accountTransfers)(f.btnCredit, Sub(t)
                                                      Balances(t, "EVVORG")
                                                      Transfer(t, "3003", "3001", 4, "5")
                                                      msg = t.labError.Text
                                                  End Sub)
        Assert.StartsWith("Insufficient funds", msg)
        Assert.Equal(d0, Money(wsd.GetBalance(3001).bal))
        Assert.Equal(0, Money(wsd.GetBalance(3003).bal))
    End Sub

    <Fact> Public Sub ReportGivesTheTransfersPdf()
        Dim f = Main("EVVETIX", "evx")
        Dim start = Now.AddSeconds(-1), msg = ""
        wsd.transferFunds(3001, -1, "", 3002, 1, "", "T4 REPORT")
        OnModal(Of accountTransfers)(f.btnCredit, Sub(t)
                                                      Pick(t.lstOrg, "EVVORG")
                                                      Answering(Of Calendar)(AddressOf t.btnPrintTransfers.PerformClick, Dates(Today.AddDays(-7), Today))
                                                      msg = t.labError.Text
                                                  End Sub)
        Assert.Equal("SUCCESS", msg)
        Assert.Contains(IO.Directory.GetFiles(pdfPath, "*.pdf"), Function(p) IO.File.GetLastWriteTime(p) >= start)
    End Sub
End Class
