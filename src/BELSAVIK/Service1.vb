Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    ''' <summary>
    ''' SOAP client for the report service. Each make*PDF asks the service to build a PDF and
    ''' returns its file name ending in ".pdf", or the service's error text. Only the blocking
    ''' form of each operation is kept, since PrintReport calls nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.tote-service.example/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each new client points at the endpoint stored in application settings. Assigning Url on
        ''' an instance later redirects only that instance, for every call it makes afterwards.
        ''' </summary>
        Public Sub New()
            ' The base protocol must exist before Url is assigned, since it owns the Url property
            ' and request defaults such as Timeout, which is 100 seconds unless changed.
            MyBase.New
            ' The setting is read once here, at construction, so a changed setting reaches only
            ' clients built after the change.
            Me.Url = Global.DraviNia.My.MySettings.Default.DraviNia_BELSAVIK_Service1
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeBetViewPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeBetViewPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Invoke blocks until the reply arrives or Timeout expires. The name passed must equal
            ' this method's own name, because the SOAP action and request element are found from
            ' it. The array must give the arguments in the order of the parameter list. With
            ' Wrapped literal style each VB parameter name becomes its XML element name, so
            ' renaming mode, cmy or any other parameter changes what the service receives.
            Dim results() As Object = Me.Invoke("makeBetViewPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            ' results(0) is the single return element of the reply. A SOAP fault never reaches
            ' this line, because Invoke throws a SoapException instead. An absent return element
            ' comes back as Nothing, and CType keeps it Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeCashReportPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCashReportPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Same seven values in the same order as makeBetViewPDF, mode, cmy, lid, org, grp, sDt
            ' and eDt. Only the operation name differs, so mixing up these names sends identical
            ' arguments to a different report.
            Dim results() As Object = Me.Invoke("makeCashReportPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            ' The reply is handled as in makeBetViewPDF: a fault throws before this line, and a
            ' missing element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeCashSummaryPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCashSummaryPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Shares the seven-value shape. The dates go as plain strings, so their format is
            ' whatever the caller passes, unchecked here.
            Dim results() As Object = Me.Invoke("makeCashSummaryPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            ' Nothing is parsed or checked in the reply. Callers receive the service's text as it
            ' stands.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeCIDTransactionsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCIDTransactionsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' cid travels in the third slot, where the sibling reports put lid. On the wire its
            ' element is named cid, not lid, so the two cannot be swapped by renaming.
            Dim results() As Object = Me.Invoke("makeCIDTransactionsPDF", New Object() {mode, cmy, cid, org, grp, sDt, eDt})
            ' As above, results(0) holds the only returned value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeComTotalsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeComTotalsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Six values with no lid: mode, cmy, org, grp and the date pair. The group,
            ' organization and venue totals operations below take this same shape.
            Dim results() As Object = Me.Invoke("makeComTotalsPDF", New Object() {mode, cmy, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeDayReportPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeDayReportPDF(ByVal mode As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' lid comes second and cmy third, unlike most operations here. With Option Strict Off,
            ' a call copied from a sibling with these two swapped still compiles, and the String
            ' is converted to Long only at run time, throwing if it is not numeric.
            Dim results() As Object = Me.Invoke("makeDayReportPDF", New Object() {mode, lid, cmy, org, grp, sDt, eDt})
            ' The value is returned unchanged. Any distinction between a file name and an error
            ' text is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeEntriesPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeEntriesPDF(ByVal cmy As String, ByVal tid As String, ByVal sDt As String) As String
            ' Only three strings: no mode, no lid, and a single date sDt, with tid between cmy and
            ' the date.
            Dim results() As Object = Me.Invoke("makeEntriesPDF", New Object() {cmy, tid, sDt})
            ' Same single-element reply as the other operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeGrpTotalsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeGrpTotalsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Six values in the totals shape: mode, cmy, org, grp, sDt and eDt.
            Dim results() As Object = Me.Invoke("makeGrpTotalsPDF", New Object() {mode, cmy, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeOrgTotalsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeOrgTotalsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Identical argument list to makeGrpTotalsPDF. The operation name alone selects the
            ' organization-level report on the service side.
            Dim results() As Object = Me.Invoke("makeOrgTotalsPDF", New Object() {mode, cmy, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeOutsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeOutsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Five values: grp is not sent at all, so only mode, cmy, org and the date pair reach
            ' the service.
            Dim results() As Object = Me.Invoke("makeOutsPDF", New Object() {mode, cmy, org, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTaxesPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTaxesPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Seven-value shape with lid third. Long is sent as an XML long, so any 64-bit value
            ' passes through without narrowing.
            Dim results() As Object = Me.Invoke("makeTaxesPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTellerListReportPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerListReportPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String) As String
            ' Takes a venue ven and one date dat in place of a start and end date. That gives six
            ' values, with ven fifth.
            Dim results() As Object = Me.Invoke("makeTellerListReportPDF", New Object() {mode, cmy, org, grp, ven, dat})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTellerTransactionsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerTransactionsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Same seven values and order as makeTransactionsPDF. Only the action name tells the
            ' two apart.
            Dim results() As Object = Me.Invoke("makeTellerTransactionsPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTellerVenueReportPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerVenueReportPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Seven values, but ven replaces lid and sits after grp, before the date pair. This is
            ' the only operation here that sends both a venue and a date range.
            Dim results() As Object = Me.Invoke("makeTellerVenueReportPDF", New Object() {mode, cmy, org, grp, ven, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTracksReportPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTracksReportPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Seven-value shape: mode, cmy, lid, org, grp, sDt, eDt.
            Dim results() As Object = Me.Invoke("makeTracksReportPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTransactionsDatePDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsDatePDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Seven-value shape. The same dates given to makeTransactionsPDF are sent here
            ' unchanged; any per-date grouping comes from the service.
            Dim results() As Object = Me.Invoke("makeTransactionsDatePDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTransactionsDateRegionPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsDateRegionPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Same arguments as makeTransactionsDatePDF, under a separate SOAP action.
            Dim results() As Object = Me.Invoke("makeTransactionsDateRegionPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTransactionsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Seven-value shape, with lid third as an XML long.
            Dim results() As Object = Me.Invoke("makeTransactionsPDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTransactionsVenuePDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsVenuePDF(ByVal mode As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Same seven values again. The venue is not passed by name; only lid, org and grp are
            ' sent.
            Dim results() As Object = Me.Invoke("makeTransactionsVenuePDF", New Object() {mode, cmy, lid, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeTransfersReportPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransfersReportPDF(ByVal mode As Integer, ByVal xid As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' xid is an Integer, sent as an XML int unlike the Long ids elsewhere. It comes
            ' second, before cmy, so its position differs from lid's in the seven-value
            ' operations.
            Dim results() As Object = Me.Invoke("makeTransfersReportPDF", New Object() {mode, xid, cmy, org, grp, sDt, eDt})
            ' Reply handling matches every other operation: one string from results(0).
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeVenTotalsPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeVenTotalsPDF(ByVal mode As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sDt As String, ByVal eDt As String) As String
            ' Six values in the totals shape, identical in order to makeComTotalsPDF.
            Dim results() As Object = Me.Invoke("makeVenTotalsPDF", New Object() {mode, cmy, org, grp, sDt, eDt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-service.example/makeVenueListPDF", RequestNamespace:="http://www.tote-service.example/", ResponseNamespace:="http://www.tote-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeVenueListPDF(ByVal mode As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean) As String
            ' No dates at all. The last value is the Boolean printAccPin, sent as an XML boolean,
            ' and lid precedes cmy as in makeDayReportPDF.
            Dim results() As Object = Me.Invoke("makeVenueListPDF", New Object() {mode, lid, cmy, org, grp, printAccPin})
            ' A fault from this call surfaces as a SoapException, not as returned text.
            Return CType(results(0),String)
        End Function
    End Class
End Namespace
