' Stand-in for the racing hub web service's methods (EVVETIX.Service1: ws<CMY>.asmx, wsPOST.asmx and
' the terminals host): no real hub is reachable, so each method here computes its answer from the
' Store or from what was sent, and each write changes the Store so later reads show it.
Option Strict Off
Option Explicit On
Option Infer On

Imports System.Xml.Linq
Imports EV = DraviNia.EVVETIX

Public Class Hub
    Const OK As String = "success"
    Private ReadOnly st As Store
    ''' <summary>POST mode (wsPOST.asmx): the community last opened there with GetCommunity.</summary>
    Private postCmy As String
    ''' <summary>The community of the current request (from the host/path, or postCmy in POST mode).</summary>
    Private cy As EV.Community
    Private a As XElement()

    Public Sub New(ByVal st As Store)
        Me.st = st
    End Sub

    ''' <summary>Answers method op of community name ("POST" = POST mode); Nothing when op is unknown.</summary>
    Public Function Answer(ByVal name As String, ByVal op As String, ByVal args As XElement()) As Object
        a = args
        If name = "POST" Then
            If op = "GetCommunity" AndAlso st.FindCommunity(S(0)) IsNot Nothing Then postCmy = S(0)
            cy = st.FindCommunity(postCmy)
        Else
            cy = st.FindCommunity(name)
        End If
        Select Case op
            Case "GetCommunity" : Return If(name = "POST", PostCommunity(S(0)), GetCommunity(S(0)))
            Case "GetUserStatus" : Return GetUserStatus(S(0), S(1))
            Case "GetTracks" : Return GetTracks(L(0))
            Case "GetTrack" : Return GetTrack(S(0))
            Case "GetRaceResult" : Return GetRaceResult(S(0), S(1), I(2))
            Case "GetBalance" : Return GetBalance(L(0))
            Case "GetBalanceUS" : Return GetBalanceUS(L(0))
            Case "GetBalanceComs" : Return GetBalanceComs(I(0), S(1), S(2))
            Case "transferFunds" : Return transferFunds(L(0), D(1), S(2), L(3), D(4), S(5), S(6))
            Case "AdjustAccount" : Return AdjustAccount(L(0), D(1), S(2))
            Case "getAccountPin" : Return getAccountPin(L(0))
            Case "DeleteVenue" : Return DeleteVenue(L(0))
            Case "AddGroup" : Return AddGroup(S(0), S(1), S(2), D(3), D(4))
            Case "DeleteGroup" : Return DeleteGroup(S(0), S(1))
            Case "NewTerminal" : Return NewTerminal(Obj(Of EV.Venue)(0))
            Case "UpdateVenue" : Return UpdateVenue(Obj(Of EV.Venue)(0))
            Case "AddPinMap" : Return AddPinMap(L(0), S(1), S(2))
            Case "UpdatePinMapUS" : Return UpdatePinMapUS(L(0), S(1), S(2))
            Case "ResetTermialKeepAlive" : Return ResetTermialKeepAlive(L(0))
            Case "ResetCommunity" : Return ResetCommunity(S(0), S(1), B(2))
            Case "ResetProgram" : Return ResetProgram(S(0))
            Case "setJobBalance" : Return setJobBalance()
            Case "notifyRaceOfficial" : Return notifyRaceOfficial(S(0), S(1), I(2))
            Case "SetupGWS" : Return SetupGWS(S(0))
            Case "UpdateTransaction" : Return UpdateTransaction(Obj(Of EV.transactioninfo)(0))
            Case "lstBetStatus" : Return lstBetStatus(S(0))
            Case "GetBetStatus" : Return GetBetStatus(L(0), I(1), S(2), S(3), S(4), B(5))
            Case "GetEditTransactions" : Return GetEditTransactions(L(0), S(1), S(2), S(3), S(4), S(5), S(6), I(7), I(8), S(9))
            Case "GetLoginPassword" : Return GetLoginPassword(S(0), S(1), S(2), S(3))
            Case "AddLoginPassword" : Return AddLoginPassword(S(0), S(1), S(2), S(3), S(4), S(5), I(6))
            Case "SetLoginPassword" : Return SetLoginPassword(S(0), S(1), S(2), S(3), S(4))
            Case "newLoginPassword" : Return newLoginPassword(S(0), S(1), S(2))
            Case "DeleteUser" : Return DeleteUser(S(0), S(1), S(2))
            Case "tellerExists" : Return tellerExists(S(0), S(1), S(2), S(3))
            Case "tellerAdd" : Return tellerAdd(S(0), S(1), S(2), S(3), S(4), S(5), I(6), S(7))
            Case "tellerDelete" : Return tellerDelete(S(0), S(1), S(2), S(3), S(4), I(5), S(6))
            Case "oblanixDateSummary" : Return oblanixDateSummary(L(0), S(1), S(2), S(3), S(4), B(5))
            Case "GetVoucherReport" : Return GetVoucherReport(S(0), S(1), L(2), S(3), S(4))
            Case "SendMessage" : Return SendMessage(S(0), S(1), S(2), L(3), S(4))
            Case "GetTerminals" : Return GetTerminals(S(0), S(1))
            Case "SetTerminalFlag" : Return SetTerminalFlag(L(0), I(1))
            Case "SetExcSymbol", "SetExtSymbol", "SetLocalRate", "SetBaseRate", "SetOrgRate" : Return SetOrgValue(op, S(0), S(1))
            Case "SetWinTaxFactor", "SetSaleTaxFactor" : Return SetGroupTax(op, S(0), S(1), CSng(D(2)))
            Case "tellersAvailable" : Return tellersAvailable(S(0), S(1), S(2))
            Case "tellerStart" : Return tellerStart(S(0), S(1), S(2), S(3))
            Case "tellerLock" : Return tellerLock(S(0), S(1), S(2), S(3))
            Case "tellerSetupVenue" : Return tellerSetupVenue(S(0), S(1), S(2), S(3), L(4))
        End Select
        Return Nothing
    End Function

#Region "arguments by position"
    Private Function S(ByVal n As Integer) As String
        Return If(n < a.Length, a(n).Value, "")
    End Function
    Private Function D(ByVal n As Integer) As Double
        Dim v As Double
        Double.TryParse(S(n), Globalization.NumberStyles.Float, Store.Inv, v)
        Return v
    End Function
    Private Function L(ByVal n As Integer) As Long
        Return CLng(D(n))
    End Function
    Private Function I(ByVal n As Integer) As Integer
        Return CInt(D(n))
    End Function
    Private Function B(ByVal n As Integer) As Boolean
        Return S(n).Trim().ToLowerInvariant() = "true" OrElse S(n).Trim() = "1"
    End Function
    Private Function Obj(Of T)(ByVal n As Integer) As T
        Dim x = a(n)
        Dim ser = Program.Serializer(GetType(T), x.Name.LocalName, x.Name.NamespaceName)
        Using r = x.CreateReader()
            Return CType(ser.Deserialize(r), T)
        End Using
    End Function
#End Region

#Region "helpers"
    Private Shared Function Same(ByVal x As String, ByVal y As String) As Boolean
        Return String.Equals(If(x, "").Trim(), If(y, "").Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>A date as yyyy-MM-dd whatever form it came in (Nothing stays Nothing).</summary>
    Private Shared Function Day(ByVal x As String) As String
        Dim t As Date
        If Date.TryParse(x, Store.Inv, Globalization.DateTimeStyles.None, t) Then Return t.ToString("yyyy-MM-dd", Store.Inv)
        Return x
    End Function

    ''' <summary>The venue with this lid in the current community.</summary>
    Private Function Ven(ByVal lid As Long) As VenueRef
        Return st.Venues(cy).Find(Function(v) v.ven.lid = lid)
    End Function

    ''' <summary>A lid the current community knows: a venue's terminal or an organization's bank.</summary>
    Private Function Known(ByVal lid As Long) As Boolean
        If Ven(lid) IsNot Nothing Then Return True
        Return cy IsNot Nothing AndAlso cy.org.Any(Function(o) CLng(o.bnk) = lid)
    End Function

    Private Function Bal(ByVal lid As Long) As EV.balance
        Dim r As New EV.balance
        If Not Known(lid) Then
            r.exm = "ACCOUNT NOT FOUND " & lid : r.exmUS = r.exm
        Else
            Dim ac = st.Account(lid)
            r.exm = OK : r.exmUS = OK
            r.bal = Store.Money(ac.bal) : r.balUS = Store.Money(ac.balUS)
        End If
        Return r
    End Function

    Private Function FindUser(ByVal org As String, ByVal grp As String, ByVal user As String) As EV.usrinfo
        Dim g = st.FindGroup(cy, org, grp)
        If g Is Nothing Then Return Nothing
        Return g.usr.FirstOrDefault(Function(u) Same(u.usr, user))
    End Function

    ''' <summary>Tickets of the current community in a date range, by lid (when > 0) or organization and group.</summary>
    Private Function Tickets(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As List(Of EV.transactioninfo)
        If cy Is Nothing Then Return New List(Of EV.transactioninfo)
        Return st.TicketsOf(cy.cmy, Day(sDt), Day(eDt)).FindAll(Function(t) _
            If(lid > 0, t.lid = lid, (org = "" OrElse Same(t.org, org)) AndAlso (grp = "" OrElse Same(t.grp, grp)))) _
            .OrderBy(Function(t) t.dat).ThenBy(Function(t) t.ser).ToList()
    End Function

    Private Function Trx(ByVal l As List(Of EV.transactioninfo)) As EV.Transactions
        Return New EV.Transactions With {.exm = If(cy Is Nothing, "COMMUNITY NOT FOUND", OK), .ntx = l.Count, .trx = l.ToArray()}
    End Function

#End Region

#Region "community and login"
    Public Function GetCommunity(ByVal cmy As String) As EV.Community
        Dim c = st.FindCommunity(cmy)
        If c Is Nothing Then Return New EV.Community With {.exm = "COMMUNITY NOT FOUND " & cmy, .cmy = cmy, .org = New EV.orginfo() {}}
        st.Recount(c)
        c.exm = OK
        Return c
    End Function

    ''' <summary>The POST server is another server: it answers the community with its own POST password.</summary>
    Public Function PostCommunity(ByVal cmy As String) As EV.Community
        Dim c = GetCommunity(cmy)
        Dim p = st.PostLogins.Find(Function(x) String.Equals(x.cmy, cmy, StringComparison.OrdinalIgnoreCase))
        If c.exm <> OK Or p Is Nothing Then Return New EV.Community With {.exm = "COMMUNITY NOT FOUND " & cmy, .cmy = cmy, .org = New EV.orginfo() {}}
        Return New EV.Community With {.exm = OK, .hub = c.hub, .cmy = c.cmy, .pwd = p.pwd, .sys = c.sys, .web = c.web, .nav = c.nav, .nog = c.nog, .org = c.org}
    End Function

    ''' <summary>User login (AFC, AFK): the user name is matched without case, the password exactly.</summary>
    Public Function GetUserStatus(ByVal nam As String, ByVal pwd As String) As EV.UserInfo
        Dim r As New EV.UserInfo With {.nam = nam}
        If cy Is Nothing Then r.exm = "COMMUNITY NOT FOUND" : Return r
        For Each o In cy.org
            For Each g In o.grp
                Dim u = g.usr.FirstOrDefault(Function(x) Same(x.usr, nam))
                If u Is Nothing Then Continue For
                If u.pwd <> pwd Then r.exm = "PASSWORD INCORRECT" : Return r
                r.exm = OK : r.nam = u.usr : r.cmy = cy.cmy : r.org = o.org : r.grp = g.grp : r.lev = u.lev : r.log = 1
                Return r
            Next
        Next
        r.exm = "USER NOT FOUND"
        Return r
    End Function
#End Region

#Region "tracks and results"
    Public Function GetTracks(ByVal lid As Long) As EV.Tracks
        Dim r As New EV.Tracks With {.exm = OK, .trk = st.Tracks.ToArray()}
        If lid > 0 Then
            Dim v = Ven(lid)
            If v Is Nothing Then Return New EV.Tracks With {.exm = "TERMINAL NOT FOUND " & lid, .trk = New EV.tracksinfo() {}}
            r.bal = Store.Money(st.Account(lid).bal) : r.job = v.ven.job : r.tx1 = v.ven.tx1 : r.tx2 = v.ven.tx2
        End If
        For n = 0 To r.trk.Length - 1 : r.trk(n).tdx = n : Next
        r.nts = r.trk.Length
        Return r
    End Function

    Public Function GetTrack(ByVal tid As String) As EV.Tracks
        Dim t = st.Tracks.Find(Function(x) Same(x.tid, tid))
        If t Is Nothing Then Return New EV.Tracks With {.exm = "TRACK NOT FOUND " & tid, .nts = 0, .trk = New EV.tracksinfo() {}}
        Return New EV.Tracks With {.exm = OK, .nts = 1, .trk = {t}}
    End Function

    Private Function Result(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As ResultRow
        Return st.Results.Find(Function(x) Same(x.tid, tid) AndAlso x.dat = Day(dat) AndAlso x.rac = rac)
    End Function

    ''' <summary>res() holds the five win/place/show rows first, then the exotic pools; nre counts them.</summary>
    Public Function GetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As EV.RaceResult
        Dim x = Result(tid, dat, rac)
        If x Is Nothing Then Return New EV.RaceResult With {.exm = "NO RESULT " & tid & " " & Day(dat) & " RACE " & rac, .rac = rac}
        Return New EV.RaceResult With {.exm = OK, .rac = rac, .nre = x.res.Count, .res = x.res.ToArray()}
    End Function

    ''' <summary>Makes a race's result official: active tickets on it become resolved, the track moves past it.</summary>
    Public Function notifyRaceOfficial(ByVal cmy As String, ByVal tid As String, ByVal rac As Integer) As String
        Dim t = st.Tracks.Find(Function(z) Same(z.tid, tid))
        If t Is Nothing Then Return "TRACK NOT FOUND " & tid
        Dim x = Result(tid, t.dat, rac)
        If x Is Nothing Then Return "NO RESULT FOR RACE " & rac
        x.official = True
        For Each k In st.Tickets.FindAll(Function(z) Same(z.tid, tid) AndAlso z.dat = t.dat AndAlso z.rac = rac AndAlso z.flg = 1)
            k.flg = 2
        Next
        If t.crc <= rac AndAlso rac < t.nrs Then t.crc = rac + 1
        Return OK
    End Function

    ''' <summary>Reloads a track: its current race goes back to the first race without an official result.</summary>
    Public Function ResetProgram(ByVal tid As String) As String
        Dim t = st.Tracks.Find(Function(z) Same(z.tid, tid))
        If t Is Nothing Then Return "TRACK NOT FOUND " & tid
        t.crc = 1
        Do While t.crc < t.nrs AndAlso st.Results.Exists(Function(z) Same(z.tid, tid) AndAlso z.dat = t.dat AndAlso z.rac = t.crc AndAlso z.official)
            t.crc += 1
        Loop
        Return OK
    End Function
#End Region

#Region "balances and accounts"
    Public Function GetBalance(ByVal lid As Long) As EV.balance
        Return Bal(lid)
    End Function

    Public Function GetBalanceUS(ByVal lid As Long) As EV.balance
        Return Bal(lid)
    End Function

    ''' <summary>The accounts of every venue of an organization (and group, when given).</summary>
    Public Function GetBalanceComs(ByVal typ As Integer, ByVal org As String, ByVal grp As String) As EV.balanceComs
        If st.FindOrg(cy, org) Is Nothing Then Return New EV.balanceComs With {.exm = "ORGANIZATION NOT FOUND " & org, .venue = New EV.account() {}}
        Dim l As New List(Of EV.account)
        For Each v In st.Venues(cy, org, grp)
            Dim ac = st.Account(v.ven.lid)
            l.Add(New EV.account With {.exm = OK, .exmUS = OK, .lid = v.ven.lid.ToString(), .org = v.org.org, .grp = v.grp.grp, .ven = v.ven.ven,
                  .acc = ac.acc, .pin = ac.pin, .bal = Store.Money(ac.bal), .accUS = ac.accUS, .pinUS = ac.pinUS, .balUS = Store.Money(ac.balUS)})
        Next
        Return New EV.balanceComs With {.exm = OK, .cnt = l.Count, .venue = l.ToArray()}
    End Function

    ''' <summary>Moves amtS (negative) from lidS and amtD to lidD, each in its currency ("" local, "US"); refuses an overdraft.</summary>
    Public Function transferFunds(ByVal lidS As Long, ByVal amtS As Double, ByVal natS As String, ByVal lidD As Long, ByVal amtD As Double, ByVal natD As String, ByVal reason As String) As EV.balance
        Dim r As New EV.balance
        If Not Known(lidS) OrElse Not Known(lidD) Then r.exm = "ACCOUNT NOT FOUND " & If(Known(lidS), lidD, lidS) : Return r
        Dim ac = st.Account(lidS)
        If If(Same(natS, "US"), ac.balUS, ac.bal) + amtS < 0 Then r.exm = "Insufficient funds" : Return r
        st.Move(lidS, amtS, natS)
        st.Move(lidD, amtD, natD)
        Dim v = Ven(lidS)
        st.Transfers.Add(New TransferRow With {.xid = st.Transfers.Count + 1, .dtm = Store.Now(), .cmy = cy.cmy,
            .org = If(v Is Nothing, "", v.org.org), .grp = If(v Is Nothing, "", v.grp.grp),
            .lidS = lidS, .amtS = amtS, .natS = natS, .lidD = lidD, .amtD = amtD, .natD = natD, .reason = reason})
        Return Bal(lidS)
    End Function

    ''' <summary>Adds amt to a lid's local balance (a hub operator's adjustment, logged as a transfer from lid 0).</summary>
    Public Function AdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal reason As String) As EV.balance
        If Not Known(lid) Then Return Bal(lid)
        st.Move(lid, amt, "")
        Dim v = Ven(lid)
        st.Transfers.Add(New TransferRow With {.xid = st.Transfers.Count + 1, .dtm = Store.Now(), .cmy = cy.cmy,
            .org = If(v Is Nothing, "", v.org.org), .grp = If(v Is Nothing, "", v.grp.grp), .lidD = lid, .amtD = amt, .natD = "", .reason = reason})
        Return Bal(lid)
    End Function

    Public Function getAccountPin(ByVal lid As Long) As EV.AccPin
        If Ven(lid) Is Nothing Then Return New EV.AccPin With {.exm = "LID NOT FOUND " & lid}
        Dim ac = st.Account(lid)
        Return New EV.AccPin With {.exm = OK, .acc = ac.acc, .pin = ac.pin, .accUS = ac.accUS, .pinUS = ac.pinUS}
    End Function

    ''' <summary>The pin map (account and PIN that log a terminal in); getAccountPin and the venue's pcc/ppn show it.</summary>
    Public Function AddPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
        Dim v = Ven(lid)
        If v Is Nothing Then Return "LID NOT FOUND " & lid
        Dim ac = st.Account(lid)
        ac.acc = acc : ac.pin = pin
        v.ven.pcc = acc : v.ven.ppn = pin
        Return OK
    End Function

    Public Function UpdatePinMapUS(ByVal lid As Long, ByVal accUS As String, ByVal pinUS As String) As String
        If Ven(lid) Is Nothing Then Return "LID NOT FOUND " & lid
        Dim ac = st.Account(lid)
        ac.accUS = accUS : ac.pinUS = pinUS
        Return OK
    End Function
#End Region

#Region "groups and venues"
    Public Function AddGroup(ByVal org As String, ByVal grp As String, ByVal grpLower As String, ByVal wtax As Double, ByVal staxR As Double) As String
        Dim o = st.FindOrg(cy, org)
        If o Is Nothing Then Return "ORGANIZATION NOT FOUND " & org
        If String.IsNullOrWhiteSpace(grp) Then Return "GROUP NAME REQUIRED"
        If st.FindGroup(cy, org, grp) IsNot Nothing Then Return "EXISTING GROUP " & grp
        Dim g As New EV.grpinfo With {.org = o.org, .grp = grp.Trim(), .pwd = grpLower, .exx = CSng(wtax), .sxx = CSng(staxR),
            .idl = If(o.grp.Length > 0, o.grp(0).idl, 30), .ven = New EV.veninfo() {}, .usr = New EV.usrinfo() {}}
        o.grp = o.grp.Concat({g}).ToArray()
        st.Recount(cy)
        Return OK
    End Function

    Public Function DeleteGroup(ByVal org As String, ByVal grp As String) As String
        Dim o = st.FindOrg(cy, org)
        Dim g = st.FindGroup(cy, org, grp)
        If g Is Nothing Then Return "GROUP NOT FOUND " & org & "/" & grp
        o.grp = o.grp.Where(Function(x) x IsNot g).ToArray()
        st.Recount(cy)
        Return OK
    End Function

    ''' <summary>Adds a terminal to the venue's organization and group under a new lid; returns it with that lid.</summary>
    Public Function NewTerminal(ByVal w As EV.Venue) As EV.Venue
        Dim g = st.FindGroup(cy, w.org, w.grp)
        If g Is Nothing Then w.exm = "GROUP NOT FOUND " & w.org & "/" & w.grp : Return w
        w.lid = st.NextLid()
        w.bal = 0
        Dim v As New EV.veninfo With {.org = g.org, .grp = g.grp, .ven = w.ven, .lid = w.lid, .typ = w.typ, .bal = 0, .cid = w.cid,
            .acc = w.acc, .pin = w.pin, .pcc = w.acc, .ppn = w.pin, .job = w.job, .tx1 = w.tx1, .tx2 = w.tx2, .flg = w.flg}
        g.ven = g.ven.Concat({v}).ToArray()
        Dim ac = st.Account(w.lid)
        ac.acc = w.acc : ac.pin = w.pin
        st.Recount(cy)
        w.exm = OK
        Return w
    End Function

    ''' <summary>Writes every field sent; a new organization/group moves the venue there, a new balance is logged as an adjustment.</summary>
    Public Function UpdateVenue(ByVal w As EV.Venue) As String
        Dim v = Ven(w.lid)
        If v Is Nothing Then Return "VENUE NOT FOUND " & w.lid
        If Not Same(v.org.org, w.org) OrElse Not Same(v.grp.grp, w.grp) Then
            Dim g = st.FindGroup(cy, w.org, w.grp)
            If g Is Nothing Then Return "GROUP NOT FOUND " & w.org & "/" & w.grp
            v.grp.ven = v.grp.ven.Where(Function(x) x IsNot v.ven).ToArray()
            g.ven = g.ven.Concat({v.ven}).ToArray()
            v.ven.org = g.org : v.ven.grp = g.grp
            st.Recount(cy)
        End If
        With v.ven
            .ven = w.ven : .typ = w.typ : .cid = w.cid : .acc = w.acc : .pin = w.pin
            .job = w.job : .tx1 = w.tx1 : .tx2 = w.tx2 : .flg = w.flg
        End With
        Dim diff = Math.Round(w.bal - st.Account(w.lid).bal, 2)
        If diff <> 0 Then AdjustAccount(w.lid, diff, "UpdateVenue")
        Return OK
    End Function

    Public Function DeleteVenue(ByVal lid As Long) As String
        Dim v = Ven(lid)
        If v Is Nothing Then Return "VENUE NOT FOUND " & lid
        v.grp.ven = v.grp.ven.Where(Function(x) x IsNot v.ven).ToArray()
        st.Recount(cy)
        Return OK
    End Function
#End Region

#Region "terminal and tote commands"
    Public Function ResetTermialKeepAlive(ByVal lid As Long) As Object
        If Ven(lid) Is Nothing Then Return "LID NOT FOUND " & lid
        Return OK
    End Function

    Public Function ResetCommunity(ByVal cmy As String, ByVal reg As String, ByVal flg As Boolean) As String
        Return OK
    End Function

    Public Function setJobBalance() As String
        Return OK
    End Function

    Public Function SetupGWS(ByVal cmy As String) As String
        Return "complete"
    End Function
#End Region

#Region "tickets"
    ''' <summary>Filters: lid (or organization/group), dates, tid, sig, race; typ 1 Active, 2 Resolved, 3 Settled (flg), 0 all.</summary>
    Public Function GetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String,
                                       ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal typ As Integer, ByVal src As String) As EV.Transactions
        Return Trx(Tickets(lid, org, grp, sDt, eDt).FindAll(Function(t) _
            (tid = "" OrElse Same(t.tid, tid)) AndAlso (sig = "" OrElse Same(t.sig, sig)) AndAlso
            (rac = 0 OrElse t.rac = rac) AndAlso (typ = 0 OrElse t.flg = typ)))
    End Function

    ''' <summary>Writes a ticket's edit (found by serial): status, amounts, withholding, settle date/time, flag.</summary>
    Public Function UpdateTransaction(ByVal n As EV.transactioninfo) As String
        Dim t = st.FindTicket(n.ser)
        If t Is Nothing OrElse cy Is Nothing OrElse Not Same(t.cmy, cy.cmy) Then Return "TICKET NOT FOUND " & n.ser
        t.sts = n.sts : t.amt = n.amt : t.pay = n.pay : t.rfd = n.rfd : t.wtx = n.wtx
        t.cdt = n.cdt : t.ctm = n.ctm : t.flg = n.flg
        Return OK
    End Function

    ''' <summary>Finalizes a ticket: settled (flg 3); an active one becomes Won or Lost by its payout.</summary>
    Public Function lstBetStatus(ByVal ser As String) As String
        Dim t = st.FindTicket(ser)
        If t Is Nothing OrElse cy Is Nothing OrElse Not Same(t.cmy, cy.cmy) Then Return "TICKET NOT FOUND " & ser
        If Same(t.sts, "Active") Then t.sts = If(t.pay > 0, "Won", "Lost")
        t.flg = 3
        If String.IsNullOrEmpty(t.cdt) Then t.cdt = Store.Today() : t.ctm = Date.Now.ToString("HH:mm")
        Return OK
    End Function

    ''' <summary>A ticket's status; with cancel=True cancels it at the tote (sts Cancel, stake refunded), unless settled.</summary>
    Public Function GetBetStatus(ByVal lid As Long, ByVal tlr As Integer, ByVal ven As String, ByVal dat As String, ByVal ser As String, ByVal cancel As Boolean) As EV.transactioninfo
        Dim t = st.FindTicket(ser)
        If t Is Nothing OrElse t.lid <> lid Then Return New EV.transactioninfo With {.exm = "TICKET NOT FOUND " & ser, .ser = ser}
        t.exm = OK
        If cancel Then
            If Same(t.sts, "Cancel") Then
                t.exm = "TICKET ALREADY CANCELLED " & ser
            ElseIf t.flg = 3 Then
                t.exm = "TICKET SETTLED, NOT CANCELLED " & ser
            Else
                t.sts = "Cancel" : t.rfd = t.amt : t.pay = 0 : t.flg = 3
                t.cdt = Store.Today() : t.ctm = Date.Now.ToString("HH:mm")
            End If
        End If
        Return t
    End Function

    ''' <summary>Per-day totals of the tickets (amount, payout, refund, count, average stake).</summary>
    Public Function oblanixDateSummary(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal inLocale As Boolean) As EV.DateSummary
        Dim l = Tickets(lid, org, grp, sDt, eDt)
        Dim rows = l.GroupBy(Function(t) t.dat).Select(Function(g) New EV.dateSummaryInfo With {.dat = g.Key, .amt = g.Sum(Function(t) t.amt),
            .pay = g.Sum(Function(t) t.pay), .rfd = g.Sum(Function(t) t.rfd), .cnt = g.Count(), .avg = Math.Round(g.Average(Function(t) t.amt), 2)}).ToArray()
        Return New EV.DateSummary With {.exm = If(cy Is Nothing, "COMMUNITY NOT FOUND", OK), .nvn = rows.Length, .trx = rows,
            .amt = l.Sum(Function(t) t.amt), .pay = l.Sum(Function(t) t.pay), .rfd = l.Sum(Function(t) t.rfd), .cnt = l.Count,
            .avg = If(l.Count = 0, 0, Math.Round(l.Average(Function(t) t.amt), 2))}
    End Function

    ''' <summary>One voucher line per venue with tickets in the range: first and last ticket day, stakes and payouts.</summary>
    Public Function GetVoucherReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sDt As String, ByVal eDt As String) As EV.Vouchers
        Dim rows As New List(Of EV.Voucher)
        For Each g In Tickets(lid, org, grp, sDt, eDt).GroupBy(Function(t) t.lid)
            Dim v = Ven(g.Key)
            Dim ac = st.Account(g.Key)
            rows.Add(New EV.Voucher With {.exm = OK, .vid = rows.Count + 1, .lid = g.Key, .ven = g.First().ven, .cid = If(v Is Nothing, 0, v.ven.cid),
                .acc = ac.acc, .pin = ac.pin, .sdt = Date.Parse(g.Min(Function(t) t.dat), Store.Inv), .edt = Date.Parse(g.Max(Function(t) t.dat), Store.Inv),
                .amt = g.Sum(Function(t) t.amt), .pay = g.Sum(Function(t) t.pay), .bal = ac.bal})
        Next
        Return New EV.Vouchers With {.exm = If(cy Is Nothing, "COMMUNITY NOT FOUND", OK), .nov = rows.Count, .vcr = rows.ToArray()}
    End Function
#End Region

#Region "users and tellers"
    ''' <summary>"password;level" of a user of the organization and group.</summary>
    Public Function GetLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal user As String) As String
        Dim u = FindUser(org, grp, user)
        If u Is Nothing Then Return "USER NOT FOUND " & user
        Return u.pwd & ";" & u.lev
    End Function

    Public Function AddLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal user As String, ByVal pwd As String, ByVal email As String, ByVal level As Integer) As String
        Dim g = st.FindGroup(cy, org, grp)
        If g Is Nothing Then Return "GROUP NOT FOUND " & org & "/" & grp
        ' A user name logs in on its own (GetUserStatus), so it must be unique in the community.
        If cy.org.Any(Function(o) o.grp.Any(Function(x) x.usr.Any(Function(u) Same(u.usr, user)))) Then Return "EXISTING USER " & user
        g.usr = g.usr.Concat({New EV.usrinfo With {.usr = user, .pwd = pwd, .eml = email, .lev = level}}).ToArray()
        st.Recount(cy)
        Return OK
    End Function

    Public Function SetLoginPassword(ByVal org As String, ByVal grp As String, ByVal user As String, ByVal pwd As String, ByVal level As String) As String
        Dim u = FindUser(org, grp, user)
        If u Is Nothing Then Return "USER NOT FOUND " & user
        Dim lv As Integer
        If Not Integer.TryParse(level, lv) OrElse lv < 1 OrElse lv > 4 Then Return "LEVEL 1 TO 4 REQUIRED"
        u.pwd = pwd : u.lev = lv
        Return OK
    End Function

    ''' <summary>Gives the user a new random password and returns it.</summary>
    Public Function newLoginPassword(ByVal org As String, ByVal grp As String, ByVal user As String) As String
        Dim u = FindUser(org, grp, user)
        If u Is Nothing Then Return "USER NOT FOUND " & user
        Const chars As String = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789"
        Dim rnd As New Random()
        u.pwd = New String(Enumerable.Range(0, 6).Select(Function(x) chars(rnd.Next(chars.Length))).ToArray())
        Return u.pwd
    End Function

    Public Function DeleteUser(ByVal org As String, ByVal grp As String, ByVal user As String) As String
        Dim g = st.FindGroup(cy, org, grp)
        Dim u = FindUser(org, grp, user)
        If u Is Nothing Then Return "USER NOT FOUND " & user
        g.usr = g.usr.Where(Function(x) x IsNot u).ToArray()
        st.Recount(cy)
        Return OK
    End Function

    Private Function Teller(ByVal user As String, ByVal org As String, ByVal grp As String) As TellerRow
        If cy Is Nothing Then Return Nothing
        Return st.Tellers.Find(Function(t) Same(t.usr, user) AndAlso Same(t.cmy, cy.cmy) AndAlso Same(t.org, org) AndAlso Same(t.grp, grp))
    End Function

    Public Function tellerExists(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As Boolean
        Return Teller(user, org, grp) IsNot Nothing
    End Function

    Public Function tellerAdd(ByVal user As String, ByVal pwd As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal tlr As Integer, ByVal manager As String) As String
        If st.FindGroup(cy, org, grp) Is Nothing Then Return "GROUP NOT FOUND " & org & "/" & grp
        If Teller(user, org, grp) IsNot Nothing Then Return "TELLER ALREADY ADDED " & user
        st.Tellers.Add(New TellerRow With {.usr = user, .pwd = pwd, .dtm = dtm, .cmy = cy.cmy, .org = org, .grp = grp, .tlr = tlr, .mgr = manager})
        Return OK
    End Function

    Public Function tellerDelete(ByVal user As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal tlr As Integer, ByVal manager As String) As String
        Dim t = Teller(user, org, grp)
        If t Is Nothing Then Return "TELLER NOT FOUND " & user
        st.Tellers.Remove(t)
        Return OK
    End Function
#End Region

#Region "forms' calls: messages, terminals, rates, teller setup"
    Public Function SendMessage(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal msg As String) As String
        If String.IsNullOrWhiteSpace(msg) Then Return "EMPTY MESSAGE"
        Return OK
    End Function

    Public Function GetTerminals(ByVal org As String, ByVal grp As String) As EV.Terminals
        Dim l = st.Venues(cy, org, grp).Select(Function(v) New EV.Terminal With {.exm = OK, .lid = v.ven.lid, .ven = v.ven.ven, .flg = v.ven.flg}).ToArray()
        Return New EV.Terminals With {.exm = If(cy Is Nothing, "COMMUNITY NOT FOUND", OK), .ntm = l.Length, .trm = l}
    End Function

    ''' <summary>Sets a terminal's flag (the venue's flg).</summary>
    Public Function SetTerminalFlag(ByVal lid As Long, ByVal flg As Integer) As String
        Dim v = Ven(lid)
        If v Is Nothing Then Return "LID NOT FOUND " & lid
        v.ven.flg = flg
        Return OK
    End Function

    ''' <summary>SetExcSymbol/SetExtSymbol/SetLocalRate (exz)/SetBaseRate (exy)/SetOrgRate (exr) of an organization.</summary>
    Public Function SetOrgValue(ByVal op As String, ByVal org As String, ByVal value As String) As String
        Dim o = st.FindOrg(cy, org)
        If o Is Nothing Then Return "ORGANIZATION NOT FOUND " & org
        Dim f As Single
        If op <> "SetExcSymbol" AndAlso op <> "SetExtSymbol" AndAlso Not Single.TryParse(value, Globalization.NumberStyles.Float, Store.Inv, f) Then Return "RATE NOT A NUMBER " & value
        Select Case op
            Case "SetExcSymbol" : o.exc = value
            Case "SetExtSymbol" : o.ext = value
            Case "SetLocalRate" : o.exz = f
            Case "SetBaseRate" : o.exy = f
            Case "SetOrgRate" : o.exr = f
        End Select
        Return OK
    End Function

    ''' <summary>SetWinTaxFactor (exx) / SetSaleTaxFactor (sxx) of a group.</summary>
    Public Function SetGroupTax(ByVal op As String, ByVal org As String, ByVal grp As String, ByVal value As Single) As String
        Dim g = st.FindGroup(cy, org, grp)
        If g Is Nothing Then Return "GROUP NOT FOUND " & org & "/" & grp
        If op = "SetWinTaxFactor" Then g.exx = value Else g.sxx = value
        Return OK
    End Function

    ''' <summary>The tellers of an organization and group, with their ticket totals.</summary>
    Public Function tellersAvailable(ByVal cmy As String, ByVal org As String, ByVal grp As String) As EV.Tellers
        If cy Is Nothing Then Return New EV.Tellers With {.exm = "COMMUNITY NOT FOUND", .tel = New EV.TellerTotals() {}}
        Dim l = st.Tellers.FindAll(Function(t) Same(t.cmy, cy.cmy) AndAlso Same(t.org, org) AndAlso (grp = "" OrElse Same(t.grp, grp))) _
            .Select(Function(t, n) New EV.TellerTotals With {.exm = OK, .idx = n + 1, .tlr = t.tlr, .nam = t.usr, .atm = t.dtm, .act = If(t.flg = 1, 1, 0), .flg = t.flg, .lid = t.lid}).ToArray()
        Return New EV.Tellers With {.exm = OK, .ntl = l.Length, .tel = l}
    End Function

    ''' <summary>Starts a teller's shift on the terminal set up for the teller (tellerSetupVenue).</summary>
    Public Function tellerStart(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As EV.Terminal
        Dim t = Teller(user, org, grp)
        If t Is Nothing Then Return New EV.Terminal With {.exm = "TELLER NOT FOUND " & user}
        If t.lid = 0 Then Return New EV.Terminal With {.exm = "NO VENUE SET UP FOR " & user}
        Dim v = Ven(t.lid)
        If v Is Nothing Then Return New EV.Terminal With {.exm = "LID NOT FOUND " & t.lid}
        t.flg = 1
        Return New EV.Terminal With {.exm = OK, .lid = t.lid, .ven = v.ven.ven, .flg = v.ven.flg}
    End Function

    Public Function tellerLock(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As String
        Dim t = Teller(user, org, grp)
        If t Is Nothing Then Return "TELLER NOT FOUND " & user
        t.flg = 2
        Return OK
    End Function

    Public Function tellerSetupVenue(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long) As String
        Dim t = Teller(user, org, grp)
        If t Is Nothing Then Return "TELLER NOT FOUND " & user
        If Ven(lid) Is Nothing Then Return "LID NOT FOUND " & lid
        t.lid = lid
        Return OK
    End Function
#End Region
End Class
