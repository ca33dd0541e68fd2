Public Class HubClientTests
    <Fact> Public Sub ProxyReadsACommunityAndAddsAGroupThatTheNextReadShows()
        Dim ws As New EVVETIX.Service1 With {.Url = "http://demo.racinghub.example/wsDEMO.asmx"}
        Dim g = "T5G" & Date.Now.ToString("HHmmssfff")
        Dim c = ws.GetCommunity("DEMO")
        Assert.Equal("success", c.exm)
        Assert.Equal("DEMO", c.cmy)
        Assert.Contains("CITY", c.org.First(Function(o) o.org = "NORTH").grp.Select(Function(x) x.grp))
        Assert.Equal("success", ws.AddGroup("NORTH", g, g.ToLower, 0.2, 0.1))
        Dim n = ws.GetCommunity("DEMO").org.First(Function(o) o.org = "NORTH").grp.First(Function(x) x.grp = g)
        Assert.Equal({0.2F, 0.1F}, {n.exx, n.sxx})
    End Sub
End Class
