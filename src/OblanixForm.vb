' A Windows form that shows track rows in a grid, resets flags on one tid's transactions for a
' chosen date, runs a date-range report, and prints the oblanix grid. Reads go through
' GetDataSetCmy and writes go through SqlCmy. Both build their own MySQL connection from the
' stored connection string, and EnLog writes its log rows through SqlCmy. Clicking a coupons grid
' cell copies its value into txtTid, which the flag reset then uses as @tid together with the
' settle date picker. Print and Preview assign a new PrintDocument to the WithEvents field pd so
' that pd_PrintPage draws each page, and CurrRow carries the row position between page calls.
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Drawing


Public Class OblanixForm
    ''' <summary>
    ''' The connection string is read once per form instance and is shared by SqlCmy and
    ''' GetDataSetCmy.
    ''' </summary>
    Private SqlCnCmy As String = My.Settings.cmysewConnectionString
    Private balATG As Double
    Private pnt As PrintReport
    ''' <summary>
    ''' WithEvents is what binds pd_PrintPage to whichever PrintDocument is currently assigned here.
    ''' </summary>
    Protected WithEvents pd As PrintDocument
    ''' <summary>
    ''' Holds the first row index for the next PrintPage call, so it survives across the pages of
    ''' one print job.
    ''' </summary>
    Protected CurrRow As Integer = 0


    Private Sub btnOblanixPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnOblanixPrint.Click

    End Sub

    ''' <summary>
    ''' Any exception from creating or sending the document is caught and dropped, so the caller
    ''' gets no result or error.
    ''' </summary>
    Public Sub Print()
        Try
            pd = New PrintDocument
            pd.DocumentName = "Print of " & dgvOblanix.Name
            pd.Print()
        Catch

        End Try
    End Sub

    Private Sub Preview()
        Try
            pd = New PrintDocument
            pd.DocumentName = "Print of " & dgvOblanix.Name
            ' The preview dialog renders the pages by raising pd's PrintPage event, the same way a
            ' real print does.
            Dim pp As New PrintPreviewDialog
            pp.Document = pd
            pp.ShowDialog()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Lays out the headers left to right by the grid column widths. With widths 100 and 80, RowPos
    ''' becomes 0 and 100. With a header height of 20, the rule is drawn at y=31 and rows start at
    ''' y=32, each advancing by 21.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Try
            Dim g As Graphics = e.Graphics

            Dim m As Integer = 0

            Dim fnt As Font = dgvOblanix.Font
            Dim br As Brush = Brushes.Black

            ' set some initial values
            Dim TopM As Integer = 0

            Dim MaxRowHeight As Integer = 0

            Dim gap As Integer = 1

            ' A VB array bound is the upper index, so these arrays hold Columns.Count+1 slots, and
            ' the last one stays unused.
            Dim RowPos(dgvOblanix.Columns.Count) As Integer
            Dim RowWidth(dgvOblanix.Columns.Count) As Integer

            Dim intCount As Integer = 0
            Dim rect As RectangleF

            Dim c As DataGridViewColumn
            'add code now for columns
            e.HasMorePages = False

            'set our top
            TopM = 10

            For Each c In dgvOblanix.Columns
                'measure string for height
                MaxRowHeight = Math.Max(MaxRowHeight, g.MeasureString(c.HeaderText, fnt, c.Width).Height)
                RowPos(intCount) = m
                RowWidth(intCount) = c.Width

                'next, print header text
                rect = New RectangleF(RowPos(intCount), TopM, RowWidth(intCount), MaxRowHeight)
                g.DrawString(c.HeaderText, fnt, br, rect)
                m += c.Width
                intCount += 1
            Next

            'now increment top to allow for heading
            TopM += (MaxRowHeight + gap)

            ' add a line to demark heading rows
            g.DrawLine(Pens.Black, 0, TopM, e.PageBounds.Width, TopM)

            'increment top
            TopM += gap

            ' now set out loop for rows of information
            ' note that the for loop is set to the rows count of the grid
            ' note that the end is not the last row but the last row that can fit on a page, so an if statement is added to decide that
            For ctr As Integer = CurrRow To dgvOblanix.Rows.Count - 1
                ' Reserves two header heights of space below the current position. If the next row
                ' would cross the page height, the page ends here.
                If (TopM + MaxRowHeight + MaxRowHeight > e.PageBounds.Height) Then
                    ' The next PrintPage call starts its loop from this stored index.
                    CurrRow = ctr - 1
                    e.HasMorePages = True
                    Exit For
                Else
                    m = 0
                    TopM += (MaxRowHeight + gap)
                End If
            Next

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Returns an AccPin for the lid. If several pinmap rows match, the last one wins. With no
    ''' rows, only exm is set, and a failure puts the exception message into exm instead of
    ''' throwing.
    ''' </summary>
    Private Function getAccountPin(lid As Int64) As AccPin
        Dim drw As DataRow
        Dim q As String
        Dim ds As New DataSet
        Dim pns As New AccPin

        Try
            q = "SELECT pin,acc FROM pinmap WHERE lid=" & lid.ToString
            ds = GetDataSetCmy(q)
            If ds.Tables(0).Rows.Count > 0 Then
                For Each drw In ds.Tables(0).Rows
                    pns.pin = drw("pin")
                    pns.acc = drw("acc")
                Next
            Else
                pns.exm = ""
            End If
        Catch ex As Exception
            pns.exm = ex.Message
        End Try

        Return pns
    End Function


    ''' <summary>
    ''' Fills LidInfo from the terminals row for the lid. The last matching row wins, and with no
    ''' rows the new LidInfo is returned as it was created.
    ''' </summary>
    Private Function getLidInfo(l As Int64) As LidInfo

        Dim drw As DataRow
        Dim ds As New DataSet
        Dim lid As New LidInfo
        Dim pns As New AccPin
        Dim csh As String = cmy

        ds = GetDataSetCmy("SELECT * FROM terminals WHERE lid=" & l.ToString)

        If ds.Tables(0).Rows.Count > 0 Then

            For Each drw In ds.Tables(0).Rows
                lid.lid = drw("lid")
                lid.org = drw("org").ToString
                lid.grp = drw("grp").ToString
                lid.ven = drw("ven").ToString
                lid.cid = drw("cid")
                lid.acc = drw("acc").ToString
                lid.pin = drw("pin").ToString
                lid.typ = drw("typ").ToString
            Next
            ' The acc and pin read from terminals are replaced by the values from pinmap.
            pns = getAccountPin(lid.lid)
            lid.acc = pns.acc
            lid.pin = pns.pin
        End If

        Return lid
    End Function

    ''' <summary>
    ''' Runs a non-query and reports the outcome as a string, either "success" or "ex:-" plus the
    ''' message. Callers compare the result against "success" rather than catching exceptions.
    ''' </summary>
    Private Function SqlCmy(q As String, ParamArray prms() As MySqlParameter) As String
        Dim sqcn As New MySql.Data.MySqlClient.MySqlConnection
        Dim sqcm As New MySql.Data.MySqlClient.MySqlCommand

        Dim xc As String

        Try
            sqcn.ConnectionString = SqlCnCmy
            sqcn.Open()

            sqcm.Connection = sqcn
            sqcm.CommandType = CommandType.Text
            sqcm.CommandText = q
            sqcm.Parameters.AddRange(prms)
            sqcm.ExecuteNonQuery()

            Return "success"

        Catch wx As Exception
            xc = "ex:-" & wx.Message

            Return xc
        Finally

            ' Runs on both return paths, so the connection is closed even after a failed command.
            sqcm.Dispose()
            sqcn.Close()
            sqcn.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Unlike SqlCmy, this helper has no Try, so query errors reach the caller. Fill opens the
    ''' closed connection itself and closes it again afterward.
    ''' </summary>
    Private Function GetDataSetCmy(q As String, ParamArray prms() As MySqlParameter) As DataSet

        Dim sqcn As New MySql.Data.MySqlClient.MySqlConnection
        Dim sqcm As New MySql.Data.MySqlClient.MySqlCommand
        Dim sqda As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dstx As New DataSet

        sqcn.ConnectionString = SqlCnCmy
        sqcm.Connection = sqcn
        sqcm.CommandType = CommandType.Text
        sqda = New MySql.Data.MySqlClient.MySqlDataAdapter(q, sqcn)
        sqda.SelectCommand.Parameters.AddRange(prms)
        ' Fill adds at least one table, which callers rely on when they read Tables(0).
        sqda.Fill(dstx)
        sqcm.Dispose()
        sqcn.Dispose()

        Return dstx

    End Function

    ''' <summary>
    ''' Only the timestamp is inlined, in yyyy-MM-dd HH:mm:ss form. The activity, source and status
    ''' values go in as parameters.
    ''' </summary>
    Private Sub EnLog(cmy As String, act As String, src As String, pps As String)
        Dim q As String = "INSERT INTO wslog (dat,activity,unit,status) values ("
        q = q & " '" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'"
        q = q & ",@act"
        q = q & ",@src"
        q = q & ",@pps)"

        SqlCmy(q, New MySqlParameter("@act", act), New MySqlParameter("@src", src), New MySqlParameter("@pps", pps))
        If src.Contains("ERROR") Then
        End If

    End Sub


    ''' <summary>
    ''' For each track that GetTracks returns, this looks up the tracks table by tid and binds the
    ''' combined list to the coupons grid.
    ''' </summary>
    Private Sub btnTracks_Click(sender As System.Object, e As System.EventArgs) Handles btnTracks.Click
        Dim drw As DataRow
        Dim d As New DataSet
        Dim i As Integer
        Dim trks As List(Of tracks)
        Dim trk As New EVVETIX.Tracks

        dgvCoupons.ReadOnly = True
        ' Unbinding first lets the grid rebuild its columns for the new list.
        dgvCoupons.DataSource = Nothing
        dgvCoupons.ForeColor = Color.Black
        dgvCoupons.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

        trks = New List(Of tracks)

        trk = wsd.GetTracks(0)

        ' nts is used as the number of valid entries in trk.trk, so the loop runs from 0 to nts-1.
        For i = 0 To (trk.nts - 1)

            d = GetDataSetCmy("SELECT tid,trk,crc,rce FROM tracks WHERE tid=@tid", New MySqlParameter("@tid", trk.trk(i).tid))

            For Each drw In d.Tables(0).Rows
                trks.Add(New tracks(drw("tid"), drw("trk"), drw("crc").ToString, drw("rce").ToString))
            Next

        Next

        dgvCoupons.DataSource = trks

    End Sub

    ''' <summary>
    ''' Copies the first selected cell's value into txtTid, which btnSetFlgs_Click uses as the tid.
    ''' </summary>
    Private Sub dgvCoupons_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCoupons.CellContentClick
        Dim cll As DataGridViewCell


        If dgvCoupons.SelectedCells.Count > 0 Then
            cll = dgvCoupons.SelectedCells(0)
            txtTid.Text = cll.Value.ToString
        End If

    End Sub

    ''' <summary>
    ''' After confirmation, finds the tid's transactions on the picked date that have tot=1, flg=3
    ''' and are not cancelled. It then sets each one back to Active with flg=1, keyed by ser.
    ''' </summary>
    Private Sub btnSetFlgs_Click(sender As System.Object, e As System.EventArgs) Handles btnSetFlgs.Click
        Dim r As Boolean = qes.message(4, "RESET FLAGS", "RESET FLAGS to 1/Active")
        If r Then

            Dim sts As String = "success"
            Dim q As String = String.Empty
            Dim ds As DataSet
            Dim o As String = ""

            Dim dat As String
            Dim drw As DataRow
            Dim ex As Exception

            Dim dte As Date = dtpSettleDate.Value
            ' The date is sent as a yyyy-MM-dd string parameter to match the dat column.
            dat = dte.ToString("yyyy-MM-dd")

            Try
                q = "SELECT * FROM transactions WHERE tid=@tid AND dat=@dat AND tot=1 AND flg=3 AND sts <>'Cancel'"
                ds = New DataSet
                ds = GetDataSetCmy(q, New MySqlParameter("@tid", txtTid.Text), New MySqlParameter("@dat", dat))

                For Each drw In ds.Tables(0).Rows

                    o = drw("ser")
                    q = "UPDATE transactions SET sts='Active',flg=1 WHERE tid=@tid AND dat=@dat AND tot=1 AND ser=@ser"

                    sts = SqlCmy(q.ToString, New MySqlParameter("@tid", txtTid.Text), New MySqlParameter("@dat", dat), New MySqlParameter("@ser", o))
                    ' A failed update is logged with its ser, and the loop continues with the
                    ' remaining rows.
                    If sts <> "success" Then EnLog(cmy, "OblanixResetFlags", "UPDATE transactions:" & sts, o)
                Next

            Catch ex

                ' o still holds the ser of the last row reached, which places the failure within
                ' the batch.
                EnLog(cmy, "OblanixResetFlags:", "ERROR:" & ex.Message, o)

            End Try
        End If
    End Sub
    Private Sub btnOblanixDateSummary_Click(sender As System.Object, e As System.EventArgs) Handles btnOblanixDateSummary.Click

        ' The dialog's start and end dates are copied before the report is printed. The shared
        ' dates are reset only after printing finishes.
        Dim r = cal.ShowDialog(Me)
        If r = DialogResult.OK Then
            pnt = New PrintReport
            sDt = cal.sDate
            eDt = cal.eDate
            pnt.PrintOblanixTransactionDate()
            DraviNiaMain.resetStartEndDate()
        End If

    End Sub
End Class
