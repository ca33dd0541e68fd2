Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVVETIX
    
    Partial Public Class Service1
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SendMessage", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessage(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal msg As String) As String
            ' Invoke wraps the five values in a SendMessage request element, posts it to the
            ' current Url and blocks until the reply is read. The array must follow the parameter
            ' list, because values are bound to the wrapped request by position. Swapping cmy, org
            ' and grp compiles, since all three are strings, but sends each value under the wrong
            ' element. A SOAP fault surfaces as a SoapException and a transport failure as a
            ' WebException; neither is caught here.
            Dim results() As Object = Me.Invoke("SendMessage", New Object() {cmy, org, grp, lid, msg})
            ' results(0) holds the deserialized return value. Under Option Strict Off the CType is
            ' checked at run time. A reply with no return element gives Nothing rather than an
            ' empty string, so callers must test for Nothing before comparing text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminals(ByVal org As String, ByVal grp As String) As Terminals
            ' Only org and grp go out, in that order. No lid is sent, unlike SetTerminalFlag,
            ' which addresses a single terminal by lid alone.
            Dim results() As Object = Me.Invoke("GetTerminals", New Object() {org, grp})
            ' The XmlSerializer builds a new Terminals instance from the reply using that type's
            ' XML mapping. Renaming its serialized members breaks this call even though this line
            ' stays the same.
            Return CType(results(0),Terminals)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetTerminalFlag", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTerminalFlag(ByVal lid As Long, ByVal flg As Integer) As String
            ' lid is sent as xs:long and flg as xs:int. The client checks no range, so any Integer
            ' value goes out unchanged.
            Dim results() As Object = Me.Invoke("SetTerminalFlag", New Object() {lid, flg})
            ' The reply text is returned as it is. This proxy gives it no meaning, so any success
            ' test is a string comparison the caller must make.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetExcSymbol", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetExcSymbol(ByVal org As String, ByVal exc As String) As String
            ' org and exc are sent as plain strings with no trimming or case change. An empty
            ' string and Nothing can therefore reach the service as different requests.
            Dim results() As Object = Me.Invoke("SetExcSymbol", New Object() {org, exc})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetExtSymbol", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetExtSymbol(ByVal org As String, ByVal ext As String) As String
            ' This call has the same shape as SetExcSymbol but is bound to the SetExtSymbol
            ' operation. The name passed to Invoke must equal this method's name, because Invoke
            ' looks up the SOAP binding metadata by that name.
            Dim results() As Object = Me.Invoke("SetExtSymbol", New Object() {org, ext})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetLocalRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLocalRate(ByVal org As String, ByVal exz As Single) As String
            ' exz is a Single, so it keeps only about seven significant digits before it is
            ' serialized as xs:float. For example, 1.23456789 is already held as roughly 1.2345679
            ' when it enters this call. The same limit applies to every Single setter in this
            ' class.
            Dim results() As Object = Me.Invoke("SetLocalRate", New Object() {org, exz})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetBaseRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetBaseRate(ByVal org As String, ByVal exy As Single) As String
            ' SetLocalRate, SetBaseRate and SetOrgRate each send one org and one Single and differ
            ' only in operation name. Calling the wrong one changes a different value on the
            ' service, with no error on the client side.
            Dim results() As Object = Me.Invoke("SetBaseRate", New Object() {org, exy})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetOrgRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrgRate(ByVal org As String, ByVal exr As Single) As String
            ' exr follows the same positional binding: org first, then the Single.
            Dim results() As Object = Me.Invoke("SetOrgRate", New Object() {org, exr})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetWinTaxFactor", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetWinTaxFactor(ByVal org As String, ByVal grp As String, ByVal exx As Single) As String
            ' Unlike the org-only setters above, this call is scoped by grp as well as org. It
            ' sends three values in the order org, grp, exx.
            Dim results() As Object = Me.Invoke("SetWinTaxFactor", New Object() {org, grp, exx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSaleTaxFactor", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSaleTaxFactor(ByVal org As String, ByVal grp As String, ByVal sxx As Single) As String
            ' sxx has the same Single precision limit as exx. Both factors are set per org and grp
            ' pair, so changing one group leaves the others as they were.
            Dim results() As Object = Me.Invoke("SetSaleTaxFactor", New Object() {org, grp, sxx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellersAvailable", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellersAvailable(ByVal cmy As String, ByVal org As String, ByVal grp As String) As Tellers
            ' cmy, org and grp are sent in that order. The same three values lead tellerStart and
            ' the other teller calls, after user.
            Dim results() As Object = Me.Invoke("tellersAvailable", New Object() {cmy, org, grp})
            ' If the reply has no result element, this returns Nothing instead of an empty
            ' Tellers. Check for Nothing before iterating.
            Return CType(results(0),Tellers)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerStart", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerStart(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As Terminal
            ' tellerStart, tellerLock and tellerSetupVenue all send user, cmy, org, grp in that
            ' order. Only tellerSetupVenue adds lid, as a fifth value.
            Dim results() As Object = Me.Invoke("tellerStart", New Object() {user, cmy, org, grp})
            ' tellerStart returns a deserialized Terminal object rather than a status string,
            ' unlike tellerLock.
            Return CType(results(0),Terminal)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerLock", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerLock(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As String
            ' This call takes the same four arguments as tellerStart, but the reply is read as
            ' text.
            Dim results() As Object = Me.Invoke("tellerLock", New Object() {user, cmy, org, grp})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerSetupVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerSetupVenue(ByVal user As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long) As String
            ' lid goes last, after the four strings, and is sent as xs:long.
            Dim results() As Object = Me.Invoke("tellerSetupVenue", New Object() {user, cmy, org, grp, lid})
            Return CType(results(0),String)
        End Function
    End Class
End Namespace
