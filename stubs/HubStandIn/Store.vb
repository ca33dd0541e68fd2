' Stand-in for the racing hub's own data (communities, venue accounts, tellers, tracks, results,
' tickets and transfers): no real hub is reachable, so this one store,
' seeded from seed.xml, is what every stand-in answer is computed from and what every write changes.
' Program.vb routes SOAP posts to host pdf.reports.example to ReportService.vb as
'   New ReportService(st As Store).Answer(op As String, a As String()) As Object
' (a = the request element's children's texts by position; Nothing = unknown method, sent as a SOAP Fault),
' and everything else to Hub.vb. PDFs go into st.Files("/Cmy/<cmy>/<file>").
Option Strict Off
Option Explicit On
Option Infer On

Imports System.Globalization
Imports System.IO
Imports System.Xml.Serialization
Imports EV = DraviNia.EVVETIX

''' <summary>
''' The whole stand-in state. seed.xml is this class written by XmlSerializer (one namespace,
''' http://gws.galvatec.com/, the hub's own). Members left out of the seed take their defaults.
''' Tracks and race results are hub-wide (every community sees them); everything else is per
''' community (by name) or per venue lid (lids are unique over the whole hub).
''' Requests are served one at a time, so nothing here locks.
''' </summary>
<XmlRoot("hub", [Namespace]:=Store.NS), XmlType([Namespace]:=Store.NS)>
Public Class Store
    Public Const NS As String = "http://gws.galvatec.com/"

    ''' <summary>The day the seed was written for; Load moves every stored date by (today - baseDate).</summary>
    Public baseDate As String
    <XmlElement("community")> Public Communities As New List(Of EV.Community)
    ''' <summary>The POST server's own password of each community (wsPOST.asmx).</summary>
    <XmlElement("post")> Public PostLogins As New List(Of PostRow)
    <XmlElement("account")> Public Accounts As New List(Of AccountRow)
    <XmlElement("teller")> Public Tellers As New List(Of TellerRow)
    <XmlElement("track")> Public Tracks As New List(Of EV.tracksinfo)
    <XmlElement("result")> Public Results As New List(Of ResultRow)
    <XmlElement("ticket")> Public Tickets As New List(Of EV.transactioninfo)
    <XmlElement("transfer")> Public Transfers As New List(Of TransferRow)

    ''' <summary>
    ''' Files served by GET, keyed by URL path (for example "/Cmy/DEMO/x.pdf", any host). The report
    ''' half puts its PDFs here.
    ''' </summary>
    <XmlIgnore> Public Files As New Dictionary(Of String, Byte())(StringComparer.OrdinalIgnoreCase)

    Public Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Public Shared Function Load(ByVal path As String) As Store
        Dim s As Store
        Using f = File.OpenRead(path)
            s = CType(New XmlSerializer(GetType(Store)).Deserialize(f), Store)
        End Using
        If Not String.IsNullOrEmpty(s.baseDate) Then
            s.RollDates(CInt((Date.Today - Date.Parse(s.baseDate, Inv)).TotalDays))
        End If
        ' What the seed leaves out is filled from where it belongs: a venue's org/grp from its group
        ' (Recount), its pin map from its acc/pin, a ticket's community/venue/currency/rate from its lid, its track
        ' name/sig/sport from its tid, a result row's track name from its tid.
        For Each c In s.Communities
            s.Recount(c)
            For Each v In s.Venues(c)
                Dim a = s.Account(v.ven.lid)
                If a.acc Is Nothing Then a.acc = v.ven.acc
                If a.pin Is Nothing Then a.pin = v.ven.pin
                v.ven.pcc = a.acc : v.ven.ppn = a.pin : v.ven.bal = a.bal
            Next
        Next
        For Each t In s.Tickets
            Dim v = s.FindVenue(t.lid)
            Dim k = s.Tracks.Find(Function(x) x.tid = t.tid)
            If v IsNot Nothing Then
                If t.cmy Is Nothing Then t.cmy = v.cmy.cmy
                If t.org Is Nothing Then t.org = v.org.org
                If t.grp Is Nothing Then t.grp = v.grp.grp
                If t.ven Is Nothing Then t.ven = v.ven.ven
                If t.cur Is Nothing Then t.cur = v.org.exc
                If t.exr = 0 Then t.exr = v.org.exr
            End If
            If t.vns Is Nothing Then t.vns = t.ven
            If t.ldx = 0 Then t.ldx = t.lid
            If k IsNot Nothing Then
                If t.trk Is Nothing Then t.trk = k.trk
                If t.sig Is Nothing Then t.sig = k.sig
                If t.spt Is Nothing Then t.spt = k.spt
            End If
        Next
        For Each r In s.Results
            Dim k = s.Tracks.Find(Function(x) x.tid = r.tid)
            If k IsNot Nothing Then r.res.ForEach(Sub(x) If x.trk Is Nothing Then x.trk = k.trk)
        Next
        Return s
    End Function

    Public Shared Function Today() As String
        Return Date.Today.ToString("yyyy-MM-dd", Inv)
    End Function

    Public Shared Function Now() As String
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss", Inv)
    End Function

    Public Shared Function Money(ByVal d As Double) As String
        Return d.ToString("0.00", Inv)
    End Function

    ''' <summary>Moves every stored date (tracks, results, tickets) by n days.</summary>
    Public Sub RollDates(ByVal n As Integer)
        If n = 0 Then Return
        Dim r = Function(d As String) If(String.IsNullOrEmpty(d), d, Date.Parse(d, Inv).AddDays(n).ToString("yyyy-MM-dd", Inv))
        For Each t In Tracks : t.dat = r(t.dat) : Next
        For Each x In Results : x.dat = r(x.dat) : Next
        For Each x In Tickets : x.dat = r(x.dat) : x.cdt = r(x.cdt) : Next
    End Sub

    ' ---- communities, organizations, groups, venues ----

    Public Function FindCommunity(ByVal name As String) As EV.Community
        If String.IsNullOrEmpty(name) Then Return Nothing
        Return Communities.Find(Function(c) String.Equals(c.cmy, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function FindOrg(ByVal c As EV.Community, ByVal org As String) As EV.orginfo
        If c Is Nothing OrElse c.org Is Nothing Then Return Nothing
        Return Array.Find(c.org, Function(o) String.Equals(o.org, org, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function FindGroup(ByVal c As EV.Community, ByVal org As String, ByVal grp As String) As EV.grpinfo
        Dim o = FindOrg(c, org)
        If o Is Nothing OrElse o.grp Is Nothing Then Return Nothing
        Return Array.Find(o.grp, Function(g) String.Equals(g.grp, grp, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>Every venue of a community, optionally of one organization and group ("" or Nothing = all).</summary>
    Public Function Venues(ByVal c As EV.Community, Optional ByVal org As String = "", Optional ByVal grp As String = "") As List(Of VenueRef)
        Dim l As New List(Of VenueRef)
        If c Is Nothing OrElse c.org Is Nothing Then Return l
        For Each o In c.org
            If Not String.IsNullOrEmpty(org) AndAlso Not String.Equals(o.org, org, StringComparison.OrdinalIgnoreCase) Then Continue For
            If o.grp Is Nothing Then Continue For
            For Each g In o.grp
                If Not String.IsNullOrEmpty(grp) AndAlso Not String.Equals(g.grp, grp, StringComparison.OrdinalIgnoreCase) Then Continue For
                If g.ven Is Nothing Then Continue For
                For Each v In g.ven
                    l.Add(New VenueRef With {.cmy = c, .org = o, .grp = g, .ven = v})
                Next
            Next
        Next
        Return l
    End Function

    ''' <summary>The venue with this lid in any community, or Nothing.</summary>
    Public Function FindVenue(ByVal lid As Long) As VenueRef
        For Each c In Communities
            Dim v = Venues(c).Find(Function(x) x.ven.lid = lid)
            If v IsNot Nothing Then Return v
        Next
        Return Nothing
    End Function

    ''' <summary>A lid no venue or account uses yet.</summary>
    Public Function NextLid() As Long
        Dim m As Long = 1000
        For Each a In Accounts : m = Math.Max(m, a.lid) : Next
        For Each c In Communities
            For Each v In Venues(c) : m = Math.Max(m, v.ven.lid) : Next
        Next
        Return m + 1
    End Function

    ''' <summary>Sets the counts the client loops on (nog, ngp, nvn, nur) from the arrays.</summary>
    Public Sub Recount(ByVal c As EV.Community)
        If c.org Is Nothing Then c.org = New EV.orginfo() {}
        c.nog = c.org.Length
        For Each o In c.org
            If o.grp Is Nothing Then o.grp = New EV.grpinfo() {}
            o.ngp = o.grp.Length
            For Each g In o.grp
                If g.ven Is Nothing Then g.ven = New EV.veninfo() {}
                If g.usr Is Nothing Then g.usr = New EV.usrinfo() {}
                g.org = o.org
                For Each v In g.ven : v.org = o.org : v.grp = g.grp : Next
                g.nvn = g.ven.Length
                g.nur = g.usr.Length
            Next
        Next
    End Sub

    ' ---- accounts (balances and pin maps, per lid) ----

    ''' <summary>The account of a lid; created empty (balance 0) on first use.</summary>
    Public Function Account(ByVal lid As Long) As AccountRow
        Dim a = Accounts.Find(Function(x) x.lid = lid)
        If a Is Nothing Then
            a = New AccountRow With {.lid = lid}
            Accounts.Add(a)
        End If
        Return a
    End Function

    ''' <summary>Adds amt to the local (nat "") or US (nat "US") balance of lid; keeps veninfo.bal in step.</summary>
    Public Sub Move(ByVal lid As Long, ByVal amt As Double, ByVal nat As String)
        Dim a = Account(lid)
        If String.Equals(nat, "US", StringComparison.OrdinalIgnoreCase) Then
            a.balUS = Math.Round(a.balUS + amt, 2)
        Else
            a.bal = Math.Round(a.bal + amt, 2)
            Dim v = FindVenue(lid)
            If v IsNot Nothing Then v.ven.bal = a.bal
        End If
    End Sub

    ' ---- tickets ----

    ''' <summary>Tickets of a community (by name) in a date range (yyyy-MM-dd, inclusive; "" = open).</summary>
    Public Function TicketsOf(ByVal cmy As String, Optional ByVal sDt As String = "", Optional ByVal eDt As String = "") As List(Of EV.transactioninfo)
        Return Tickets.FindAll(Function(t) String.Equals(t.cmy, cmy, StringComparison.OrdinalIgnoreCase) _
            AndAlso (String.IsNullOrEmpty(sDt) OrElse String.CompareOrdinal(t.dat, sDt) >= 0) _
            AndAlso (String.IsNullOrEmpty(eDt) OrElse String.CompareOrdinal(t.dat, eDt) <= 0))
    End Function

    Public Function FindTicket(ByVal ser As String) As EV.transactioninfo
        Return Tickets.Find(Function(t) t.ser = ser)
    End Function
End Class

''' <summary>One venue with the community, organization and group that hold it.</summary>
Public Class VenueRef
    Public cmy As EV.Community
    Public org As EV.orginfo
    Public grp As EV.grpinfo
    Public ven As EV.veninfo
End Class

<XmlType([Namespace]:=Store.NS)>
Public Class PostRow
    <XmlAttribute> Public cmy As String
    <XmlAttribute> Public pwd As String
End Class

''' <summary>Balances and pin maps of one lid (a venue's terminal or an organization's bank, orginfo.bnk).</summary>
<XmlType([Namespace]:=Store.NS)>
Public Class AccountRow
    <XmlAttribute> Public lid As Long
    <XmlAttribute> Public bal As Double
    <XmlAttribute> Public balUS As Double
    <XmlAttribute> Public acc As String
    <XmlAttribute> Public pin As String
    <XmlAttribute> Public accUS As String
    <XmlAttribute> Public pinUS As String
End Class

<XmlType([Namespace]:=Store.NS)>
Public Class TellerRow
    <XmlAttribute> Public usr As String
    <XmlAttribute> Public pwd As String
    <XmlAttribute> Public dtm As String
    <XmlAttribute> Public cmy As String
    <XmlAttribute> Public org As String
    <XmlAttribute> Public grp As String
    <XmlAttribute> Public tlr As Integer
    <XmlAttribute> Public mgr As String
    ''' <summary>The terminal set up for the teller (tellerSetupVenue); flg 0 not started, 1 started (tellerStart), 2 locked (tellerLock).</summary>
    <XmlAttribute> Public lid As Long
    <XmlAttribute> Public flg As Integer
End Class

''' <summary>The result of one race (tid, dat, rac): res() holds 5 win/place/show rows, then the exotics.</summary>
<XmlType([Namespace]:=Store.NS)>
Public Class ResultRow
    <XmlAttribute> Public tid As String
    <XmlAttribute> Public dat As String
    <XmlAttribute> Public rac As Integer
    ''' <summary>Set by notifyRaceOfficial.</summary>
    <XmlAttribute> Public official As Boolean
    <XmlElement("res")> Public res As New List(Of EV.raceresultinfo)
End Class

<XmlType([Namespace]:=Store.NS)>
Public Class TransferRow
    <XmlAttribute> Public xid As Integer
    <XmlAttribute> Public dtm As String
    <XmlAttribute> Public cmy As String
    <XmlAttribute> Public org As String
    <XmlAttribute> Public grp As String
    <XmlAttribute> Public lidS As Long
    <XmlAttribute> Public amtS As Double
    <XmlAttribute> Public natS As String
    <XmlAttribute> Public lidD As Long
    <XmlAttribute> Public amtD As Double
    <XmlAttribute> Public natD As String
    <XmlAttribute> Public reason As String
End Class
