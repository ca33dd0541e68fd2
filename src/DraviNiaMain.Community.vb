Imports System.IO
Imports System.Math
Imports System.Data.SqlClient


Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once a second, as set in DraviNiaMain_Load. A missing idle time changes nothing. Above
    ''' 60 seconds the idle time is shown, and past idleSec minutes the AFC community is logged in
    ''' again and its selections reapplied.
    ''' </summary>
    Private Sub InactivityTimer_Tick(sender As Object, e As EventArgs) Handles InactivityTimer.Tick
        Dim dt = _inactiveTimeRetriever.GetInactiveTime()
        ' When no idle time can be read, the empty branch leaves the label and timer as they are,
        ' and only DoEvents runs.
        If Not dt.HasValue Then
        ElseIf dt.Value.TotalSeconds > 60 Then
            labInactive.Text = String.Format("Inactive for {0}s", CInt(dt.Value.TotalSeconds))
            ' idleSec is in minutes and comes from the matched organization's first group in
            ' GetCmy. For example, an idleSec of 5 triggers the re-login after 300 seconds.
            If dt.Value.TotalSeconds > (idleSec * 60) Then
                ' The timer is stopped so the Tick handler cannot fire again while the modal login
                ' prompt in GetCmy is pumping messages.
                InactivityTimer.Stop()
                If cmy = "AFC" Then
                    GetCmy()
                    SelectOrganization()
                    SelectGroup()
                End If
                InactivityTimer.Start()
            End If
        Else
            ' Activity within the last minute restarts the timer's interval and clears the idle
            ' text.
            InactivityTimer.Stop()
            InactivityTimer.Start()
            labInactive.Text = Nothing
        End If

        Application.DoEvents()
    End Sub

    Private Sub DraviNiaMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The idle-time reader must exist before the timer starts, because each tick calls it.
        _inactiveTimeRetriever = New cIdleTime

        InactivityTimer.Interval = 1000
        InactivityTimer.Start()


        Dim w, h As Integer

        Softgroup.NetResize.License.LicenseName = "<license-name>"

        ' Enter a licensed license key
        Softgroup.NetResize.License.LicenseUser = "<license-user>"

        ' Enter a licensed user
        Softgroup.NetResize.License.LicenseKey = "<license-key>"

        ' Enter a valid License 


        w = Screen.PrimaryScreen.Bounds.Width - 300
        ' The form's minimum size is the primary screen less 300 pixels each way, so a 1920 by
        ' 1080 screen gives 1620 by 780.
        h = Screen.PrimaryScreen.Bounds.Height - 300

        NetResize1.MinimumSize = New Size(w, h)


        InLocale = True


        ' Empty selections matter here, because report and update methods test org and grp against
        ' "" before they run.
        org = ""
        grp = ""
        ven = ""

        ' The Images subfolder is created only together with a missing pdfPath folder.
        If Not Directory.Exists(pdfPath) Then
            Directory.CreateDirectory(pdfPath)

            Directory.CreateDirectory(pdfPath & "\Images")

        End If


        ' The helper forms are built once here. qes must exist before GetCmy, whose login prompt
        ' and confirmations go through it.
        wgm = New waitngForm("")

        mfm = New formTellerLogin

        epw = New passwords

        rat = New ResetTerminals

        exp = New exportFile

        qes = New Question

        ' GetCmy returns only after a login succeeds, fails with an exception, or is cancelled,
        ' and a cancel closes the form.
        GetCmy()

        If cmy = "SEW" Then
            chkOblanix.Visible = True
            chkGTtote.Visible = True
        End If

        ' The results group is placed over the edit group, three pixels higher, so the two share
        ' the same area.
        grpResults.Location = New Point(grpEdit.Location.X, grpEdit.Location.Y - 3)

    End Sub


    ''' <summary>
    ''' Settings are saved on a normal close. Every process whose main window title contains
    ''' "reader" (case-sensitive) is then asked to close its main window.
    ''' </summary>
    Private Sub DraviNiaMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        Dim processes() As Process = Process.GetProcesses
        For Each p As Process In processes
            If p.MainWindowTitle.Contains("reader") Then
                p.CloseMainWindow()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills lstWPS and lstExotics from one race result. rac is the race number, and e is a serial
    ''' shown in the caption. Entries 0 to 4 of rs.res are the win/place/show rows, and entries from
    ''' 5 up to nre-1 are exotics. Any indexing failure is caught and shown as an error.
    ''' </summary>
    Private Sub DisplayAresult(ByVal rs As EVVETIX.RaceResult, ByVal rac As Integer, ByVal e As String)

        Dim wpx As Integer = 0
        Dim dol As String = String.Empty
        Dim win As String = String.Empty
        Dim plc As String = String.Empty
        Dim shw As String = String.Empty



        Try
            If rac = 0 Then
                grpResults.Visible = False
                displayErrorMessage("Selected race is 0")
                Exit Sub
            End If

            ' rs.rac is taken as the highest race number the result covers.
            If rac > rs.rac Then
                grpResults.Visible = False
                displayErrorMessage("Selected race is greater than the number of results")
                Exit Sub
            End If

            grpResults.Visible = True

            lstWPS.Items.Clear()
            lstExotics.Items.Clear()

            ClearResult()

            ' The "SN:- " prefix is added only when a serial was passed, so GetRaceResult("")
            ' leaves the caption without it.
            If e.Length > 0 Then
                e = "SN:- " & e
            End If

            ' The track name in the caption comes from entry 1 of rs.res.
            grpResults.Text = "RESULTS     " & If(rs.res Is Nothing, "", rs.res(1).trk.ToUpper) & "   Race   " & rac.ToString & "     " & e


            ' With no entries, a single row is shown: "NO RESULT" when res is Nothing, otherwise
            ' the text held at index rac.
            If rs.nre = 0 Then

                Dim lw As New ListViewItem

                If rs.res Is Nothing Then
                    lw.Text = String.Empty
                    lw.SubItems.Add("")
                    lw.SubItems.Add("NO RESULT")
                Else
                    lw.Text = String.Empty
                    lw.SubItems.Add(rs.res(rac).txt)

                End If


                lstWPS.Items.Add(lw)

            Else

                wpx = 0

                ' The first five entries are always read here, so a result with nre above zero
                ' needs at least five of them. A "0" in a column is shown as a blank.
                For i As Integer = 0 To 4
                    If rs.res(wpx).win = "0" Then
                        win = " "
                    Else
                        win = rs.res(wpx).win

                    End If

                    If rs.res(wpx).plc = "0" Then
                        plc = " "
                    Else
                        plc = rs.res(wpx).plc
                    End If

                    If rs.res(wpx).shw = "0" Then
                        shw = " "
                    Else
                        shw = rs.res(wpx).shw

                    End If
                    Dim lw As New ListViewItem
                    lw.Text = String.Empty
                    lw.SubItems.Add(rs.res(wpx).txt & " ")
                    lw.SubItems.Add(rs.res(wpx).nam)
                    lw.SubItems.Add(win)
                    lw.SubItems.Add(plc)
                    lw.SubItems.Add(shw)
                    lstWPS.Items.Add(lw)
                    wpx += 1
                Next


                ' wpx continues from 5, so the exotic rows follow straight on from the
                ' win/place/show rows. For example, an nre of 8 adds entries 5, 6 and 7 as three
                ' exotic rows.
                For i As Integer = 5 To (rs.nre - 1)
                    Dim lw As New ListViewItem
                    lw.Text = ""
                    dol = String.Empty


                    ' A "$" goes in front of whole amounts only. "2" is shown as "$2", while
                    ' "2.00" stays as it is.
                    If rs.res(wpx).dol <> "" And Not rs.res(wpx).dol.Contains(".") Then
                        dol = "$"

                    End If


                    dol = dol & rs.res(wpx).dol
                    lw.SubItems.Add(dol)
                    lw.SubItems.Add(rs.res(wpx).tpl)
                    lw.SubItems.Add(rs.res(wpx).txt)
                    lw.SubItems.Add(rs.res(wpx).pay)


                    lstExotics.Items.Add(lw)

                    wpx += 1



                Next


            End If


        Catch ex As Exception
            displayErrorMessage(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Fetches and shows one race result. With no bet selected (stx = -1), the track id, date and
    ''' race come from the form. Otherwise they come from the selected transaction. a is passed on
    ''' as the serial for the caption.
    ''' </summary>
    Private Sub GetRaceResult(ByVal a As String)


        Dim res As New EVVETIX.RaceResult
        Dim dte As String = String.Empty

        Dim tid As String = String.Empty

        Dim rc As Integer = 0

        Try

            labError.Text = Nothing
            labResult.Text = "Awaiting result"

            If stx = -1 Then

                tid = txtTid.Text
                ' A string compared with Nothing is also equal when it is empty, so an empty track
                ' box stops the method here.
                If tid = Nothing Then
                    displayErrorMessage("SELECT TID")
                    Exit Sub
                End If


                ' When no tracks were loaded, the start date sDt is used instead of the first
                ' track's date.
                If tk.nts = 0 Then dte = sDt Else dte = tk.trk(0).dat


                rc = CInt(numRace.Value)

            Else

                tid = tx.trx(stx).tid
                dte = tx.trx(stx).dat
                rc = tx.trx(stx).rac

            End If

            res = wsd.GetRaceResult(tid, dte, rc)

            ' Only a "success" reply is displayed. Any other reply just hides the results group
            ' and leaves "Awaiting result" showing.
            If res.exm = "success" Then

                labResult.Text = String.Empty

                DisplayAresult(res, rc, a)

            Else
                grpResults.Visible = False

            End If

        Catch ex As Exception
            labResult.Text = String.Empty
            grpResults.Visible = False

            displayErrorMessage("GET RESULT FAILED " & DraviNiaMod.tid & " Race " & rac.ToString & "  " & ex.Message)
        End Try

    End Sub

    Private Sub ClearResult()

        Try
            lstWPS.Items.Clear()
            lstExotics.Items.Clear()

        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the track list from wsd.GetTracks for the current lid. The call sits outside the
    ''' Try, so its exceptions reach the caller. The caption date follows the same ATR day-first
    ''' rule as the date pickers.
    ''' </summary>
    Private Sub getTracks()

        Dim v As Int32 = 0

        lstTid.Items.Clear()


        tk = wsd.GetTracks(lid)

        Try
            ' An upper bound of -1 skips the loop when no tracks came back. An nts of 3 adds rows
            ' for indices 0 to 2.
            For v = 0 To If(tk Is Nothing, -1, tk.nts - 1)
                Dim lv As New ListViewItem
                lv.Text = tk.trk(v).tid
                lv.SubItems.Add(tk.trk(v).trk)
                lstTid.Items.Add(lv)

            Next
            If tk Is Nothing Then
                grpTracks.Text = "AVAILABLE TRACKS    " & "NONE"
            Else

                If cmy = "ATR" Then
                    grpTracks.Text = "AVAILABLE TRACKS    " & DateTime.Now.ToString("dd-MM-yyyy")
                Else
                    grpTracks.Text = "AVAILABLE TRACKS    " & DateTime.Now.ToString("yyyy-MM-dd")
                End If

            End If
        Catch ex As Exception
            displayErrorMessage("ERROR:- GETTING TRACKS LIST.!")
        End Try
    End Sub

#Region "Venue"

    ''' <summary>
    ''' Deletes the venue whose login id is in lid, after a yes/no confirmation. vdx below zero
    ''' means no venue is selected. On success, the whole community is fetched again so that the
    ''' local copy drops the venue, and the list is redrawn.
    ''' </summary>
    Private Sub DeleteVenue()
        Try

            labError.Text = Nothing

            If vdx < 0 Then
                Exit Sub
            Else

                If qes.message(4, "VENUE", "DELETE VENUE " & ven) Then
                    Dim rer As String = wsd.DeleteVenue(lid)

                    If rer = "success" Then

                        cy = wsd.GetCommunity(CmyName)
                        vdx = -1
                        DisplayVen()

                    Else
                        qes.message(3, "DELETE VENUE ERROR", rer)

                    End If

                End If
            End If


        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Lists the venues of group gdx in organization odx. An index of -1 in either raises an
    ''' exception, which is caught and shown. The login id goes in the second column, which
    ''' lstVen_Click and updateListVenues read back.
    ''' </summary>
    Sub DisplayVen()
        Dim rst As String = ""
        Try
            labError.Text = Nothing
            lstVen.Items.Clear()

            If cy.org(odx).grp(gdx).nvn > 0 Then
                For j As Integer = 0 To cy.org(odx).grp(gdx).nvn - 1
                    Dim ly As New ListViewItem
                    ly.Text = cy.org(odx).grp(gdx).ven(j).ven

                    ly.SubItems.Add(cy.org(odx).grp(gdx).ven(j).lid.ToString)
                    lstVen.Items.Add(ly)
                Next

            End If


        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try


    End Sub

#End Region

    ''' <summary>
    ''' Used throughout as the error sink. It plays a sound and then replaces the text in labError.
    ''' </summary>
    Public Sub displayErrorMessage(ByVal a As String)

        PlaySimpleSound()
        labError.Text = a

    End Sub
#Region "Community"

    ''' <summary>
    ''' Repeats the community login prompt until a check passes. It points wsd at the community's
    ''' service, then resets the selections, the title, the date formats and the track list. AFC and
    ''' AFK users are checked by user name and level. The other communities are checked against the
    ''' community password returned by the service.
    ''' </summary>
    Private Sub GetCmy()

        Dim rc As Integer = 0
        Dim wa As String = ""
        Dim na As String = ""
        Dim pw As String = ""

        Dim logged As Boolean = False

        ' Clearing the selection indices first means no earlier organization, group, venue or bet
        ' survives a re-login.
        gdx = -1
        vdx = -1
        stx = -1

        Try


            Do

                labError.Text = Nothing

                ' Cancelling the prompt closes the form instead of looping again.
                If Not qes.message(0, "DraviNia, LOGIN", "ENTER   COMMUNITY NAME") Then
                    Me.Close()
                    Exit Sub
                End If

                cmy = qes.commOut.ToUpper
                na = qes.userOut.ToUpper
                pw = qes.passOut


                wsd.Url = "http://" & cmy & ".racinghub.example/ws" & cmy & ".asmx"

                If cmy = "AFC" Or cmy = "AFK" Then

                    Dim ui As New EVVETIX.UserInfo

                    ui = wsd.GetUserStatus(na, pw)

                    manager = ui.nam
                    managerLevel = ui.lev

                    If Not ui.exm = "success" Then
                        qes.message(3, "DraviNia LOGIN", "USER NOT FOUND / PASSWORD INCORRECT")
                    ElseIf ui.lev > 1 Then
                        qes.message(3, "DraviNia LOGIN", "UNATHORIZED USER||LEVEL " & ui.lev.ToString & "|CONTACT HIGHER AUTHORITY")
                    Else
                        cy = wsd.GetCommunity(ui.cmy)
                        CmyName = ui.cmy
                        odx = -1
                        If cy.exm = "success" Then
                            For rc = 0 To (cy.nog - 1)
                                If cy.org(rc).org = ui.org Then
                                    odx = rc
                                    logged = True
                                    Exit For
                                End If
                            Next
                        End If
                        ' idleSec is read only when an organization matched. Either way the loop
                        ' ends, and with logged still False the mismatch message below is shown.
                        If odx > -1 Or gdx > -1 Then
                            idleSec = cy.org(odx).grp(0).idl
                            Exit Do
                        End If
                        Exit Do

                    End If

                Else

                    ' Each of these name and fixed-password pairs moves the service to the shared
                    ' post endpoint. cmy becomes "POST", while CmyName keeps the community that
                    ' was typed.
                    If cmy = "AUS" And pw.ToUpper = "POKER" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("AUS")
                        cmy = "POST"
                        CmyName = "AUS"


                    ElseIf cmy = "EVVETIX" And pw.ToUpper = "POST" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("EVVETIX")
                        cmy = "POST"
                        CmyName = "EVVETIX"


                    ElseIf cmy = "SOLVARA" And pw.ToUpper = "POKER" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("SOLVARA")
                        cmy = "POST"
                        CmyName = "SOLVARA"

                    ElseIf cmy = "AFC" And pw.ToUpper = "POKER" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("AFC")
                        cmy = "POST"
                        CmyName = "AFC"

                    ElseIf cmy = "HKG" And pw.ToUpper = "POKER" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("HKG")
                        cmy = "POST"
                        CmyName = "HKG"

                    ElseIf cmy = "UKT" And pw.ToUpper = "POKER" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("UKT")
                        cmy = "POST"
                        CmyName = "UKT"

                    ElseIf cmy = "CEN" And pw.ToUpper = "POKER" Then
                        wsd.Url = "http://post.racinghub.example/wsPOST.asmx"
                        cy = wsd.GetCommunity("CEN")
                        cmy = "POST"
                        CmyName = "CEN"

                    Else

                        wsd.Url = "http://" & cmy & ".racinghub.example/ws" & cmy & ".asmx"

                        cy = wsd.GetCommunity(cmy)
                        CmyName = cmy

                    End If

                    ' logged is set only when the service reply succeeded and its stored password
                    ' matches the typed one, ignoring case. A mismatch goes round the loop again.
                    If cy.exm = "success" Then

                        labURL.Text = wsd.Url

                        If cy.exm = "success" Then

                            If cy.pwd.ToUpper = pw.ToUpper And CmyName.Length > 0 Then
                                logged = True

                            End If

                        End If

                    End If

                End If

            Loop Until logged


            If logged Then


                cal = New Calendar

                Dim appVer As String = String.Empty

                ' A network-deployed copy shows its four-part deployment version. Any other copy
                ' shows a fixed label instead.
                If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
                    Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment

                    appVer = String.Format("{0}.{1}.{2}.{3}", ad.CurrentVersion.Major, ad.CurrentVersion.Minor, ad.CurrentVersion.Build, ad.CurrentVersion.Revision)

                Else
                    appVer = " DEVELOMPMENT"
                End If

                hub = "PGI"

                Dim hbc As String = String.Empty

                If cmy = "EVVETIX" Then hbc = "PGG" Else hbc = cmy


                Me.Text = "DraviNia WASP Version " & appVer & " - " & "HUB:- " & hub & " Community:- " _
                     & cmy & " Management:- " & CmyName & "              Copyright Example Racing, Inc.  2017-2018"

                ' The report mode saved in the settings is restored for the new session.
                ReportMode = My.Settings.reportMode
                SetReportMode(ReportMode)


                exx = 1

                ' Selections are cleared again after the login so that the lists drawn next start
                ' with nothing chosen. getTracks must run before the track check below, which
                ' reads the tk it fills.
                org = ""
                grp = ""
                odx = -1
                gdx = -1
                vdx = -1

                txtTid.Text = ""
                txtRace.Text = ""


                lid = Nothing
                sid = "0"

                DisplaySelected()
                DisplayOrg()
                getTracks()

                dtpStart.Format = DateTimePickerFormat.Custom
                dtpEnd.Format = DateTimePickerFormat.Custom

                If cmy = "ATR" Then
                    dtpStart.CustomFormat = "dd-MM-yyyy"
                    dtpEnd.CustomFormat = "dd-MM-yyyy"
                Else
                    dtpStart.CustomFormat = "yyyy-MM-dd"
                    dtpEnd.CustomFormat = "yyyy-MM-dd"

                End If


                ' sDt and eDt are always year-first, whatever display format the pickers use.
                sDt = dtpStart.Value.ToString("yyyy-MM-dd")
                eDt = dtpEnd.Value.ToString("yyyy-MM-dd")

                If tk Is Nothing OrElse tk.trk Is Nothing Then
                    displayErrorMessage("NO TRACKS RECEIVED   " & cmy)
                Else

                    ' Shows the first track's date as year, month number, month name, day and
                    ' weekday name, in the current culture's names. ATR gets the same parts in
                    ' day-first order.
                    wa = Date.Parse(tk.trk(0).dat).ToString("yyyy-MM-MMMM-dd-dddd")
                    If cmy = "ATR" Then
                        wa = Date.Parse(tk.trk(0).dat).ToString("dd-dddd-MM-MMMM-yyyy")
                    End If

                End If

                labEventdate.Text = wa

            Else
                displayErrorMessage("COMMUNITY PASSWORD! MISMATCH!  " & cmy)
            End If

        Catch ex As Exception
            ' Any exception ends the login without another prompt, and the form stays open with
            ' this message.
            wa = "COMMUNITY LOGIN FAILED.!||TRY AGAIN.?"
            displayErrorMessage(wa)

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Every row whose second column equals lid is renamed, so duplicate ids are all updated.
    ''' </summary>
    Sub updateListVenues(ByVal lid As Int64, ByVal nam As String)
        For i As Integer = 0 To lstVen.Items.Count - 1
            If lstVen.Items(i).SubItems(1).Text = lid.ToString Then
                lstVen.Items(i).Text = nam
            End If
        Next


    End Sub

    ''' <summary>
    ''' Applies the same picker formats as GetCmy, then re-reads both dates as year-first text.
    ''' </summary>
    Sub resetStartEndDate()
        dtpStart.Format = DateTimePickerFormat.Custom
        dtpEnd.Format = DateTimePickerFormat.Custom

        If cmy = "ATR" Then
            dtpStart.CustomFormat = "dd-MM-yyyy"
            dtpEnd.CustomFormat = "dd-MM-yyyy"
        Else
            dtpStart.CustomFormat = "yyyy-MM-dd"
            dtpEnd.CustomFormat = "yyyy-MM-dd"

        End If


        sDt = dtpStart.Value.ToString("yyyy-MM-dd")
        eDt = dtpEnd.Value.ToString("yyyy-MM-dd")
    End Sub

#Region "Community SQL connections"
    ''' <summary>
    ''' Runs one non-query statement on the database named by c, which is appended to the stored
    ''' connection string. It returns "success", or "ex:-" plus the exception text. The Finally
    ''' block disposes the command and connection on both paths.
    ''' </summary>
    Private Function SqlCmy(ByVal q As String, ByVal c As String) As String

        Dim conx As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try


            conx.ConnectionString = My.Settings.cmyConnectionString & c

            conx.Open()
            cmd.Connection = conx
            cmd.CommandType = CommandType.Text
            cmd.CommandText = q
            cmd.ExecuteNonQuery()

            Return "success"


        Catch ex As Exception
            Return "ex:-" & ex.Message
        Finally
            cmd.Dispose()
            conx.Close()
            conx.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills a DataSet from query q on the database named by c. The adapter opens the connection
    ''' for the Fill and closes it afterwards. There is no Try, so an exception reaches the caller
    ''' without the dispose lines running.
    ''' </summary>
    Private Function GetDataSetCmy(ByVal q As String, ByVal c As String) As DataSet
        Dim conx As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim myDataSet As New DataSet

        conx.ConnectionString = My.Settings.cmyConnectionString & c

        cmd.Connection = conx
        cmd.CommandType = CommandType.Text


        myAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(q, conx)
        myAdapter.Fill(myDataSet)

        cmd.Dispose()

        conx.Dispose()

        Return myDataSet

    End Function

#End Region

End Class
