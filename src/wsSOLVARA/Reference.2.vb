' Carries the outcome of asynchronous calls to event handlers, one class per operation, each
' deriving from AsyncCompletedEventArgs and differing only in the reply type of Result. Code in
' the same assembly builds an instance through the Friend constructor, passing an Object array of
' reply values together with any exception, the cancellation flag and the caller's user state. The
' base class keeps the last three. A handler then reads Result, which first lets
' RaiseExceptionIfNecessary throw if the call failed or was cancelled, and otherwise casts element
' 0 of the stored array to the reply type. Instances share no state with each other, so handlers
' should inspect Error and Cancelled before touching Result.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DraviNia.EVVETIX

Namespace wsSOLVARA
    
    ''' <summary>
    ''' Completion data whose Result is typed EventInfo. The attributes only affect tooling.
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' DesignerCategory("code") makes Visual Studio open the file in the code editor rather than a
    ''' designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values handed in by the constructor. Result reads element 0 alone, so any further
        ''' elements are ignored. The field is private and assigned nowhere but the constructor, so
        ''' it stays fixed for the life of the instance.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can create an instance. The array is stored by
        ''' reference, not copied, so a later write to element 0 by the creator changes what Result
        ''' returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState and exposes them as Error,
            ' Cancelled and UserState. RaiseExceptionIfNecessary consults the first two on every
            ' read of Result.
            MyBase.New(exception, cancelled, userState)
            ' Must run after MyBase.New; VB requires the base constructor call to come first in a
            ' derived constructor.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only and recomputed on every read. No value is cached, so each access repeats the
        ''' error check and the cast.
        ''' </summary>
        Public ReadOnly Property Result() As EventInfo
            Get
                ' When Error is set, this throws a TargetInvocationException whose InnerException
                ' is Error. Otherwise, when Cancelled is True, it throws an
                ' InvalidOperationException. Error is checked first, so a call that both failed
                ' and was cancelled reports the TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to a class type is a checked cast. A Nothing element yields
                ' Nothing, and an element of another type raises InvalidCastException. A Nothing
                ' or empty array raises NullReferenceException or IndexOutOfRangeException here
                ' instead.
                Return CType(Me.results(0),EventInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a String. Apart from that type, it follows the same
    ''' construction and read path as the EventInfo class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClearJobRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array itself; only index 0 is ever read back.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts a Nothing exception and False for cancelled on success. Those two values are
        ''' what let Result reach its cast.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws rather than returning Nothing when the call failed, so a handler that only wants
        ''' the text should check Error first.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' With Error Nothing and Cancelled True, this line throws
                ' InvalidOperationException and the conversion below never runs.
                Me.RaiseExceptionIfNecessary
                ' CType(Object, String) under Option Strict is a VB conversion, not a plain cast.
                ' A boxed Integer 42 in element 0 comes back as "42" instead of failing, while
                ' Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type Tote exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetToteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tote
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Tote)
            End Get
        End Property
    End Class
#End If
    
