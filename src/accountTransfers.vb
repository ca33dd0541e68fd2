Imports System.String
Imports System.Threading

Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class accountTransfers
    Dim wsx As New DraviNia.EVVETIX.Service1
    ''' <summary>
    ''' Amount typed in txtCashTransfer; any text that does not parse leaves it at 0, which keeps
    ''' btnTransfer_Click from doing anything.
    ''' </summary>
    Dim CashTransfer As Double = 0
    ''' <summary>
    ''' Ledger ids of the source (LidS) and destination (LidD) rows, read from column 0 of
    ''' lstVenues; 0 means not yet chosen.
    ''' </summary>
    Dim LidS As Long = 0
    Dim LidD As Long = 0
    ''' <summary>
    ''' Row indexes in lstVenues of the chosen source and destination, used to refresh their balance
    ''' cells after a transfer.
    ''' </summary>
    Dim srcRow As Integer = 0
    Dim dstRow As Integer = 0
    ''' <summary>
    ''' Side of the account chosen for source (nat1) and destination (nat2): "" for the local
    ''' column, "US" for the US column, "*" for nothing picked yet.
    ''' </summary>
    Dim nat1 As String = "*"
    Dim nat2 As String = "*"
    Dim venS As String = String.Empty
    Dim venD As String = String.Empty
    Dim cx As New DraviNia.EVVETIX.Community
    ''' <summary>
    ''' Indexes of the selected organization and group; -1 means none is selected.
    ''' </summary>
    Dim od As Integer = 0
    Dim gd As Integer = 0
    Dim orgName As String = ""
    Dim grpName As String = ""
    ''' <summary>
    ''' Currency symbol appended to the totals; it is set from cy.org(od) according to ReportMode
    ''' when an organization is clicked.
    ''' </summary>
    Dim xc As String = ""
    Dim xy As Double = 0
    Dim xz As Double = 0
    Dim xr As Double = 0
    Dim pnt As PrintReport


    Private Sub accountTransfers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Softgroup.NetResize.License.LicenseName = "YOUR-NETRESIZE-LICENSE-NAME"
        Softgroup.NetResize.License.LicenseUser = "YOUR-NETRESIZE-LICENSE-USER"
        Softgroup.NetResize.License.LicenseKey = "YOUR-NETRESIZE-LICENSE-KEY"

        NetResize3.MinimumSize = New Size(20, 20)

        ' The form is made 200 pixels narrower and 160 pixels shorter than the screen's working
        ' area.
        Me.Size = New Size(My.Computer.Screen.WorkingArea.Width - 200, My.Computer.Screen.WorkingArea.Height - 160)

        Dim area As Rectangle
        If Me.Parent IsNot Nothing Then
            area = Me.Parent.RectangleToScreen(Me.Parent.ClientRectangle)
        Else
            area = Screen.FromPoint(Me.Location).WorkingArea
        End If
        ' Centers the form in the area, e.g. a 1920-wide area and a 1720-wide form give x =
        ' area.Left + 100.
        Dim x As Integer = area.Left + (area.Width - Me.Width) \ 2
        Dim y As Integer = area.Top + (area.Height - Me.Height) \ 2
        Me.Location = New Point(x, y)

        od = -1
        labCurrency.Text = xc
        If od > -1 Then
            If ReportMode = 0 Then
                xc = cy.org(od).ext
            ElseIf ReportMode = 1 Then
                xc = cy.org(od).exc
            ElseIf ReportMode = 2 Then
                xc = "$"
            End If
            xy = cy.org(od).exy
            xz = cy.org(od).exz
            xr = cy.org(od).exr
        End If
        loadCmy(cmy)
    End Sub

    Private Sub loadCmy(ByVal a As String)
        wsx = New DraviNia.EVVETIX.Service1
        ' The service address is built from the community code, lowercased in the host name and
        ' uppercased in the endpoint name.
        wsx.Url = "http://" & a.ToLower & ".terminals.example/ws" & a.ToUpper & ".asmx"

        cx = New DraviNia.EVVETIX.Community
        ' The community returned by the service replaces the one just created, and it feeds the
        ' organization list and later group lookups.
        cx = wsx.GetCommunity(a)

        od = -1
        gd = -1
        loadTables()
    End Sub

    Private Sub loadTables()
        Dim s As String = ""

        lstOrg.Items.Clear()
        lstGrp.Items.Clear()
        lstVenues.Items.Clear()

        labCmy.Text = cx.cmy

        ' Nothing entries in cx.org are skipped, so list positions only match cx.org indexes when
        ' there are no gaps.
        For Each o As EVVETIX.orginfo In cx.org
            If Not o Is Nothing Then
                lstOrg.Items.Add(o.org)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Plays a sound before showing the message, so errors are also audible.
    ''' </summary>
    Private Sub displayErrorMessage(ByVal s As String)
        PlaySimpleSound()
        labError.Text = s
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Try
            Dim s As String = ""

            labComplete.Text = Nothing
            labError.Text = Nothing
            Dim d As String = Date.Now.ToString("yyyy-MM-dd hh:mm:ss")
            Dim r As New EVVETIX.balance

            labError.Text = Nothing

            ' The transfer needs both ledger ids and a positive amount, and then goes ahead only
            ' if qes.message returns True for the debit/credit summary.
            If LidS > 0 And LidD > 0 And CashTransfer > 0 Then
                If qes.message(4, "TRANSFER FUNDS", "DEBIT " & LidS & " " & (-CDbl(CashTransfer.ToString)) & "|" & "CREDIT " & LidD & " " & CDbl(CashTransfer.ToString)) Then
                    ' Both sides must have an account column chosen; "*" means a click never
                    ' landed on column 4 or 7.
                    If Not nat1 = "*" And Not nat2 = "*" Then
                        r = New EVVETIX.balance
                        r = wsx.GetBalance(LidS)
                        ' Only a reported balance of exactly zero stops the transfer here; any
                        ' other value continues.
                        If r.bal = 0 Then
                            labError.Text = "Insufficient funds.   " & LidS.ToString
                            Application.DoEvents()
                            Exit Sub
                        End If

                        lstVenues.Items(srcRow).SubItems(6).Text = r.bal.ToString

                        ' The same amount is passed negated for the source and positive for the
                        ' destination, together with each side's account type and the reason text.
                        r = wsx.transferFunds(LidS, -CashTransfer, nat1, LidD, CashTransfer, nat2, txtReason.Text)
                        ' Either the local or the US result reporting "success" counts as
                        ' completed.
                        If r.exm = "success" Or r.exmUS = "success" Then
                            labComplete.Text = "COMPLETED"
                            labError.Text = Nothing
                        Else
                            labComplete.Text = Nothing
                            labError.Text = r.exm
                            Application.DoEvents()
                            Exit Sub
                        End If

                        r = New EVVETIX.balance
                        r = wsx.GetBalance(LidS)
                        ' The account type picks which cell is refreshed: "" updates bal in column
                        ' 6, "US" updates balUS in column 9.
                        If nat1 = "" Then
                            lstVenues.Items(srcRow).SubItems(6).Text = r.bal.ToString
                        Else
                            lstVenues.Items(srcRow).SubItems(9).Text = r.balUS.ToString
                        End If

                        r = New EVVETIX.balance
                        r = wsx.GetBalance(LidD)
                        If nat2 = "" Then
                            lstVenues.Items(dstRow).SubItems(6).Text = r.bal.ToString
                        Else
                            lstVenues.Items(dstRow).SubItems(9).Text = r.balUS.ToString
                        End If

                        ' Shows the destination's status fields, since r now holds the last
                        ' GetBalance result.
                        labError.Text = r.exm & "-US=" & r.exmUS
                    End If

                    Application.DoEvents()
                End If
            End If
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub displayBalances()
        ' No balances are fetched for these two community codes; only the sound is played.
        If cmy = "EOT" Or cmy = "PYDG" Then
            PlaySimpleSound()
            Exit Sub
        End If

        labError.Text = Nothing
        Dim total As Double = 0
        Dim totalUS As Double = 0

        Dim wl As New EVVETIX.balanceComs
        Dim grp As String = ""
        ' With no group selected, an empty group name is passed, so the request covers the whole
        ' organization.
        If lstGrp.SelectedItems.Count > 0 Then
            grp = cx.org(od).grp(gd).grp
        Else
            grp = ""
        End If
        DraviNiaMain.showWaiting("COLLECTING DATA PLEASE WAIT..")

        lstVenues.Items.Clear()
        Application.DoEvents()

        Try
            ' Any exception from the service is shown as the server being unreachable, and the
            ' list stays empty.
            wl = wsx.GetBalanceComs(0, cx.org(od).org, grp)
        Catch ex As Exception
            DraviNiaMain.showWaiting("")
            labError.Text = "PGI SERVER UNREACHABLE"
            Exit Sub
        End Try

        Dim lvi As System.Windows.Forms.ListViewItem
        lstVenues.BeginUpdate()

        ' Columns: 0 lid, 1 org, 2 grp, 3 ven, 4 acc, 5 pin, 6 bal, 7 accUS, 8 pinUS, 9 balUS, 10
        ' exm and exmUS; the click and transfer code rely on these positions.
        For n As Integer = 0 To wl.cnt - 1
            lvi = New System.Windows.Forms.ListViewItem
            lvi.Text = wl.venue(n).lid
            lvi.SubItems.Add(wl.venue(n).org)
            lvi.SubItems.Add(wl.venue(n).grp)
            lvi.SubItems.Add(wl.venue(n).ven)
            lvi.SubItems.Add(wl.venue(n).acc)
            lvi.SubItems.Add(wl.venue(n).pin)
            lvi.SubItems.Add(wl.venue(n).bal)
            lvi.SubItems.Add(wl.venue(n).accUS)
            lvi.SubItems.Add(wl.venue(n).pinUS)
            lvi.SubItems.Add(wl.venue(n).balUS)
            lvi.SubItems.Add(wl.venue(n).exm & "," & wl.venue(n).exmUS)

            lvi.SubItems.Item(4).BackColor = Color.LightSteelBlue
            lvi.SubItems.Item(7).BackColor = Color.LightBlue
            ' Needed so the per-cell colors on the two account columns show instead of the row
            ' style.
            lvi.UseItemStyleForSubItems = False

            lstVenues.Items.Add(lvi)

            Dim v As Double
            ' Balances that do not parse as numbers are left out of the totals rather than causing
            ' an error.
            If Double.TryParse(wl.venue(n).bal, v) Then total = total + v
            If Double.TryParse(wl.venue(n).balUS, v) Then totalUS = totalUS + v
        Next

        lstVenues.EndUpdate()
        DraviNiaMain.showWaiting("")
        labGtotal.Text = total.ToString("0.00") & " " & xc
        ' Both totals use the same symbol xc.
        labUSTotal.Text = totalUS.ToString("0.00") & " " & xc
        labError.Text = ""

        Application.DoEvents()
    End Sub

    Private Sub txtCashTransfer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashTransfer.TextChanged
        ' TryParse uses the current culture and sets CashTransfer to 0 on failure.
        Double.TryParse(txtCashTransfer.Text.ToString, CashTransfer)
    End Sub

    Private Sub btnDisplayBalances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayBalances.Click
        displayBalances()
    End Sub

    Private Sub lstOrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOrg.Click
        If lstOrg.SelectedItems.Count > 0 Then
            ' od is used both for cy.org and for cx.org, so the two collections have to share the
            ' same order.
            od = lstOrg.SelectedIndex
            gd = -1

            If ReportMode = 0 Then
                xc = cy.org(od).ext
            ElseIf ReportMode = 1 Then
                xc = cy.org(od).exc
            ElseIf ReportMode = 2 Then
                xc = "$"
            End If
            xz = cy.org(od).exz
            xr = cy.org(od).exr

            ' Changing organization clears the amount so a transfer cannot carry over an earlier
            ' figure.
            txtCashTransfer.Text = Nothing
            CashTransfer = 0

            labCurrency.Text = xc
            orgName = cy.org(od).org

            lstGrp.Items.Clear()
            For Each g As EVVETIX.grpinfo In cx.org(od).grp
                If Not g Is Nothing Then
                    lstGrp.Items.Add(g.grp)
                End If
            Next
        End If
    End Sub

    Private Sub lstGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGrp.Click
        If lstGrp.SelectedItems.Count > 0 Then
            gd = lstGrp.SelectedIndex
            grpName = cy.org(od).grp(gd).grp
        End If
    End Sub

    Private Sub btnPrintTransfers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintTransfers.Click
        ' The calendar dialog supplies the start and end dates; empty org and group names are
        ' passed when nothing is selected.
        If cal.ShowDialog(Me) = DialogResult.OK Then
            labError.Text = Nothing

            Dim xs As String = ""
            Dim o As String = ""
            Dim g As String = ""

            If od > -1 Then
                o = cy.org(od).org
                If gd > -1 Then
                    g = cy.org(od).grp(gd).grp
                End If
            End If

            pnt = New PrintReport
            xs = pnt.displayTransfers(0, o, g, cal.sDate, cal.eDate)
            DraviNiaMain.showWaiting(xs.ToUpper)
            ' The result message stays up for two seconds, and the form is unresponsive during the
            ' sleep because it runs on the UI thread.
            Thread.Sleep(2000)
            DraviNiaMain.showWaiting("")
            labError.Text = xs.ToUpper
        End If
    End Sub

    Private Sub lstVenues_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstVenues.MouseClick
        If lstVenues.SelectedItems.Count > 0 Then
            ' Hit-testing finds the clicked cell, because the account type depends on the column
            ' that was clicked, not only on the row.
            Dim h As ListViewHitTestInfo = lstVenues.HitTest(e.X, e.Y)
            Dim idx As Integer = 0

            labError.Text = Nothing
            ' Clicks work in turns: the first sets the destination, the second the source, and any
            ' click after a source exists clears both and starts again.
            If LidS > 0 Then
                LidS = 0
                LidD = 0
                labS.Text = ""
                labD.Text = ""
                venS = ""
                venD = ""
                dstRow = -1
                srcRow = -1
                nat1 = "*"
                nat2 = "*"
            End If

            If LidD = 0 Then
                labComplete.Text = ""
                If Not h.Item Is Nothing Then
                    ' Only column 4 (local account) and column 7 (US account) are accepted; a
                    ' click on any other column selects nothing.
                    idx = h.Item.SubItems.IndexOf(h.SubItem)

                    dstRow = lstVenues.SelectedItems(0).Index
                    If lstVenues.SelectedItems(0).SubItems.Count > 0 Then
                        If idx = 4 Or idx = 7 Then
                            If idx = 4 Then
                                ' The account type is set before the empty-cell check, so a click
                                ' on an empty account cell still changes nat2 even though LidD
                                ' stays 0.
                                nat2 = ""
                            End If
                            If idx = 7 Then
                                nat2 = "US"
                            End If

                            If Not String.IsNullOrEmpty(lstVenues.SelectedItems(0).SubItems(idx).Text) Then
                                ' Long.Parse throws if column 0 of the row is not numeric.
                                LidD = Long.Parse(lstVenues.SelectedItems(0).SubItems(0).Text)
                                labD.Text = lstVenues.SelectedItems(0).SubItems(idx).Text
                                venD = lstVenues.SelectedItems(0).SubItems(3).Text
                                ' The destination cell is marked light green; the source cell is
                                ' marked light sea green.
                                lstVenues.SelectedItems(0).SubItems(idx).BackColor = Color.LightGreen
                                lstVenues.SelectedItems(0).UseItemStyleForSubItems = False
                            End If
                        End If
                    End If
                End If
            Else
                If Not h.Item Is Nothing Then
                    idx = h.Item.SubItems.IndexOf(h.SubItem)

                    If lstVenues.SelectedItems(0).SubItems.Count > 0 Then
                        srcRow = lstVenues.SelectedItems(0).Index
                        If idx = 4 Or idx = 7 Then
                            If idx = 4 Then
                                nat1 = ""
                            End If
                            If idx = 7 Then
                                nat1 = "US"
                            End If

                            If Not String.IsNullOrEmpty(lstVenues.SelectedItems(0).SubItems(idx).Text) Then
                                ' Setting LidS completes the pair, so the next click will reset
                                ' the selection.
                                LidS = Long.Parse(lstVenues.SelectedItems(0).SubItems(0).Text)
                                labS.Text = lstVenues.SelectedItems(0).SubItems(idx).Text
                                venS = lstVenues.SelectedItems(0).SubItems(3).Text
                                lstVenues.SelectedItems(0).SubItems(idx).BackColor = Color.LightSeaGreen
                                lstVenues.SelectedItems(0).UseItemStyleForSubItems = False
                            End If
                        End If
                    End If
                End If
            End If
            Application.DoEvents()
        End If
    End Sub

    Private Sub btnGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup.Click
        ' Clears only the group index, so displayBalances then asks for the whole organization.
        gd = -1
        lstGrp.SelectedIndex = -1
    End Sub

    Private Sub btnOrganization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrganization.Click
        ' Resets the organization index only; the group list and gd are left as they were.
        od = -1
        lstOrg.SelectedIndex = -1
    End Sub
End Class
