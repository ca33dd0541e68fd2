Public Class LoginTests
    <Fact> Public Sub CommunityLoginFillsOrganizationsTracksAndEventDate()
        Dim f = Main("DEMO", "demo")
        Assert.Contains("Community:- DEMO", f.Text)
        Assert.Contains("NORTH", f.lstOrg.Items.Cast(Of Object).Select(Function(o) o.ToString))
        Assert.True(f.lstTid.Items.Count > 0)
        Assert.NotEqual("", f.labEventdate.Text)
    End Sub
End Class
