' Wraps a remote SOAP service behind a client class that sends bet files as bytes and queries
' batch status, open race cards, account balance, customer batch files, coupons and the customer
' register, each answer coming back as one string. Every operation comes in three calling styles:
' a blocking call through Invoke, a Begin/End pair around BeginInvoke and EndInvoke, and an
' event-based Async call whose completion runs a private handler that raises a typed Completed
' event. The endpoint URL is read from application settings in the constructor. The shadowed Url
' and UseDefaultCredentials properties share one flag, so default credentials are switched on
' automatically only for a localhost endpoint on port 1024 or above, and switched off again when
' the URL moves away, unless the caller chose them. Typed event-args classes hold the raw results
' array and rethrow any stored error or cancellation when Result is read.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OblanixService
    
    ''' <summary>
    ''' SOAP client for the "Service1Soap" binding. Every operation is sent document/literal with
    ''' wrapped parameters, so each argument becomes a child element named after its parameter.
    ''' Because Url and UseDefaultCredentials are declared Shadows, their extra logic runs only when
    ''' the object is reached through a variable of this class's type; a reference typed as the base
    ''' protocol class calls the base members directly and skips the flag bookkeeping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for sendBetFileAsync. It is created on the first Async call and then
        ''' reused, so every pending call of this operation shares one delegate and tells its
        ''' results apart by userState. The other OperationCompleted fields below follow the same
        ''' pattern for their operations.
        ''' </summary>
        Private sendBetFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBatchStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOpenRaceCardsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerBatchFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerCustomerCouponsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds False only while default credentials were switched on by the constructor because
        ''' the URL was local. It becomes True when the constructor found a non-local URL, or
        ''' whenever a caller assigns UseDefaultCredentials. The Url setter reads it to decide
        ''' whether it may undo the automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from the application's settings. Assigning through Me.Url runs
            ' the shadowed setter; at this point the base URL is still unset, so the setter's
            ' local check on the old value is false and it changes nothing.
            Me.Url = Global.DraviNia.My.MySettings.Default.DraviNia_CRM_Service1
            ' A localhost endpoint on port 1024 or above gets the current user's credentials
            ' automatically. The flag stays False so that a later move to a remote URL can turn
            ' them back off.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Uses the shadowed setter, which sets the flag True as a side effect; the next
                ' line resets it to False to mark this choice as automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the credential setting is treated as the caller's, so
                ' later URL changes never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that moving the endpoint can undo automatic credentials. For
        ''' example, if the client was built with a localhost URL on port 8080 and nobody set
        ''' UseDefaultCredentials, then assigning a remote host URL switches default credentials off
        ''' before storing the new URL.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the credential choice
                ' was automatic, and the new URL is not local. If either URL is malformed, the Uri
                ' parse inside the check throws, and the URL is left unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. A later move back
                    ' to localhost does not switch credentials on again, because only the
                    ' constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check must inspect the
                ' URL being replaced.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even of the current value, marks the credential
        ''' choice as explicit. After that, Url changes never alter it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only for calls started through sendBetFileAsync, on the context captured when the
        ''' call began. The blocking and Begin/End forms never raise it. The other Completed events
        ''' below behave the same way for their own operations.
        ''' </summary>
        Public Event sendBetFileCompleted As sendBetFileCompletedEventHandler
        
        Public Event getBatchStatusCompleted As getBatchStatusCompletedEventHandler
        
        Public Event getOpenRaceCardsCompleted As getOpenRaceCardsCompletedEventHandler
        
        Public Event getAccountBalanceCompleted As getAccountBalanceCompletedEventHandler
        
        Public Event getCustomerBatchFilesCompleted As getCustomerBatchFilesCompletedEventHandler
        
        Public Event getCustomerCustomerCouponsCompleted As getCustomerCustomerCouponsCompletedEventHandler
        
        Public Event getCustomerRegisterCompleted As getCustomerRegisterCompletedEventHandler
        
        ''' <summary>
        ''' Uploads bet data for a customer and blocks until the service answers. The byte array is
        ''' sent as a base64Binary element. The bracketed [single] escapes a Visual Basic keyword,
        ''' while the element on the wire is still named single. The service's reply is returned
        ''' unparsed as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sendBetFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sendBetFile(ByVal CustomerId As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal betdata() As Byte, ByVal [single] As String, ByVal filename As String, ByVal md5checksum As String) As String
            ' Invoke matches this array to the method's parameters by position, so the order here
            ' must match the parameter list. The first element of the returned array is the
            ' response value. SOAP faults and transport errors surface as exceptions from this
            ' call.
            Dim results() As Object = Me.Invoke("sendBetFile", New Object() {CustomerId, betdata, [single], filename, md5checksum})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The caller must later pass the returned
        ''' IAsyncResult to EndsendBetFile to get the string or the exception; callback and
        ''' asyncState pass through untouched.
        ''' </summary>
        Public Function BeginsendBetFile(ByVal CustomerId As Long, ByVal betdata() As Byte, ByVal [single] As String, ByVal filename As String, ByVal md5checksum As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sendBetFile", New Object() {CustomerId, betdata, [single], filename, md5checksum}, callback, asyncState)
        End Function
        
        Public Function EndsendBetFile(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any failure recorded
            ' during it, so errors appear here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no user state. Only one such stateless call of an operation
        ''' can be pending at a time, because pending calls are keyed by userState.
        ''' </summary>
        Public Overloads Sub sendBetFileAsync(ByVal CustomerId As Long, ByVal betdata() As Byte, ByVal [single] As String, ByVal filename As String, ByVal md5checksum As String)
            Me.sendBetFileAsync(CustomerId, betdata, [single], filename, md5checksum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. userState identifies this call in the Completed event and in
        ''' CancelAsync. Reusing a userState that is still pending makes the base InvokeAsync throw.
        ''' </summary>
        Public Overloads Sub sendBetFileAsync(ByVal CustomerId As Long, ByVal betdata() As Byte, ByVal [single] As String, ByVal filename As String, ByVal md5checksum As String, ByVal userState As Object)
            If (Me.sendBetFileOperationCompleted Is Nothing) Then
                Me.sendBetFileOperationCompleted = AddressOf Me.OnsendBetFileOperationCompleted
            End If
            ' The request is queued and this method returns at once. When the call finishes, the
            ' shared callback receives an InvokeCompletedEventArgs carrying the results, error,
            ' cancellation flag and userState.
            Me.InvokeAsync("sendBetFile", New Object() {CustomerId, betdata, [single], filename, md5checksum}, Me.sendBetFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async sendBetFile call ends and turns the generic completion arguments into
        ''' the typed event args. If no handler is attached, the outcome, including any error, is
        ''' dropped without a trace.
        ''' </summary>
        Private Sub OnsendBetFileOperationCompleted(ByVal arg As Object)
            ' sendBetFileCompletedEvent is the hidden delegate field that Visual Basic creates for
            ' the event. Testing it avoids building event args when nobody listens.
            If (Not (Me.sendBetFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over as is. Reading Result on the event args
                ' rethrows the stored error or cancellation instead of returning a value.
                RaiseEvent sendBetFileCompleted(Me, New sendBetFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up a batch by its external id, which is passed here as a String;
        ''' getCustomerCustomerCoupons takes the same-named value as a Long, so callers convert
        ''' between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getBatchStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBatchStatus(ByVal ExternalBatchFileId As String) As String
            ' A single-element argument array. The status comes back as the first result, returned
            ' as a raw string for the caller to interpret.
            Dim results() As Object = Me.Invoke("getBatchStatus", New Object() {ExternalBatchFileId})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetBatchStatus(ByVal ExternalBatchFileId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBatchStatus", New Object() {ExternalBatchFileId}, callback, asyncState)
        End Function
        
        Public Function EndgetBatchStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getBatchStatusAsync(ByVal ExternalBatchFileId As String)
            Me.getBatchStatusAsync(ExternalBatchFileId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as sendBetFileAsync: the callback is created lazily, and userState must be
        ''' unique among pending getBatchStatus calls.
        ''' </summary>
        Public Overloads Sub getBatchStatusAsync(ByVal ExternalBatchFileId As String, ByVal userState As Object)
            If (Me.getBatchStatusOperationCompleted Is Nothing) Then
                Me.getBatchStatusOperationCompleted = AddressOf Me.OngetBatchStatusOperationCompleted
            End If
            Me.InvokeAsync("getBatchStatus", New Object() {ExternalBatchFileId}, Me.getBatchStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards to getBatchStatusCompleted only when a handler is attached; otherwise the
        ''' result is discarded.
        ''' </summary>
        Private Sub OngetBatchStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBatchStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBatchStatusCompleted(Me, New getBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query for open race cards; the reply is a single string for the caller to
        ''' parse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getOpenRaceCards", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getOpenRaceCards() As String
            ' New Object(-1) {} declares an array whose upper bound is -1, that is, an empty
            ' array, so the request element carries no children.
            Dim results() As Object = Me.Invoke("getOpenRaceCards", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetOpenRaceCards(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getOpenRaceCards", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetOpenRaceCards(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getOpenRaceCardsAsync()
            Me.getOpenRaceCardsAsync(Nothing)
        End Sub
        
        Public Overloads Sub getOpenRaceCardsAsync(ByVal userState As Object)
            If (Me.getOpenRaceCardsOperationCompleted Is Nothing) Then
                Me.getOpenRaceCardsOperationCompleted = AddressOf Me.OngetOpenRaceCardsOperationCompleted
            End If
            ' Same empty argument array as the blocking call. userState alone separates concurrent
            ' calls, so two pending calls with Nothing as state conflict.
            Me.InvokeAsync("getOpenRaceCards", New Object(-1) {}, Me.getOpenRaceCardsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion into getOpenRaceCardsCompletedEventArgs, or drops it if nothing is
        ''' subscribed.
        ''' </summary>
        Private Sub OngetOpenRaceCardsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getOpenRaceCardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getOpenRaceCardsCompleted(Me, New getOpenRaceCardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The balance for one customer arrives as a string rather than a number, so any numeric
        ''' parsing and its failure cases belong to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getAccountBalance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAccountBalance(ByVal CustomerId As Long) As String
            ' The Long customer id is boxed into the argument array and serialized as an element
            ' of the request.
            Dim results() As Object = Me.Invoke("getAccountBalance", New Object() {CustomerId})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetAccountBalance(ByVal CustomerId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAccountBalance", New Object() {CustomerId}, callback, asyncState)
        End Function
        
        Public Function EndgetAccountBalance(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getAccountBalanceAsync(ByVal CustomerId As Long)
            Me.getAccountBalanceAsync(CustomerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based balance query, sharing one lazily created callback across all pending
        ''' getAccountBalance calls.
        ''' </summary>
        Public Overloads Sub getAccountBalanceAsync(ByVal CustomerId As Long, ByVal userState As Object)
            If (Me.getAccountBalanceOperationCompleted Is Nothing) Then
                Me.getAccountBalanceOperationCompleted = AddressOf Me.OngetAccountBalanceOperationCompleted
            End If
            Me.InvokeAsync("getAccountBalance", New Object() {CustomerId}, Me.getAccountBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getAccountBalanceCompleted with typed args when a handler exists; Result on those
        ''' args rethrows any failure.
        ''' </summary>
        Private Sub OngetAccountBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAccountBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAccountBalanceCompleted(Me, New getAccountBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists a customer's batch files. The whole listing comes back as one string, with its
        ''' format decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getCustomerBatchFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCustomerBatchFiles(ByVal CustomerId As Long) As String
            Dim results() As Object = Me.Invoke("getCustomerBatchFiles", New Object() {CustomerId})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetCustomerBatchFiles(ByVal CustomerId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCustomerBatchFiles", New Object() {CustomerId}, callback, asyncState)
        End Function
        
        Public Function EndgetCustomerBatchFiles(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getCustomerBatchFilesAsync(ByVal CustomerId As Long)
            Me.getCustomerBatchFilesAsync(CustomerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy-callback and userState rules as the other Async methods.
        ''' </summary>
        Public Overloads Sub getCustomerBatchFilesAsync(ByVal CustomerId As Long, ByVal userState As Object)
            If (Me.getCustomerBatchFilesOperationCompleted Is Nothing) Then
                Me.getCustomerBatchFilesOperationCompleted = AddressOf Me.OngetCustomerBatchFilesOperationCompleted
            End If
            Me.InvokeAsync("getCustomerBatchFiles", New Object() {CustomerId}, Me.getCustomerBatchFilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds getCustomerBatchFilesCompletedEventArgs only when a handler is attached.
        ''' </summary>
        Private Sub OngetCustomerBatchFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerBatchFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerBatchFilesCompleted(Me, New getCustomerBatchFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches coupons for one customer and one batch. WinsOnly is an Integer sent unchanged;
        ''' this client applies no meaning or range check to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getCustomerCustomerCoupons", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCustomerCustomerCoupons(ByVal CustomerId As Long, ByVal ExternalBatchFileId As Long, ByVal WinsOnly As Integer) As String
            ' The three values must keep this order, because Invoke maps them by position onto the
            ' method's parameters.
            Dim results() As Object = Me.Invoke("getCustomerCustomerCoupons", New Object() {CustomerId, ExternalBatchFileId, WinsOnly})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetCustomerCustomerCoupons(ByVal CustomerId As Long, ByVal ExternalBatchFileId As Long, ByVal WinsOnly As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCustomerCustomerCoupons", New Object() {CustomerId, ExternalBatchFileId, WinsOnly}, callback, asyncState)
        End Function
        
        Public Function EndgetCustomerCustomerCoupons(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getCustomerCustomerCouponsAsync(ByVal CustomerId As Long, ByVal ExternalBatchFileId As Long, ByVal WinsOnly As Integer)
            Me.getCustomerCustomerCouponsAsync(CustomerId, ExternalBatchFileId, WinsOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based coupons query forwards the same three values plus userState.
        ''' </summary>
        Public Overloads Sub getCustomerCustomerCouponsAsync(ByVal CustomerId As Long, ByVal ExternalBatchFileId As Long, ByVal WinsOnly As Integer, ByVal userState As Object)
            If (Me.getCustomerCustomerCouponsOperationCompleted Is Nothing) Then
                Me.getCustomerCustomerCouponsOperationCompleted = AddressOf Me.OngetCustomerCustomerCouponsOperationCompleted
            End If
            Me.InvokeAsync("getCustomerCustomerCoupons", New Object() {CustomerId, ExternalBatchFileId, WinsOnly}, Me.getCustomerCustomerCouponsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the coupons result into typed event args and raises the event only when someone
        ''' listens.
        ''' </summary>
        Private Sub OngetCustomerCustomerCouponsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerCustomerCouponsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerCustomerCouponsCompleted(Me, New getCustomerCustomerCouponsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the register for one customer as a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getCustomerRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCustomerRegister(ByVal CustomerId As Long) As String
            Dim results() As Object = Me.Invoke("getCustomerRegister", New Object() {CustomerId})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetCustomerRegister(ByVal CustomerId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCustomerRegister", New Object() {CustomerId}, callback, asyncState)
        End Function
        
        Public Function EndgetCustomerRegister(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getCustomerRegisterAsync(ByVal CustomerId As Long)
            Me.getCustomerRegisterAsync(CustomerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based register query, following the same callback-caching pattern as the others.
        ''' </summary>
        Public Overloads Sub getCustomerRegisterAsync(ByVal CustomerId As Long, ByVal userState As Object)
            If (Me.getCustomerRegisterOperationCompleted Is Nothing) Then
                Me.getCustomerRegisterOperationCompleted = AddressOf Me.OngetCustomerRegisterOperationCompleted
            End If
            Me.InvokeAsync("getCustomerRegister", New Object() {CustomerId}, Me.getCustomerRegisterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to getCustomerRegisterCompleted when a handler is attached.
        ''' </summary>
        Private Sub OngetCustomerRegisterOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerRegisterCompleted(Me, New getCustomerRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending Async call whose userState matches. That call's Completed event then
        ''' reports Cancelled, and reading Result throws instead of returning a value. Begin/End
        ''' calls are not tracked by userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the automatic credential logic. Nothing
        ''' or an empty string gives False. Any other value must be an absolute URI, or the Uri
        ''' constructor throws and the exception reaches the constructor or the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub sendBetFileCompletedEventHandler(ByVal sender As Object, ByVal e As sendBetFileCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for sendBetFileAsync. It keeps the raw results array and exposes only the
    ''' first element as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendBetFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The untyped array from InvokeCompletedEventArgs. On error or cancellation it may hold no
        ''' usable value, which is why Result checks first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the client's completion handler, creates
        ''' these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled: a stored error is rethrown wrapped
                ' in a TargetInvocationException, and cancellation raises an
                ' InvalidOperationException. Only a successful call reaches the cast below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub getBatchStatusCompletedEventHandler(ByVal sender As Object, ByVal e As getBatchStatusCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for getBatchStatusAsync, with the same guarded Result as the other args
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBatchStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Checks for a stored error or cancellation first, so results(0) is read only
                ' after a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub getOpenRaceCardsCompletedEventHandler(ByVal sender As Object, ByVal e As getOpenRaceCardsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for getOpenRaceCardsAsync. Result rethrows failure or cancellation before
    ''' casting the first result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getOpenRaceCardsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result may be read more than once. Each read repeats the error check and the cast, so a
        ''' failed call throws every time.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub getAccountBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountBalanceCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for getAccountBalanceAsync. The balance stays a string here, and parsing is
    ''' left to the event handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAccountBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows before reading the array, so a cancelled or failed balance query never
                ' yields a partial value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
