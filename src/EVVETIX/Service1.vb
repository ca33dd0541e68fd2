Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVVETIX
    
    ''' <summary>
    ''' SOAP client for the community hub: document/literal, one blocking method per call the
    ''' program makes. The code points Url at the community's own service at login.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' MyBase.New sets the SoapHttpClientProtocol defaults, including the 100-second
            ' timeout, before Url is assigned.
            MyBase.New
            ' The starting Url is read from application settings. Each call on this instance posts
            ' to whatever Url holds at that moment, so reassigning it redirects every later call
            ' made through the same object.
            Me.Url = Global.DraviNia.My.MySettings.Default.DraviNia_EVVETIX_Service1
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCommunity(ByVal cmy As String) As Community
            ' Only cmy is sent. The reply fills a new Community object through its XML mapping.
            Dim results() As Object = Me.Invoke("GetCommunity", New Object() {cmy})
            ' A missing result element yields Nothing here, so callers must check before reading
            ' Community members.
            Return CType(results(0),Community)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetUserStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserStatus(ByVal nam As String, ByVal pwd As String) As UserInfo
            ' nam and pwd are placed in the request body as given. Apart from XML escaping,
            ' nothing here encodes or transforms pwd.
            Dim results() As Object = Me.Invoke("GetUserStatus", New Object() {nam, pwd})
            ' A UserInfo comes back. If the reply carries no result, the caller gets Nothing
            ' rather than an exception.
            Return CType(results(0),UserInfo)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTracks", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTracks(ByVal lid As Long) As Tracks
            ' GetTracks is keyed by the numeric lid, sent as xs:long. GetTrack below takes a
            ' string tid, yet both return the same Tracks type.
            Dim results() As Object = Me.Invoke("GetTracks", New Object() {lid})
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTrack", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTrack(ByVal tid As String) As Tracks
            ' Even for a single tid, the result is the Tracks type. Callers therefore handle the
            ' same shape they get from GetTracks.
            Dim results() As Object = Me.Invoke("GetTrack", New Object() {tid})
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaceResult", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As RaceResult
            ' dat is a String, so it is sent in whatever format the caller builds; no date
            ' conversion happens on the client. rac is sent as xs:int after it.
            Dim results() As Object = Me.Invoke("GetRaceResult", New Object() {tid, dat, rac})
            Return CType(results(0),RaceResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBalance", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal lid As Long) As balance
            ' GetBalance and GetBalanceUS send the same single lid and both deserialize into
            ' balance. Only the operation name tells the service which one is meant.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {lid})
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBalanceUS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalanceUS(ByVal lid As Long) As balance
            ' The result shape is the same as GetBalance's, so a caller can swap the two calls
            ' without touching how it reads the reply.
            Dim results() As Object = Me.Invoke("GetBalanceUS", New Object() {lid})
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBalanceComs", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalanceComs(ByVal typ As Integer, ByVal org As String, ByVal grp As String) As balanceComs
            ' typ goes first as xs:int, then org and grp. The result type is balanceComs, not
            ' balance.
            Dim results() As Object = Me.Invoke("GetBalanceComs", New Object() {typ, org, grp})
            Return CType(results(0),balanceComs)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/transferFunds", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function transferFunds(ByVal lidS As Long, ByVal amtS As Double, ByVal natS As String, ByVal lidD As Long, ByVal amtD As Double, ByVal natD As String, ByVal reason As String) As balance
            ' Values go out in source-then-destination order: lidS, amtS, natS, then lidD, amtD,
            ' natD, then reason. The client computes nothing between the two amounts. For example,
            ' amtS 100 and amtD 95 are sent exactly as 100 and 95, so any conversion between them
            ' is the caller's job.
            Dim results() As Object = Me.Invoke("transferFunds", New Object() {lidS, amtS, natS, lidD, amtD, natD, reason})
            ' The balance returned is whatever the service reports after the transfer. This proxy
            ' keeps no local copy and updates no state.
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AdjustAccount", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal reason As String) As balance
            ' amt is a Double sent as xs:double with its sign unchanged. So -25.0 and 25.0 reach
            ' the service as different requests.
            Dim results() As Object = Me.Invoke("AdjustAccount", New Object() {lid, amt, reason})
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/getAccountPin", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAccountPin(ByVal lid As Long) As AccPin
            ' Only lid is sent. The reply becomes a new AccPin object.
            Dim results() As Object = Me.Invoke("getAccountPin", New Object() {lid})
            Return CType(results(0),AccPin)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DeleteVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteVenue(ByVal lid As Long) As String
            ' DeleteVenue identifies the venue by lid alone. The reply is returned as text, with
            ' no local check of what it says.
            Dim results() As Object = Me.Invoke("DeleteVenue", New Object() {lid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddGroup", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroup(ByVal org As String, ByVal grp As String, ByVal grpLower As String, ByVal wtax As Double, ByVal staxR As Double) As String
            ' grp and grpLower both come from the caller; nothing here derives one from the other.
            ' For example, "North" with "north" and "North" with "NORTH" are sent exactly as
            ' given. wtax and staxR go as xs:double.
            Dim results() As Object = Me.Invoke("AddGroup", New Object() {org, grp, grpLower, wtax, staxR})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DeleteGroup", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroup(ByVal org As String, ByVal grp As String) As String
            ' Only org and grp are sent, in the same leading order as AddGroup.
            Dim results() As Object = Me.Invoke("DeleteGroup", New Object() {org, grp})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/NewTerminal", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewTerminal(ByVal ven As Venue) As Venue
            ' NewTerminal serializes the whole Venue and returns a Venue built fresh from the
            ' reply, not the instance passed in. Values the service assigns must be read from the
            ' return value.
            Dim results() As Object = Me.Invoke("NewTerminal", New Object() {ven})
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateVenue(ByVal ven As Venue) As String
            ' UpdateVenue sends the same Venue type but returns only text, so the caller's object
            ' is not refreshed by this call.
            Dim results() As Object = Me.Invoke("UpdateVenue", New Object() {ven})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddPinMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
            ' acc and pin travel as strings, so leading zeros survive; for example, "0042" is sent
            ' as "0042", not 42.
            Dim results() As Object = Me.Invoke("AddPinMap", New Object() {lid, acc, pin})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdatePinMapUS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePinMapUS(ByVal lid As Long, ByVal accUS As String, ByVal pinUS As String) As String
            ' The argument pattern is the same as AddPinMap's: lid first, then an account string
            ' and a pin string.
            Dim results() As Object = Me.Invoke("UpdatePinMapUS", New Object() {lid, accUS, pinUS})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetTermialKeepAlive", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetTermialKeepAlive(ByVal lid As Long) As Object
            ' The return type is Object, so the XmlSerializer fills results(0) with whatever the
            ' reply element holds, possibly Nothing. The CType on the next line performs no
            ' conversion.
            Dim results() As Object = Me.Invoke("ResetTermialKeepAlive", New Object() {lid})
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetCommunity(ByVal cmy As String, ByVal reg As String, ByVal flg As Boolean) As String
            ' flg is sent as xs:boolean after cmy and reg. Because it is a Boolean, an unset value
            ' goes out as false.
            Dim results() As Object = Me.Invoke("ResetCommunity", New Object() {cmy, reg, flg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetProgram(ByVal tid As String) As String
            ' Only tid is sent, as a string.
            Dim results() As Object = Me.Invoke("ResetProgram", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/setJobBalance", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setJobBalance() As String
            ' The empty array matches the parameterless signature, so the request element carries
            ' no children.
            Dim results() As Object = Me.Invoke("setJobBalance", New Object() {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRaceOfficial", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRaceOfficial(ByVal cmy As String, ByVal tid As String, ByVal rac As Integer) As String
            ' Values go out in the order cmy, tid, then rac as xs:int.
            Dim results() As Object = Me.Invoke("notifyRaceOfficial", New Object() {cmy, tid, rac})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetupGWS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetupGWS(ByVal cmy As String) As String
            ' Only cmy is sent. The reply is returned as text.
            Dim results() As Object = Me.Invoke("SetupGWS", New Object() {cmy})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateTransaction", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTransaction(ByVal nfo As transactioninfo) As String
            ' nfo is serialized in full when this call runs. Changing the object afterwards does
            ' not affect what was sent.
            Dim results() As Object = Me.Invoke("UpdateTransaction", New Object() {nfo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/lstBetStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function lstBetStatus(ByVal ser As String) As String
            ' lstBetStatus takes ser and returns plain text. GetBetStatus below returns a
            ' structured transactioninfo instead.
            Dim results() As Object = Me.Invoke("lstBetStatus", New Object() {ser})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetStatus(ByVal lid As Long, ByVal tlr As Integer, ByVal ven As String, ByVal dat As String, ByVal ser As String, ByVal cancel As Boolean) As transactioninfo
            ' Six positional values go out: lid, tlr, ven, dat, ser, cancel. ven, dat and ser are
            ' all strings, so swapping any two still compiles but sends wrong fields. cancel is
            ' sent as xs:boolean.
            Dim results() As Object = Me.Invoke("GetBetStatus", New Object() {lid, tlr, ven, dat, ser, cancel})
            Return CType(results(0),transactioninfo)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetEditTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal typ As Integer, ByVal src As String) As Transactions
            ' Ten positional values go out. org, grp, sDt, eDt, tid and sig are adjacent strings,
            ' so a misordered argument compiles and silently queries the wrong fields. rac and typ
            ' are sent as xs:int, and src goes last.
            Dim results() As Object = Me.Invoke("GetEditTransactions", New Object() {lid, org, grp, sDt, eDt, tid, sig, rac, typ, src})
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/getJackpot", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getJackpot() As System.Data.DataSet
            ' getJackpot sends no arguments. It returns a DataSet rebuilt from the schema and data
            ' in the reply.
            Dim results() As Object = Me.Invoke("getJackpot", New Object() {})
            ' The DataSet comes back as a new object each call, so edits to an earlier result do
            ' not carry over.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/putJackpot", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function putJackpot(ByVal ds As System.Data.DataSet) As String
            ' The DataSet is serialized with its schema and row state, exactly as it stands when
            ' the call is made.
            Dim results() As Object = Me.Invoke("putJackpot", New Object() {ds})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal user As String) As String
            ' Four strings go out in the order cmy, org, grp, user.
            Dim results() As Object = Me.Invoke("GetLoginPassword", New Object() {cmy, org, grp, user})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal user As String, ByVal pwd As String, ByVal email As String, ByVal level As Integer) As String
            ' level is an Integer here, while SetLoginPassword takes level as a String. So the
            ' same level is passed as 3 to this call and as "3" to that one.
            Dim results() As Object = Me.Invoke("AddLoginPassword", New Object() {cmy, org, grp, user, pwd, email, level})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLoginPassword(ByVal org As String, ByVal grp As String, ByVal user As String, ByVal pwd As String, ByVal level As String) As String
            ' Unlike AddLoginPassword, this call sends no cmy or email. The five values start at
            ' org.
            Dim results() As Object = Me.Invoke("SetLoginPassword", New Object() {org, grp, user, pwd, level})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/newLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function newLoginPassword(ByVal org As String, ByVal grp As String, ByVal user As String) As String
            ' newLoginPassword sends only org, grp and user; the client supplies no password
            ' value.
            Dim results() As Object = Me.Invoke("newLoginPassword", New Object() {org, grp, user})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DeleteUser", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUser(ByVal org As String, ByVal grp As String, ByVal user As String) As String
            ' The three strings go in the same order as newLoginPassword, so the two argument
            ' lists line up one for one.
            Dim results() As Object = Me.Invoke("DeleteUser", New Object() {org, grp, user})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerExists", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerExists(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As Boolean
            ' The four strings go in the same order as tellerStart.
            Dim results() As Object = Me.Invoke("tellerExists", New Object() {user, cmy, org, grp})
            ' CType to Boolean turns a Nothing result into False. So an empty reply reads the same
            ' as the service answering False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerAdd", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerAdd(ByVal user As String, ByVal pwd As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal tlr As Integer, ByVal manager As String) As String
            ' Eight values go out: user and pwd first, dtm as a caller-formatted string, cmy, org,
            ' grp, tlr as xs:int, then manager.
            Dim results() As Object = Me.Invoke("tellerAdd", New Object() {user, pwd, dtm, cmy, org, grp, tlr, manager})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerDelete", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerDelete(ByVal user As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal tlr As Integer, ByVal manager As String) As String
            ' tellerDelete follows tellerAdd's order with pwd removed. From dtm onward, each
            ' argument sits one position earlier than in tellerAdd.
            Dim results() As Object = Me.Invoke("tellerDelete", New Object() {user, dtm, cmy, org, grp, tlr, manager})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/oblanixDateSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function oblanixDateSummary(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String, ByVal inLocale As Boolean) As DateSummary
            ' inLocale is the only Boolean and goes last. sDt and eDt are caller-formatted strings
            ' sent unchanged.
            Dim results() As Object = Me.Invoke("oblanixDateSummary", New Object() {lid, org, grp, sDt, eDt, inLocale})
            Return CType(results(0),DateSummary)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/oblanixTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function oblanixTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As Transactions
            ' The first five values match oblanixDateSummary in type and order, but the result is
            ' Transactions rather than DateSummary.
            Dim results() As Object = Me.Invoke("oblanixTransactions", New Object() {lid, org, grp, sDt, eDt})
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVoucherReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVoucherReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sDt As String, ByVal eDt As String) As Vouchers
            ' This call and the two below put org and grp before lid, whereas the oblanix calls
            ' start with lid. Argument lists copied between them must be reordered.
            Dim results() As Object = Me.Invoke("GetVoucherReport", New Object() {org, grp, lid, sDt, eDt})
            Return CType(results(0),Vouchers)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/BalanceGalvatec", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BalanceGalvatec(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sDt As String, ByVal eDt As String) As Transactions
            ' Same five-argument order as GetVoucherReport. The result uses the Transactions type
            ' shared with GetEditTransactions and oblanixTransactions.
            Dim results() As Object = Me.Invoke("BalanceGalvatec", New Object() {org, grp, lid, sDt, eDt})
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetSewFeeReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSewFeeReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sDt As String, ByVal eDt As String) As post.FeeReport
            ' Same five-argument order again. The reply is read into FeeReport from the post
            ' namespace, not the EVVETIX types used elsewhere in this class.
            Dim results() As Object = Me.Invoke("GetSewFeeReport", New Object() {org, grp, lid, sDt, eDt})
            Return CType(results(0),post.FeeReport)
        End Function
    End Class
End Namespace
