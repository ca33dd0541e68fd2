Imports System.Data
Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Tests open OblanixForm from the main window with a Ctrl-hover over venue Sample0. They check its
''' tracks grid, the flag reset and the date summary, and read or seed the database directly through
''' Sql.
''' </summary>
Public Class OblanixTests
    ''' <summary>Logs in to SEW and hovers over venue Sample0, first without Ctrl (nothing opens), then holding Ctrl.</summary>
    Private Function Open() As OblanixForm
        Dim f = Main("SEW", "sew")
        Pick(f.lstOrg, "SEWORG") : Pick(f.lstGrp, "STOCKHOLM") : Pick(f.lstVen, "Sample0")
        Dim hover = New ListViewItemMouseHoverEventArgs(f.lstVen.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Sample0"))
        ' The count is taken before the plain hover so the next assert can show that the hover
        ' without Ctrl opened no new OblanixForm.
        Dim n = Application.OpenForms.OfType(Of OblanixForm).Count
        Raise(f.lstVen, "ItemMouseHover", hover)
        Assert.Equal(n, Application.OpenForms.OfType(Of OblanixForm).Count)
        ' Mono's X11 driver reads Control.ModifierKeys from its key state table: press Ctrl there.
        Dim kb = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim keys As Byte() = kb.GetType().GetField("key_state_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kb)
        ' Marks Ctrl as held. The Finally block resets the entry even if the hover throws, so Ctrl
        ' never stays held for later tests.
        keys(&H11) = &H80
        Try
            Raise(f.lstVen, "ItemMouseHover", hover)
        Finally
            keys(&H11) = 0
        End Try
        ' The Ctrl-hover opened one more form, and the last one in OpenForms is taken as that
        ' form.
        Return Application.OpenForms.OfType(Of OblanixForm).Last()
    End Function

    ''' <summary>Runs parameterized SQL (@p0, @p1 ...) on the program's own cmysew connection.</summary>
    Private Function Sql(q As String, ParamArray p() As Object) As DataTable
        ' Uses the program's own connection string, so the test reads and writes the same database
        ' as the form.
        Using a As New MySqlDataAdapter(q, DraviNia.My.MySettings.Default.cmysewConnectionString)
            ' Parameters are bound by position: p(0) to @p0, p(1) to @p1, and so on.
            For i = 0 To p.Length - 1 : a.SelectCommand.Parameters.AddWithValue("@p" & i, p(i)) : Next
            Dim t As New DataTable
            a.Fill(t)
            Return t
        End Using
    End Function

    <Fact> Public Sub TracksListEachHubTrackWithItsDatabaseRowAndACellClickFillsTid()
        Using o = Open()
            o.btnTracks.PerformClick()
            ' Each row except the new-row placeholder becomes one string of its cell values joined
            ' by spaces, kept in grid order.
            Dim rows = o.dgvCoupons.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
            Assert.Equal({"RIV Riverside Downs 3 8", "OAK Oakfield Park 2 7", "HBD Harbour Dogs 1 12"}, rows)
            ' Row 2 (HBD) is made current before its click is raised, and the handler copies that
            ' row's tid into txtTid.
            o.dgvCoupons.CurrentCell = o.dgvCoupons(0, 2)
            Raise(o.dgvCoupons, "CellContentClick", New DataGridViewCellEventArgs(0, 2))
            Assert.Equal("HBD", o.txtTid.Text)
        End Using
    End Sub

    <Fact> Public Sub SetFlagReopensOnlyThatDaysSettledTicketsOfTheTidAndLogsAFailedUpdate()
        ' Removes rows and the trigger left by an earlier run, so the inserts don't collide and
        ' the log check sees only this run.
        Sql("DELETE FROM transactions WHERE tid IN ('T5X','T5Y'); DELETE FROM wslog WHERE status LIKE 'T5X%'; DROP TRIGGER IF EXISTS t5x_refuse")
        ' The one way to make the UPDATE fail without touching src: a trigger that refuses one test serial.
        Sql("CREATE TRIGGER t5x_refuse BEFORE UPDATE ON transactions FOR EACH ROW IF NEW.ser='T5X-REFUSED' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT='T5X REFUSED'; END IF")
        Try
            For Each r In {"T5X-WON T5X 2030-01-10 1 3 Won", "T5X-LOST T5X 2030-01-10 1 3 Lost", "T5X-REFUSED T5X 2030-01-10 1 3 Won", "T5X-CANCEL T5X 2030-01-10 1 3 Cancel",
                           "T5X-DAYBEFORE T5X 2030-01-09 1 3 Won", "T5X-ACTIVE T5X 2030-01-10 1 1 Active", "T5X-TOT0 T5X 2030-01-10 0 3 Won", "T5Y-WON T5Y 2030-01-10 1 3 Won"}
                ' Each seed string splits on spaces into ser, tid, dat, tot, flg and sts, bound to
                ' @p0..@p5, with lid and amt fixed.
                Sql("INSERT INTO transactions (ser,tid,dat,tot,flg,sts,lid,amt) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,4001,5)", r.Split(" "c))
            Next
            Using o = Open()
                o.txtTid.Text = "T5X" : o.dtpSettleDate.Value = #1/10/2030#
                Answer(AddressOf Ok)
                o.btnSetFlgs.PerformClick()
            End Using
            Dim rows = Sql("SELECT ser,sts,flg FROM transactions WHERE tid IN ('T5X','T5Y') ORDER BY ser").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(2))
            ' Only T5X tickets of 2030-01-10 with tot 1, flag 3 and status Won or Lost go back to
            ' Active/1. The trigger keeps T5X-REFUSED at Won 3, and the earlier day, Cancel, tot 0
            ' and tid T5Y are left untouched.
            Assert.Equal({"T5X-ACTIVE Active 1", "T5X-CANCEL Cancel 3", "T5X-DAYBEFORE Won 3", "T5X-LOST Active 1", "T5X-REFUSED Won 3", "T5X-TOT0 Won 3", "T5X-WON Active 1", "T5Y-WON Won 3"}, rows)
            Dim log = Sql("SELECT activity,unit FROM wslog WHERE status='T5X-REFUSED'").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))
            ' The refused UPDATE is logged in wslog with the ser as status and the trigger's
            ' message after ex:-.
            Assert.Equal({"OblanixResetFlags UPDATE transactions:ex:-T5X REFUSED"}, log)
        Finally
            ' Dropping the trigger in Finally stops it from refusing updates in later tests when
            ' an assert fails.
            Sql("DROP TRIGGER IF EXISTS t5x_refuse; DELETE FROM transactions WHERE tid IN ('T5X','T5Y'); DELETE FROM wslog WHERE status LIKE 'T5X%'")
        End Try
    End Sub

    <Fact> Public Sub SummaryPreviewsTheOblanixDateSummaryOfTheDatesPicked()
        Using o = Open()
            Dim seen As String = ""
            ' The picker is answered with today to today. The next window's type name is recorded
            ' and the window closed, so the click returns.
            Answer(Dates(Date.Today, Date.Today), Sub(f)
                                                      seen = f.GetType().Name
                                                      f.Close()
                                                  End Sub)
            o.btnOblanixDateSummary.PerformClick()
            Assert.Equal("PrintPreviewDialog", seen)
            ' The DateSummary held in the private pnt field is read by reflection, and its trx
            ' should hold one row for today with amount 40.
            Dim pnt = o.GetType().GetField("pnt", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
            Dim cs As EVVETIX.DateSummary = pnt.GetType().GetField("cs", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pnt)
            Assert.Equal({Date.Today.ToString("yyyy-MM-dd") & " 40"}, cs.trx.Select(Function(r) r.dat & " " & r.amt))
        End Using
    End Sub
End Class
