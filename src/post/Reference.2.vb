' Wraps the outcome of each asynchronous web-service operation in an event-args object that
' exposes a typed Result. Every class follows one pattern. Its Friend constructor passes the
' error, the cancellation flag and the caller's token to AsyncCompletedEventArgs and keeps the raw
' results array. Its Result getter first calls RaiseExceptionIfNecessary and then casts element 0
' to the operation's return type. A subscriber therefore either checks Error and Cancelled, or
' reads Result and lets the stored failure be rethrown. No state is shared between the classes,
' and each instance holds only its own array reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DraviNia.EVVETIX

Namespace post
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this class's members instead of into them.
    ''' DesignerCategory("code") makes Visual Studio open the file in the code editor rather than on
    ''' a designer surface. The same three attributes head each class in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SyncFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply array exactly as received, and Result only ever reads element 0. The
        ''' reference is stored, not copied, so if a caller changes the array after construction,
        ''' Result sees the change.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build these args; outside subscribers can
        ''' only read them. A non-Nothing exception means the call failed, and cancelled = True
        ''' means it was stopped. Either one makes Result throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps these three values and exposes them as Error, Cancelled and
            ' UserState. UserState lets a handler tell which call this completion belongs to when
            ' several calls of the same operation are in flight.
            MyBase.New(exception, cancelled, userState)
            ' The array is not checked here. Nothing or an empty array is accepted, and it fails
            ' only later, when Result is read after a successful completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is touched. A stored exception comes out wrapped in a
                ' TargetInvocationException, and a cancelled call raises
                ' InvalidOperationException. Because of this order, a failed completion can carry
                ' a Nothing array without harm.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType to String uses the VB runtime conversion. Nothing
                ' stays Nothing, a String is returned unchanged, and a boxed number such as 42
                ' becomes "42". An empty array throws IndexOutOfRangeException here. The value is
                ' read again on every access and never cached.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CashFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot rule as the class above: element 0 carries the reply, and this class
        ''' never reads any later element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the Result type distinguishes this constructor from its siblings. The four
        ''' arguments and their order are identical across the namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If a completion has both an error and cancelled = True, the error wins, because
                ' the base class checks Error before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reading Result twice on a failed call throws twice, since the check above runs
                ' on each access.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOutsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array may hold a Transactions object, or Nothing when the reply was empty.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Transactions
            Get
                ' Handlers that must not throw should test Error and Cancelled first, because this
                ' line raises in either case.
                Me.RaiseExceptionIfNecessary
                ' This is a reference cast, not a conversion. Slot 0 must already hold a
                ' Transactions object, a subclass of it, or Nothing; anything else throws
                ' InvalidCastException. No field-by-field mapping happens here.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBetStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled flag and userState pass straight through to the base class.
        ''' This class adds only the typed view of the first element.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As transactioninfo
            Get
                ' The check runs first, so a cancelled call never reaches the cast below, even if
                ' its array is Nothing.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, so callers must handle a null
                ' transactioninfo even when the call succeeded.
                Return CType(Me.results(0),transactioninfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DebitCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a balance object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As balance
            Get
                ' On success this is a no-op and control falls through to the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns the same balance instance on every read, not a copy. Other handlers of
                ' the same event get these same args, so they see any change a subscriber makes to
                ' that object.
                Return CType(Me.results(0),balance)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AdjustAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array for this operation; only its first element is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As balance
            Get
                ' For example, if the remote call failed with a SoapException, Error holds it and
                ' this line throws a TargetInvocationException whose InnerException is that
                ' SoapException.
                Me.RaiseExceptionIfNecessary
                ' Has the same balance return type as the DebitCredit args but is a distinct
                ' class, so a handler typed for one will not accept the other.
                Return CType(Me.results(0),balance)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetupGWSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is kept for the lifetime of the args object, which lives as long as any
        ''' handler holds it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A subscriber that caught the exception from an earlier read gets the same
                ' outcome on the next read. Nothing here clears Error.
                Me.RaiseExceptionIfNecessary
                ' A Boolean True in slot 0 would come back as the text "True" rather than failing,
                ' because the string conversion is lenient under Option Strict Off.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SETInedaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A cancelled = True completion with a Nothing exception is valid input and is reported
        ''' through the base class's Cancelled property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty reply string and a Nothing reply are different results here: "" passes
                ' through as "", and Nothing as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GETInedaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is used, so an array of length 1 is enough on success.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Must stay before the cast, or a failed call with a Nothing array would raise
                ' NullReferenceException instead of reporting its real error.
                Me.RaiseExceptionIfNecessary
                ' Gives the same conversion as the other String-returning args classes: Nothing
                ' stays Nothing, and numbers become their text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSewFeeReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FeeReport object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FeeReport
            Get
                ' For a cancelled call, the InvalidOperationException thrown here carries no link
                ' to a remote error, because Error is Nothing in that case.
                Me.RaiseExceptionIfNecessary
                ' A reference cast: an object of another class in slot 0 throws
                ' InvalidCastException rather than being converted.
                Return CType(Me.results(0),FeeReport)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetGRPpasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create these args; handlers outside it receive them
        ''' ready-made through the completion event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The same guard applies as in every Result getter in this namespace: it checks
                ' Error, then Cancelled, then reads the data.
                Me.RaiseExceptionIfNecessary
                ' A null reply stays Nothing, so code that compares the result to a literal should
                ' allow for Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetORGpasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No argument is validated. A Nothing exception with cancelled = False marks success, and
        ''' Result then depends on the array being non-empty.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the text in slot 0. A boxed Integer such as 7 would be returned as "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetExtSymbolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same signature as every sibling; the userState given here is what the UserState property
        ''' returns to handlers.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Raised exceptions come from the base class, so this class has no exception
                ' handling of its own.
                Me.RaiseExceptionIfNecessary
                ' An array of length 0 on a successful call makes this line throw
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetExcSymbolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The stored array is shared with whoever built the args, because only the reference is
        ''' kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The result is evaluated on each access, so repeated reads cost a cast each time
                ' but never return a stale cached value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetLocalRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A completion carrying an exception should also set cancelled = False. If both are set,
        ''' Result still reports the exception, because Error is checked first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The reply text is returned as is, with no trimming or parsing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetBaseRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passes the token through, so handlers can match the reply to the call that carried the
        ''' same userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Accessing Result on a failed call surfaces the failure as a
                ' TargetInvocationException; the original error is in its InnerException.
                Me.RaiseExceptionIfNecessary
                ' A non-string, non-convertible object in slot 0 throws InvalidCastException at
                ' this line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept as handed in, with no length check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A successful reply of Nothing reaches the caller as Nothing, not as an empty
                ' string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetUKPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Like its siblings, takes the raw array rather than a typed value, so the type check is
        ''' deferred to Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled completion throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Reads only slot 0, so extra elements in the array do not affect the result.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetIEPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Exception and cancelled are fixed at construction; this class offers no way to change
        ''' them later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: a slot 0 holding the String "OK" returns "OK", and a Nothing slot 0
                ' returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSEPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here is returned unchanged by UserState, even when the call failed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Checked on every read, so Result can never hand out data from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Uses the lenient VB string conversion: a Double 1.5 in slot 0 would come back as
                ' its text form instead of throwing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetOrgRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Holds the reply array; a successful call must supply at least one element for Result to
        ''' work.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Handlers that only need the outcome flag can read Error or Cancelled instead of
                ' calling Result, and so avoid the exception path.
                Me.RaiseExceptionIfNecessary
                ' Returns the first reply element as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetTaxRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor must run first so that Error and Cancelled are set before any
        ''' handler can read Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply of Nothing is returned as Nothing; the rate text is not parsed or
                ' checked here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetWinTaxFactorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as the rest; the array goes in untouched.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancellation is reported here as InvalidOperationException, not through the
                ' returned value.
                Me.RaiseExceptionIfNecessary
                ' The factor comes back as text, and any numeric parsing is left to the caller.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSaleTaxFactorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Arguments are stored without copying or validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, a boxed Decimal in slot 0 would be turned into its text
                ' instead of raising an error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSyncFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array reference is shared with the creator of the args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call throws here on each read, not only the first one.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 converted to String; Nothing passes through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only the assembly that owns this class can construct it, through this Friend
        ''' constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The order matters: checking after the cast could let a bad array mask the real
                ' remote error.
                Me.RaiseExceptionIfNecessary
                ' An empty array on success throws IndexOutOfRangeException at this index.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The three status values go to the base class; only the reply array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Raises the stored error before any data is returned.
                Me.RaiseExceptionIfNecessary
                ' The reply text is returned exactly as stored in slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Accepts any array, including Nothing, which matters only if Result is read after a
        ''' success.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws here even if its array happens to hold a value.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 is a valid result and reaches the caller as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same shape as the other String-returning args classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The error thrown here wraps the exception passed to the constructor.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is converted with VB semantics, so a number becomes its decimal text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cashTransferLogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The lower-case class name is used as it stands; the constructor follows the same
        ''' contract as its siblings.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Handlers must expect an exception from this property whenever Error is set.
                Me.RaiseExceptionIfNecessary
                ' Returns the first reply element as text, with no caching between reads.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState stored here lets a handler route this completion to the right caller.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled update throws InvalidOperationException instead of returning a
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Returns "" for an empty reply string and Nothing for a null one.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept without a check; its first element is the only one read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs on each access, so the outcome does not depend on how many times Result is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' A boxed non-convertible object in slot 0 throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DelPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Builds the same status triple in the base class as every sibling.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check happens before the array is touched, so a Nothing array on failure is
                ' harmless.
                Me.RaiseExceptionIfNecessary
                ' The text reply is returned as is.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only the assembly's own code can create these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' An error from the remote call comes out wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 is returned as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as its siblings.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled add throws here instead of returning a partial result.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is converted to text; a boxed Integer such as 12 becomes "12".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a Community object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                ' The guard keeps a failed call from returning a default Community.
                Me.RaiseExceptionIfNecessary
                ' A reference cast: any object in slot 0 that is not a Community throws
                ' InvalidCastException, and the returned object is the same instance each handler
                ' sees.
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NewTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a Venue object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Venue
            Get
                ' Error takes precedence over Cancelled when both are set.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Venue instance itself, so a change a handler makes to it is
                ' visible to later readers of Result.
                Return CType(Me.results(0),Venue)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TerminalUpdateVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same signature as the other args classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply text, or Nothing for a null reply.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type BelsavikCtl exists nowhere in the tree (see README)
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBelsavikControlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BelsavikCtl
            Get
                Me.RaiseExceptionIfNecessary
                ' An element that is not an BelsavikCtl throws InvalidCastException, while Nothing
                ' passes through as Nothing.
                Return CType(Me.results(0),BelsavikCtl)
            End Get
        End Property
    End Class
#End If
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFilePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FilePath object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FilePath
            Get
                ' The path object is never returned from a failed call, because this line throws
                ' first.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to FilePath: a Nothing element stays Nothing, and any other
                ' type throws InvalidCastException.
                Return CType(Me.results(0),FilePath)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMonitorTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a TracksMonitor object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TracksMonitor
            Get
                ' Checked before every read of the monitor data.
                Me.RaiseExceptionIfNecessary
                ' Returns the same TracksMonitor instance on each read, not a copy.
                Return CType(Me.results(0),TracksMonitor)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTrackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a Tracks object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                ' A cancelled request throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to Tracks: an element of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetTermialKeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class's Result is untyped, so slot 0 may hold anything, including Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' As in the typed classes, a failure is raised before any value is returned.
                Me.RaiseExceptionIfNecessary
                ' CType to Object performs no conversion, so whatever slot 0 holds, including
                ' Nothing, is returned unchanged. Only an empty array fails here.
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
End Namespace