#If False Then ' Left out of the build: Result type Group exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Group
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Group)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Completion data whose Result is a Terminal. GetTerminalLidCompletedEventArgs has the same
    ''' reply type, but it is a separate class, so the two completions stay distinguishable by
    ''' argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTerminalRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array from the constructor; a Terminal is expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState passes straight to the base class. It comes back unchanged through UserState,
        ''' which lets a handler match this completion to the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this inside a handler for a failed call throws, so UserState and Error remain
        ''' the safe members to read in that case.
        ''' </summary>
        Public ReadOnly Property Result() As Terminal
            Get
                Me.RaiseExceptionIfNecessary
                ' An element that is not a Terminal raises InvalidCastException rather than
                ' returning Nothing. Only a Nothing element produces a Nothing result.
                Return CType(Me.results(0),Terminal)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Terminals object, read from element 0 of the reply array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTerminalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after the base constructor has recorded the error and cancellation
        ''' state. A Nothing array is accepted here and fails only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Terminals
            Get
                ' Guards the cast: a failed or cancelled call never reaches element 0. Results may
                ' then hold nothing usable, but it is not touched.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to Terminals; a mismatched element type raises
                ' InvalidCastException.
                Return CType(Me.results(0),Terminals)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Terminal, kept apart from
    ''' GetTerminalRecordCompletedEventArgs by its own class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTerminalLidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the exception argument becomes Error and decides whether Result
        ''' throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Terminal
            Get
                ' For example, with exception Nothing and cancelled False, nothing is thrown and
                ' Result returns whatever Terminal sits in element 0.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Terminal reference on every read, because the array element is
                ' not replaced.
                Return CType(Me.results(0),Terminal)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Voucher. RequestVoucherCompletedEventArgs also returns a
    ''' Voucher, through an identical path.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cashOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values; element 0 is expected to hold the Voucher.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read re-checks Error and Cancelled before casting, so the property throws
        ''' consistently for a failed call no matter how often it is read.
        ''' </summary>
        Public ReadOnly Property Result() As Voucher
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing without error, so a caller needs its own null
                ' check before using the Voucher.
                Return CType(Me.results(0),Voucher)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Voucher, built and read exactly like
    ''' cashOutCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RequestVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can call this constructor, so handlers elsewhere receive
        ''' instances but cannot make their own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Voucher
            Get
                ' Throws TargetInvocationException for a failed call and InvalidOperationException
                ' for a cancelled one; otherwise it returns normally.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0; any type other than Voucher raises
                ' InvalidCastException.
                Return CType(Me.results(0),Voucher)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a String, converted from element 0 with VB rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cancelVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array; only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call makes this throw even when results holds a value, so Cancelled
                ' must be False for the text to be readable.
                Me.RaiseExceptionIfNecessary
                ' VB conversion: a String element is returned as is, a Nothing element as Nothing,
                ' and a convertible non-string value as its string form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a poolTotals object, taken from element 0 of the reply
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPoolTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled and userState arguments go to the base class; only the array is
        ''' kept in this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As poolTotals
            Get
                ' Must precede the cast so that an error from the call surfaces as an exception
                ' instead of an InvalidCastException or a Nothing result.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to poolTotals.
                Return CType(Me.results(0),poolTotals)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Pools object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPoolsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps a reference to the caller's array without validating its length. An empty array is
        ''' accepted here and fails only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Pools
            Get
                ' Throws first on error or cancellation, so the index into results below is
                ' reached only for a completed call.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0. An empty array raises IndexOutOfRangeException here, and a
                ' wrong element type raises InvalidCastException.
                Return CType(Me.results(0),Pools)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTickerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the caller supplies the reply array and the base-class state in one
        ''' step.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed.
                Me.RaiseExceptionIfNecessary
                ' String conversion of element 0 under VB rules; for example, a boxed Double 1.5
                ' becomes "1.5" in the current culture.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a JobInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetJobRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array for later reads of Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As JobInfo
            Get
                ' Cancelled True with Error Nothing throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to JobInfo; Nothing passes through as Nothing.
                Return CType(Me.results(0),JobInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetTerminalFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments map one to one onto results, Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Stops the read for failed or cancelled calls before any conversion happens.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to String with VB conversion rules rather than a strict cast.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a System.Data.DataSet. GetOrgRecordCompletedEventArgs and
    ''' oblanixQueueStatusCompletedEventArgs share this reply type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCmyRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The DataSet, if any, arrives inside the results array and is held by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation before the DataSet is exposed.
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same DataSet object from element 0, so changes made
                ' through one read of Result are seen by the next.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a System.Data.DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrgRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend; the array reference is kept as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as in the other classes: Error is checked first, then Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Checked cast; a non-DataSet element raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a VideoList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVideoListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the caller's array; no copy is made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VideoList
            Get
                ' Prevents access to reply data from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to VideoList from element 0.
                Return CType(Me.results(0),VideoList)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type RaceResults exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetResultsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RaceResults
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RaceResults)
            End Get
        End Property
    End Class
#End If
    
#If False Then ' Left out of the build: Result type SoccerResults exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSoccerResultsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SoccerResults
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SoccerResults)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Completion data whose Result is a RaceResult, read from element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRaceResultCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Base state is set first, then the reply array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RaceResult
            Get
                ' Throws TargetInvocationException or InvalidOperationException as the base-class
                ' state dictates.
                Me.RaiseExceptionIfNecessary
                ' Checked cast; Nothing in element 0 yields Nothing.
                Return CType(Me.results(0),RaceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor taking the reply array and the completion state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failed call surfaces here as TargetInvocationException; its InnerException
                ' holds the original error.
                Me.RaiseExceptionIfNecessary
                ' VB string conversion of element 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a String, same shape as UpdateTransactionCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class resolveW2gTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Runs on each read, so the error check cannot be skipped by caching the value.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to String; Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object. Several classes below return the same
    ''' type, each kept as its own class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class findW2gTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply values; Transactions is expected at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Throws for a failed or cancelled call before the cast.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to Transactions.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEditTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array is not checked for length or content here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Error takes precedence over Cancelled when both are set.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0 to Transactions.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type VenueStatus exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVenueStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VenueStatus
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VenueStatus)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Completion data whose Result is a DateSummary.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDateSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array reference and the base-class state are both fixed once the constructor
        ''' returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DateSummary
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to DateSummary; an empty array raises IndexOutOfRangeException.
                Return CType(Me.results(0),DateSummary)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type VenueSummary exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVenueSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VenueSummary
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VenueSummary)
            End Get
        End Property
    End Class
#End If
    
#If False Then ' Left out of the build: Result type cashTransfer exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransferlogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cashTransfer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cashTransfer)
            End Get
        End Property
    End Class
#End If
    
#If False Then ' Left out of the build: Result type Taxes exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTaxesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Taxes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Taxes)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' This holds the outcome of oblanixQueueStatus. Result gives a DataSet that is shared across
    ''' reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class oblanixQueueStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array; element 0 is expected to hold the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the exception passed here decides whether Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException when Error is set, and
                ' InvalidOperationException when only Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' Checked cast; a Nothing element returns Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This holds the outcome of oblanixTransactions, and Result gives a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class oblanixTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array; element 0 is expected to hold the Transactions object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base state first, then the stored array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Throws when the call failed or was cancelled, before any array access.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0 to Transactions.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type VBets exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVBetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VBets
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VBets)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsDatBtmCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the reply array is stored uncopied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Same guard as the other classes, so a handler sees the call's error rather than
                ' a cast failure.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to Transactions.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Records the completion state and keeps the reply array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' A cancelled call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type TransactionsAudit exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsAuditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionsAudit
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TransactionsAudit)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCIDTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; an array with more than one element is accepted, but only element 0
        ''' matters.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Throws before the cast when Error is set or Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to Transactions; a mismatched type raises InvalidCastException.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Vouchers object, distinct from the single Voucher of the
    ''' voucher calls above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVoucherReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Vouchers
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0 to Vouchers.
                Return CType(Me.results(0),Vouchers)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type CashFlow exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCashFlowCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CashFlow
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CashFlow)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' This holds the outcome of BalanceGalvatec, and Result gives a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BalanceGalvatecCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array; element 0 is expected to hold Transactions.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; state goes to the base class and the array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Error is checked first, then Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to Transactions.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCashReportVenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the caller's array; no copy is made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Transactions object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCashReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor taking the reply values and the completion state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transactions
            Get
                ' Runs on every read, so a failed call throws each time Result is accessed.
                Me.RaiseExceptionIfNecessary
                ' Checked cast to Transactions.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type DayReport exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDayReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DayReport
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DayReport)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Completion data whose Result is a PoolsReport.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPoolsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array after the base constructor has recorded the completion state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PoolsReport
            Get
                ' Throws TargetInvocationException or InvalidOperationException when the call did
                ' not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Checked cast of element 0 to PoolsReport; a Nothing element yields Nothing.
                Return CType(Me.results(0),PoolsReport)
            End Get
        End Property
    End Class
    
End Namespace
