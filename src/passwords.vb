''' <summary>
''' A form for browsing organizations, their groups and the groups' users, read from the nested
''' lists in DraviNiaMod.cy, and for reading, generating, setting, adding and deleting a user's
''' login password and level through calls on DraviNiaMod.wsd. Selection cascades: picking an
''' organization stores its list position and name in ox and og and reloads the groups; picking a
''' group stores gx and gp and reloads the users; picking a user fetches that user's password and
''' level. Every remote call passes og and gp, so they must match the current selections. After a
''' successful add or delete, cy is fetched again and all three lists are rebuilt. Level-4 users
''' also get a teller record added or removed.
''' </summary>
Public Class passwords
    Dim levelChanged As Boolean
    Private Sub passwords_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' loadGroups and loadUsers index org(ox) and grp(gx), so both start at the first entry.
        Me.ox = 0
        Me.gx = 0
        loadOrganizations()
    End Sub
    Private Sub loadOrganizations()
        Me.lstOrganizations.Items.Clear()
        ' nog is used as the count, so a count of 0 gives the range 0 To -1 and leaves the list
        ' empty.
        For i As Integer = 0 To DraviNiaMod.cy.nog - 1
            Dim ltm As New ListViewItem
            ltm.Text = DraviNiaMod.cy.org(i).org
            Me.lstOrganizations.Items.Add(ltm)
        Next i
    End Sub
    Private Sub loadGroups()
        Me.lstGroups.Items.Clear()
        ' Depends on ox being set first, and items are added in index order, so a selected item's
        ' Index is that group's position in grp.
        For i As Integer = 0 To DraviNiaMod.cy.org(Me.ox).ngp - 1
            Dim ltm As New ListViewItem
            ltm.Text = DraviNiaMod.cy.org(Me.ox).grp(i).grp
            Me.lstGroups.Items.Add(ltm)
        Next i
    End Sub
    Private Sub loadUsers()
        Me.lstUsers.Items.Clear()
        ' Reads the group at org(ox).grp(gx), so gx must be valid for the organization in ox.
        For i As Integer = 0 To DraviNiaMod.cy.org(Me.ox).grp(Me.gx).nur - 1
            Me.lstUsers.Items.Add(DraviNiaMod.cy.org(Me.ox).grp(Me.gx).usr(i).usr)
        Next i
    End Sub
    ''' <summary>
    ''' ox and gx are positions into cy's nested lists, while og and gp are the names sent to the
    ''' service calls.
    ''' </summary>
    Dim ox As Integer
    Dim gx As Integer
    Dim og As String
    Dim gp As String
    Private Sub btnGeneratePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeneratePassword.Click
        If Me.lstUsers.SelectedItems.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            ' Action and level controls stay disabled while the call runs, and
            ' setButtonState(True) enables them all again afterward.
            Me.setButtonState(False)
            Me.btnAddUser.Enabled = False
            Me.btnDeleteUser.Enabled = False

            ' The result only fills the password box; it is stored when the update button sends
            ' that box's text.
            Me.txtLoginPassword.Text = DraviNiaMod.wsd.newLoginPassword(Me.og, Me.gp, Me.lstUsers.SelectedItems(0).Text)

            Me.setButtonState(True)
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub btnUpdateGroupPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateGroupPassword.Click
        If Me.lstUsers.SelectedItems.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            If String.IsNullOrEmpty(Me.txtLoginPassword.Text) Then
                Me.labError.Text = "ENTER NEW PASSWORD"
            Else

                Dim msg As String
                Dim user As String = Me.lstUsers.SelectedItems(0).Text
                Dim password As String = Me.txtLoginPassword.Text.Trim
                ' The level comes from the label that setLevel writes, which holds the last level
                ' fetched or clicked; Integer.Parse throws if that text is not a whole number.
                Dim level As Integer = Integer.Parse(Me.labLoginLevel.Text)

                msg = DraviNiaMod.wsd.SetLoginPassword(Me.og, Me.gp, user, password, CStr(level))
                ' The service reports success with the exact text "success"; any other reply is
                ' shown as the error text.
                If msg = "success" Then
                    Me.btnAddUser.Enabled = True
                    Me.btnDeleteUser.Enabled = True

                    Me.labStatus.Text = msg
                Else
                    Me.labError.Text = msg
                End If
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub lstOrganizations_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOrganizations.SelectedIndexChanged
        ' resetNewUser(False) hides the new-user fields, clears the password and sets the level to
        ' "0" before the buttons are enabled again.
        Me.resetNewUser(False)
        Me.clearLabels()
        Me.btnAddUser.Enabled = True
        Me.btnDeleteUser.Enabled = True
        If Me.lstOrganizations.SelectedItems.Count > 0 Then
            ' loadOrganizations adds items in index order, so the list position equals the index
            ' into cy.org.
            Me.ox = Me.lstOrganizations.SelectedItems(0).Index
            Me.og = Me.lstOrganizations.SelectedItems(0).Text
            ' The group and its users belong to the organization picked before.
            Me.gp = Nothing
            ' gx still holds the old group's position until a new group is picked, so the users
            ' are cleared here rather than reloaded.
            Me.lstUsers.Items.Clear()
            Me.loadGroups()
            Me.txtLoginPassword.Text = Nothing
        End If
    End Sub
    Private Sub lstGroups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGroups.SelectedIndexChanged
        Me.resetNewUser(False)
        Me.clearLabels()
        Me.btnAddUser.Enabled = True
        Me.btnDeleteUser.Enabled = True

        If Me.lstGroups.SelectedItems.Count > 0 Then
            Me.gx = Me.lstGroups.SelectedItems(0).Index
            Me.gp = Me.lstGroups.SelectedItems(0).Text
            Me.loadUsers()
            Me.txtLoginPassword.Text = Nothing
        End If
    End Sub
    Private Sub clearLabels()
        Me.labStatus.Text = Nothing
        Me.labError.Text = Nothing
    End Sub
    Private Sub lstUsers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstUsers.SelectedIndexChanged
        Me.clearLabels()
        Me.btnAddUser.Enabled = True
        Me.btnDeleteUser.Enabled = True
        If Me.lstUsers.SelectedItems.Count > 0 Then
            Dim user As String = Me.lstUsers.SelectedItems(0).Text
            Me.btnUpdateGroupPassword.Enabled = True

            Dim strArr() As String
            Dim seps() As Char = {";"c}

            ' The reply is split on ";" with the password first and the level second; for example
            ' "abc;3" fills the box with abc and lights level3. A reply with no ";" changes
            ' neither.
            strArr = DraviNiaMod.wsd.GetLoginPassword(DraviNiaMod.cmy, Me.og, Me.gp, user).Split(seps)
            If strArr.Length > 1 Then
                Me.txtLoginPassword.Text = strArr(0)
                Me.setLevel(strArr(1))
            End If
        End If
    End Sub
    Private Sub setLevel(ByVal a As String)
        ' Clearing the labels here means any error or status text disappears whenever a level is
        ' set.
        Me.clearLabels()
        Me.level1.BackColor = Color.LightGray
        Me.level2.BackColor = Color.LightGray
        Me.level3.BackColor = Color.LightGray
        Me.level4.BackColor = Color.LightGray

        ' Any value other than "1" to "4", such as "0", leaves all four boxes gray, and btnAddUser
        ' treats a parsed 0 as no level chosen.
        Me.labLoginLevel.Text = a
        If a = "1" Then
            Me.level1.BackColor = Color.GreenYellow
            ' Levels 1 to 3 uncheck the teller box; level 4 leaves it as it is.
            Me.chkAddTellerTable.Checked = False
        ElseIf a = "2" Then
            Me.level2.BackColor = Color.LawnGreen
            Me.chkAddTellerTable.Checked = False
        ElseIf a = "3" Then
            Me.level3.BackColor = Color.LimeGreen
            Me.chkAddTellerTable.Checked = False
        ElseIf a = "4" Then
            Me.level4.BackColor = Color.SeaGreen
        Else
            Me.level1.BackColor = Color.LightGray
            Me.level2.BackColor = Color.LightGray
            Me.level3.BackColor = Color.LightGray
            Me.level4.BackColor = Color.LightGray
        End If

    End Sub
    Private Sub level1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level1.Click
        ' Only a manager level of 1 or lower may assign level 1; otherwise the message is shown
        ' and the level stays unchanged.
        If DraviNiaMod.managerLevel > 1 Then
            Me.labError.Text = "UNATHORIZED USER LEVEL " & DraviNiaMod.managerLevel.ToString
        Else
            Me.setLevel("1")
            Me.levelChanged = True
        End If

    End Sub

    Private Sub level2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level2.Click
        Me.setLevel("2")
        Me.levelChanged = True
    End Sub

    Private Sub level3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level3.Click
        Me.setLevel("3")
        Me.levelChanged = True
    End Sub
    Private Sub level4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level4.Click
        Me.setLevel("4")
        Me.levelChanged = True
    End Sub
    Private Sub setButtonState(ByVal b As Boolean)
        Me.btnUpdateGroupPassword.Enabled = b
        Me.btnAddUser.Enabled = b
        Me.btnDeleteUser.Enabled = b

        Me.level1.Enabled = b
        Me.level2.Enabled = b
        Me.level3.Enabled = b
        Me.level4.Enabled = b
    End Sub
    ''' <summary>
    ''' True shows the new-user fields and disables update and delete; False hides the fields. Both
    ''' clear the password and reset the level to "0".
    ''' </summary>
    Private Sub resetNewUser(ByVal b As Boolean)
        Me.Label9.Visible = b
        Me.Label11.Visible = b
        Me.txtUser.Visible = b
        Me.txtEmail.Visible = b

        Me.btnUpdateGroupPassword.Enabled = Not b
        Me.btnDeleteUser.Enabled = Not b
        Me.txtLoginPassword.Text = Nothing
        Me.setLevel("0")
    End Sub
    Private Sub btnAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUser.Click
        ' The caption serves as the state: "NEW USER" opens entry on the first click, and "ADD
        ' USER" submits on the second.
        If Me.btnAddUser.Text = "NEW USER" Then
            If Me.lstGroups.SelectedItems.Count = 0 Then
                Me.labError.Text = "SELECT GROUP"
            Else
                Me.btnAddUser.Text = "ADD USER"
                Me.resetNewUser(True)
                ' New users default to level 4 with the teller box checked.
                Me.setLevel("4")
                Me.chkAddTellerTable.Checked = True
            End If
        Else
            Dim username As String = ""
            Dim user As String = Me.txtUser.Text.Trim
            Dim pword As String = Me.txtLoginPassword.Text.Trim
            Dim email As String = Me.txtEmail.Text.Trim
            Dim level As Integer = Integer.Parse(Me.labLoginLevel.Text)
            ' In Visual Basic a string compared with Nothing equals the empty string, so a blank
            ' name after Trim is caught here.
            If user = Nothing Then
                Me.labError.Text = "SELECT USER NAME"
                Application.DoEvents()
                Exit Sub
            End If
            If pword = Nothing Then
                Me.labError.Text = "ENTER PASSWORD"
                Application.DoEvents()
                Exit Sub
            End If
            If level = 0 Then
                Me.labError.Text = "SELECT AUTHORITY LEVEL"
                Application.DoEvents()
                Exit Sub
            End If
            ' The form returns to its "NEW USER" state before the call, so a failure needs the NEW
            ' USER click again to retry.
            Me.btnAddUser.Text = "NEW USER"
            Me.Cursor = Cursors.WaitCursor
            Me.resetNewUser(False)
            username = DraviNiaMod.wsd.AddLoginPassword(DraviNiaMod.cmy, Me.og, Me.gp, user, pword, email, level)
            If username <> "success" Then
                Me.labError.Text = username
            Else
                ' ox and gx are not changed, so the rebuilt group and user lists come from the
                ' same positions in the new data.
                DraviNiaMod.cy = DraviNiaMod.wsd.GetCommunity(DraviNiaMod.cmy)
                Me.loadOrganizations()
                Me.loadGroups()
                Me.loadUsers()
                Me.txtUser.Text = Nothing
                Me.txtLoginPassword.Text = Nothing
                Me.txtEmail.Text = Nothing
                If Me.chkAddTellerTable.Checked Then
                    ' user and pword were captured before the boxes were cleared, so the values
                    ' entered still reach newTeller.
                    Me.newTeller(user, pword, Me.gp)
                End If
            End If
            Me.Cursor = Cursors.Default
        End If


    End Sub
    Private Sub newTeller(ByVal u As String, ByVal p As String, ByVal g As String)
        Dim msg As String = ""
        If Not String.IsNullOrEmpty(u) Then
            ' Time is sent as text with a four-digit year, a 24-hour clock and seconds.
            Dim dtm As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
            ' A teller already on record is reported instead of being added a second time.
            Dim exist As Boolean = DraviNiaMod.wsd.tellerExists(u.Trim, DraviNiaMod.cmy, Me.og, g)
            If exist Then
                Me.labError.Text = "TELLER ALREADY ADDED"
            Else
                msg = DraviNiaMod.wsd.tellerAdd(u, p, dtm, DraviNiaMod.cmy, Me.og, g, 0, DraviNiaMod.manager)
                If msg <> "success" Then
                    Me.labError.Text = msg
                End If
            End If
        End If

    End Sub
    Private Sub btnDeleteUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUser.Click
        If Me.lstUsers.SelectedItems.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim msg As String = ""
            Dim user As String = Me.lstUsers.SelectedItems(0).Text
            Dim dtm As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
            ' The level is captured before setLevel("0") below overwrites the label, so the teller
            ' decision uses the level shown when delete was clicked.
            Dim userLevel As String = Me.labLoginLevel.Text
            msg = DraviNiaMod.wsd.DeleteUser(Me.og, Me.gp, user)
            If msg = "success" Then
                DraviNiaMod.cy = DraviNiaMod.wsd.GetCommunity(DraviNiaMod.cmy)
                Me.loadOrganizations()
                Me.loadGroups()
                Me.loadUsers()
                Me.txtLoginPassword.Text = Nothing
                Me.setLevel("0")
                If userLevel = "4" Then
                    ' Only level-4 users have a teller record removed, as new level-4 users
                    ' default to getting one when added.
                    msg = DraviNiaMod.wsd.tellerDelete(user, dtm, DraviNiaMod.cmy, Me.og, Me.gp, 0, DraviNiaMod.manager)
                    If msg <> "success" Then
                        Me.labError.Text = msg
                    End If
                End If
            Else
                Me.labError.Text = msg
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
