''' <summary>
''' Tests the login flow through shared helpers. Each test logs in with Main, giving a community, a
''' password and, for AFC, a user. Answer queues replies for the prompts that come before that
''' login. Tests then read the entries added to Seen after a saved count, and check the globals the
''' login sets (CmyName, cmy, managerLevel) and the lists it fills.
''' </summary>
Public Class LoginTests
    <Fact> Public Sub CommunityLoginFillsOrganizationsTracksAndEventDate()
        Dim f = Main("DEMO", "demo")
        Assert.Contains("Community:- DEMO", f.Text)
        Assert.Contains("NORTH", f.lstOrg.Items.Cast(Of Object).Select(Function(o) o.ToString))
        Assert.True(f.lstTid.Items.Count > 0)
        Assert.NotEqual("", f.labEventdate.Text)
    End Sub

    <Fact> Public Sub WrongCommunityPasswordAsksAgain()
        ' Seen is shared across tests, so this count marks where this test's prompts begin.
        Dim n = Seen.Count
        Answer(Login("DEMO", "wrong"))
        Main("DEMO", "demo")
        ' Two LOGIN prompts: the one refused with the queued wrong password, then the one Main
        ' answers with demo. Only the text before the first colon is compared.
        Assert.Equal({"DraviNia, LOGIN", "DraviNia, LOGIN"}, Seen.Skip(n).Select(Function(s) s.Split(":"c)(0)))
        Assert.Equal("DEMO", CmyName)
    End Sub

    <Fact> Public Sub CancelAfterAWrongPasswordLeavesTheLogin()
        Using f As New DraviNiaMain
            ' Two Question prompts appear: the wrong-password one and the one answered by Cancel.
            ' The queued correct login is never used, and Cancel leaves the window disposed.
            Assert.Equal(2, Answering(Of Question)(AddressOf f.Show, Login("DEMO", "wrong"), AddressOf Cancel, Login("DEMO", "demo")))
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact> Public Sub AfcUserLoginRefusesWrongPasswordAndLevel2UserThenAsksAgain()
        Dim n = Seen.Count
        Answer(Login("AFC", "wrong", "MANAGER"), AddressOf Ok, Login("AFC", "Clerk22", "CLERK"), AddressOf Ok)
        Main("AFC", "Mgr123", "MANAGER")
        Dim s = Seen.Skip(n).ToList()
        ' The five entries are: the wrong login, its error, the CLERK login, the level-2 refusal
        ' and the accepted MANAGER login. s(1) and s(3) are the two messages answered by Ok.
        Assert.Equal(5, s.Count)
        Assert.Equal("DraviNia LOGIN:USER NOT FOUND / PASSWORD INCORRECT", s(1))
        Assert.Equal("DraviNia LOGIN:UNATHORIZED USER" & vbCrLf & vbCrLf & "LEVEL 2" & vbCrLf & "CONTACT HIGHER AUTHORITY", s(3))
        ' Only the level-1 MANAGER gets through, so managerLevel ends at 1.
        Assert.Equal(1, managerLevel)
    End Sub

    <Fact> Public Sub AfcLevel1UserLogsInAndClearSelectionsReloadsItsCommunity()
        Dim f = Main("AFC", "Mgr123", "MANAGER")
        Assert.Contains("Community:- AFC", f.Text)
        ' btnCmy reloads the logged-in community, which for AFC leaves AFCORG as the only
        ' organization.
        Raise(f.btnCmy, "Click")
        Assert.Equal({"AFCORG"}, f.lstOrg.Items.Cast(Of Object).Select(Function(o) o.ToString))
    End Sub

    <Fact> Public Sub PostPasswordsLogInInPostModeAndAWrongOneAsksAgain()
        Dim n = Seen.Count
        Answer(Login("EVVETIX", "POKER"))
        Main("EVVETIX", "POST")
        ' POKER is refused for EVVETIX, so POST is accepted on the second prompt. Both POST and
        ' POKER logins set cmy to POST, while CmyName takes the name typed.
        Assert.Equal(2, Seen.Count - n)
        Assert.Equal("POST", cmy)
        Assert.Equal("EVVETIX", CmyName)
        Dim f = Main("AUS", "POKER")
        Assert.Equal("POST", cmy)
        Assert.Equal("AUS", CmyName)
        Assert.Contains("Management:- AUS", f.Text)
        Assert.Equal({"AUSORG"}, f.lstOrg.Items.Cast(Of Object).Select(Function(o) o.ToString))
    End Sub
End Class
