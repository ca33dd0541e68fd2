''' <summary>PASSWORDS: users and tellers of the AFC community, logged in as its level-1 MANAGER.</summary>
Public Class PasswordsTests
    ''' <summary>
    ''' Texts of the listed users, copied into a list so the assert sees a snapshot.
    ''' </summary>
    Private Shared Function Users(p As passwords) As IEnumerable(Of String)
        Return p.lstUsers.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList
    End Function

    ''' <summary>Opens PASSWORDS and picks the organization and group.</summary>
    Private Shared Function Open(grp As String) As passwords
        ' The click opens PASSWORDS, and the test then works through the shared epw, which this
        ' helper returns.
        Raise(Main("AFC", "Mgr123", "MANAGER").btnPasswords, "Click")
        Pick(epw.lstOrganizations, "AFCORG")
        Pick(epw.lstGroups, grp)
        Return epw
    End Function

    ''' <summary>NEW USER in group MAIN (the lists reload after every change, so the group is picked again).</summary>
    Private Shared Sub NewUser(p As passwords)
        Pick(p.lstGroups, "MAIN")
        p.btnAddUser.PerformClick()
    End Sub

    ''' <summary>ADD USER with a fresh name, password pw and the default level 4.</summary>
    Private Shared Function AddUser(p As passwords, teller As Boolean, Optional pw As String = "T4pw1") As String
        ' The name is T4 plus six upper-cased hex characters from a new Guid, so repeated runs
        ' against the same hub don't reuse a user name.
        Dim u = "T4" & Guid.NewGuid.ToString("N").Substring(0, 6).ToUpper
        p.chkAddTellerTable.Checked = teller
        ' The email reuses the name, so every added user gets its own address.
        p.txtUser.Text = u : p.txtLoginPassword.Text = pw : p.txtEmail.Text = u & "@afc.example"
        p.btnAddUser.PerformClick()
        Return u
    End Function

    <Fact> Public Sub PickingAUserShowsPasswordAndLevel()
        Dim p = Open("EAST")
        Try
            Pick(p.lstUsers, "TELLER1")
            Assert.Equal("Tell01", p.txtLoginPassword.Text)
            ' Level 4 shows both as the text 4 and as a SeaGreen level4 box.
            Assert.Equal("4", p.labLoginLevel.Text)
            Assert.Equal(Color.SeaGreen, p.level4.BackColor)
            ' Picking the organization again empties the user list until a group is picked.
            Pick(p.lstOrganizations, "AFCORG")
            Assert.Empty(Users(p))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact> Public Sub AddUserAddsToListAndHubAndToTheTellerTableOnlyWhenTicked()
        Dim p = Open("MAIN")
        Try
            NewUser(p)
            Assert.Equal({"ADD USER", "4"}, {p.btnAddUser.Text, p.labLoginLevel.Text})
            ' NEW USER turns the button into ADD USER, sets level 4 and ticks the teller box by
            ' default.
            Assert.True(p.chkAddTellerTable.Checked)
            p.btnAddUser.PerformClick()
            ' ADD USER with no name stops with this message instead of adding.
            Assert.Equal("SELECT USER NAME", p.labError.Text)
            Dim t = AddUser(p, True, "T4pwT")
            NewUser(p)
            Dim n = AddUser(p, False, "T4pwN")
            Assert.Equal("", p.labError.Text)
            Assert.Contains(t, Users(p))
            Assert.Contains(n, Users(p))
            ' The hub answers a lookup with the password and level joined by a semicolon.
            Assert.Equal({"T4pwT;4", "T4pwN;4"}, {wsd.GetLoginPassword("AFC", "AFCORG", "MAIN", t), wsd.GetLoginPassword("AFC", "AFCORG", "MAIN", n)})
            Assert.True(wsd.tellerExists(t, "AFC", "AFCORG", "MAIN"))
            ' Only the user added with the box ticked gets a teller record.
            Assert.False(wsd.tellerExists(n, "AFC", "AFCORG", "MAIN"))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact> Public Sub GenerateAndChangeGiveTheUserANewPasswordAndLevel()
        Dim p = Open("MAIN")
        Try
            NewUser(p)
            Dim u = AddUser(p, False)
            Pick(p.lstGroups, "MAIN")
            Pick(p.lstUsers, u)
            ' The generated password is stored at the hub at once, and the level stays 4.
            p.btnGeneratePassword.PerformClick()
            Dim gen = p.txtLoginPassword.Text
            Assert.NotEqual("T4pw1", gen)
            Assert.Equal(gen & ";4", wsd.GetLoginPassword("AFC", "AFCORG", "MAIN", u))
            p.txtLoginPassword.Text = "T4pw9"
            ' Clicking level3 before the update stores level 3 together with the typed password.
            Raise(p.level3, "Click")
            p.btnUpdateGroupPassword.PerformClick()
            Assert.Equal("success", p.labStatus.Text)
            Assert.Equal("T4pw9;3", wsd.GetLoginPassword("AFC", "AFCORG", "MAIN", u))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact> Public Sub DeleteUserRemovesTheUserFromListHubAndTellerTable()
        Dim p = Open("MAIN")
        Try
            NewUser(p)
            Dim u = AddUser(p, True)
            Pick(p.lstGroups, "MAIN")
            Pick(p.lstUsers, u)
            p.btnDeleteUser.PerformClick()
            Assert.Equal("", p.labError.Text)
            Assert.DoesNotContain(u, Users(p))
            ' After the delete, the hub's lookup answers USER NOT FOUND instead of password;level.
            Assert.StartsWith("USER NOT FOUND", wsd.GetLoginPassword("AFC", "AFCORG", "MAIN", u))
            Assert.False(wsd.tellerExists(u, "AFC", "AFCORG", "MAIN"))
        Finally
            p.Close()
        End Try
    End Sub
End Class
