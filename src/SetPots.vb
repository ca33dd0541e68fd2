''' <summary>
''' Shows a list of tracks beside a jackpot table and lets the user drag a track onto a grid row,
''' stamp one date on every row, and send the edited table back through wsd.putJackpot. The load
''' handler places the form, fills lstTracks from wsd.GetTracks, then binds and styles the "jackpot"
''' table in dGrid. The date and put buttons use ds, so they depend on the load having filled it.
''' Pressing and dragging on lblHeader or moveImage moves the window, and clicking moveImage closes
''' it.
''' </summary>
Public Class SetPots

    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' Set only by a left-button press on the header or image. MouseMove moves the form only while
    ''' it is true.
    ''' </summary>
    Private blnMoving As Boolean = False
    ''' <summary>
    ''' Cursor position inside the pressed control at press time. MouseMove compares against it, so
    ''' the form shifts by the cursor's movement since the press.
    ''' </summary>
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim CP As CreateParams = MyBase.CreateParams
            ' The Or keeps the base styles and adds the drop-shadow bit.
            CP.ClassStyle = CP.ClassStyle Or CS_DROPSHADOW
            Return CP
        End Get
    End Property

    Private Sub SetPots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Location = New Point(600, 90)
        setList()

    End Sub

    Private Sub setList()
        Dim lsti As ListViewItem
        tk = wsd.GetTracks("0")
        For i As Integer = 0 To tk.nts - 1
            ' Skips IDs starting with "0", names containing "SOCCER" in any letter case, and rows
            ' whose spt is "G".
            If Not tk.trk(i).tid.StartsWith("0") And tk.trk(i).trk.ToUpper.IndexOf("SOCCER") < 0 And tk.trk(i).spt <> "G" Then
                lsti = New ListViewItem
                lsti.Text = tk.trk(i).tid
                lsti.SubItems.Add(tk.trk(i).trk)
                lstTracks.Items.Add(lsti)
            End If
        Next
        ds = New DataSet
        ds = wsd.getJackpot()
        ' Styling runs only when the table has rows. Columns are addressed by position, so the
        ' table needs at least six columns.
        If ds.Tables("jackpot").Rows.Count > 0 Then
            dGrid.DataSource = ds.Tables("jackpot")
            Dim dc As DataGridViewColumn
            dGrid.Columns(0).Visible = False
            dGrid.Font = New Font("Arial", 10, FontStyle.Bold)
            ' Columns 1 to 5 get fixed widths and a black background. Columns 3 to 5 are also
            ' centred.
            For j As Integer = 1 To 5
                dc = dGrid.Columns(j)
                Select Case j
                    Case 1
                        dc.Width = 35
                    Case 2
                        dc.Width = 90
                    Case 3
                        dc.Width = 35
                        dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Case 4
                        dc.Width = 50
                        dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Case 5
                        dc.Width = 35
                        dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End Select
                dc.DefaultCellStyle.BackColor = Color.Black
                dc.DefaultCellStyle.ForeColor = Color.WhiteSmoke
            Next
        End If
    End Sub

    Private Sub lstTracks_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lstTracks.ItemDrag
        ' Drags the first selected item's Text, the track ID shown in the list, as plain text.
        lstTracks.DoDragDrop(lstTracks.SelectedItems(0).Text, DragDropEffects.Copy)
    End Sub

    Private Sub dGrid_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dGrid.DragEnter
        ' Accepting the drag as Copy is what allows DragDrop to fire on the grid.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub dGrid_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dGrid.DragDrop
        Dim hti As DataGridView.HitTestInfo
        Dim dgPt As Point
        ' Drop coordinates are in screen space, so they are converted before the hit test. A drop
        ' outside any row gives RowIndex -1 and is ignored.
        dgPt = dGrid.PointToClient(New Point(e.X, e.Y))
        hti = dGrid.HitTest(dgPt.X, dgPt.Y)
        If hti.RowIndex <> -1 Then
            ' Writes to the fifth cell. Because the grid is bound to the table, this updates the
            ' DataRow that putJackpot later sends.
            dGrid.Rows(hti.RowIndex).Cells(4).Value = e.Data.GetData(DataFormats.Text)
        End If
    End Sub

    Private Sub btnDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDate.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Parses sDt after the dialog returns OK and writes it into every row's "dat" as
            ' yyyy-MM-dd.
            Dim jdt As Date = Date.Parse(sDt)
            For Each r As DataRow In ds.Tables("jackpot").Rows
                r("dat") = jdt.ToString("yyyy-MM-dd")
            Next
        End If
    End Sub

    Private Sub btnPut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPut.Click
        ' Sends the whole DataSet, including values from drops and the date button.
        Dim s As String = wsd.putJackpot(ds)
    End Sub

    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveImage.MouseUp, lblHeader.MouseUp
        If e.Button = MouseButtons.Left Then blnMoving = False
    End Sub

    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveImage.MouseDown, lblHeader.MouseDown
        If e.Button = MouseButtons.Left Then
            blnMoving = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveImage.MouseMove, lblHeader.MouseMove
        If (e.Button = MouseButtons.Left) Then
            If (blnMoving) Then
                Dim tmp As New Point
                ' New position is the old position plus the cursor's offset from the press point.
                ' For example, a press at X=10 followed by a move to X=14 shifts the form 4 pixels
                ' right.
                tmp.X = Location.X + (e.X - MouseDownX)
                tmp.Y = Location.Y + (e.Y - MouseDownY)
                Location = tmp
            End If
        End If
    End Sub

    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        Me.Close()
    End Sub
    
    ''' <summary>
    ''' Filled at load and bound to dGrid. The date and put handlers read the same instance.
    ''' </summary>
    Dim ds As DataSet
    Dim tk As New EVVETIX.Tracks
   
End Class
