' Defines one AsyncCompletedEventArgs subclass per asynchronous service call, each carrying that
' call's reply to a completion handler. Code inside the assembly builds an instance with the raw
' results array plus the error, cancel flag and user state, which the base class keeps. The Result
' property checks those first and only then converts results(0) to the reply type. Because reading
' Result after a failed or cancelled call throws, handlers should test Error and Cancelled, or
' catch, before reading it. Several calls share a reply type: three return Tracks, three Races and
' two String.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVVETIX

#If False Then ' Left out of the build: Result type BelsavikCtl exists nowhere in the tree (see README)
    ''' <summary>
    ''' Wraps the outcome of one asynchronous GetBelsavikControl call: either the service reply, or the
    ''' error or cancellation that stopped it. The other CompletedEventArgs classes below work the
    ''' same way and differ only in the type Result casts to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBelsavikControlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BelsavikCtl
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BelsavikCtl)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' Reply wrapper for GetTrack. Its Result is a Tracks object, the same type that
    ''' GetTracksStatus and GetTracks return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTrackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array passed to the constructor. Only index 0 is ever read, so the array must
        ''' hold at least one element: an empty array makes Result throw IndexOutOfRangeException,
        ''' and a Nothing array throws NullReferenceException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The exception, cancelled and userState
        ''' arguments go straight to AsyncCompletedEventArgs, which exposes them as Error, Cancelled
        ''' and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached or consumed, so every read of Result repeats the check and the cast
        ''' and returns the same object.
        ''' </summary>
        Public ReadOnly Property Result() As Tracks
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException whose
                ' InnerException is Error when an error was stored. Otherwise it throws
                ' InvalidOperationException when Cancelled is True. Either way, no cast is tried
                ' on a failed call.
                Me.RaiseExceptionIfNecessary
                ' Same cast rules as GetBelsavikControl: Nothing passes through and a mismatched type
                ' throws.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetFilePath reply. Result gives a FilePath.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFilePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FilePath
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast returns the very instance stored in results(0), so changes a
                ' handler makes to it are seen by anything else that holds the same array.
                Return CType(Me.results(0),FilePath)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetMonitorTracks reply as a TracksMonitor; it is the only args class in this
    ''' file whose Result has that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMonitorTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TracksMonitor
            Get
                Me.RaiseExceptionIfNecessary
                ' If results(0) holds some other type, the cast throws InvalidCastException only
                ' here, when Result is read, not when the args object is built.
                Return CType(Me.results(0),TracksMonitor)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other args classes, Result is typed Object and returns results(0) without any
    ''' cast, so it never throws InvalidCastException and the handler must do its own conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetTermialKeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed value stays boxed. For example, a stored Integer 1 comes back as an
                ' Object holding 1, and Nothing comes back as Nothing.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the setTracksStatus reply; Result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setTracksStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Integer uses the VB runtime conversion. A boxed 5 gives 5
                ' and a numeric string "7" gives 7, while a non-numeric string throws
                ' InvalidCastException. Nothing gives 0 rather than an error, so an empty reply
                ' cannot be told apart from 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetTracksStatus reply as Tracks. The three Tracks-returning args classes share
    ''' no base besides AsyncCompletedEventArgs, so a handler shared between them must take that
    ''' base type or handle each class on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTracksStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion is a reference cast to Tracks, made only after
                ' RaiseExceptionIfNecessary has passed.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetTracks reply; apart from its name it matches GetTrackCompletedEventArgs and
    ''' GetTracksStatusCompletedEventArgs member for member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetRacesByDate reply as Races, the same type that GetRaces and GetScratches
    ''' return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRacesByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Races)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetRaces reply as Races; reading Result follows the same check-then-cast order
    ''' as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRacesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Races)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type Runners exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Runners
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Runners)
            End Get
        End Property
    End Class
#End If
    
#If False Then ' Left out of the build: Result type Runners exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnersByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Runners
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Runners)
            End Get
        End Property
    End Class
#End If
    
    ''' <summary>
    ''' The scratches reply is cast to Races too, so it arrives in the same Races and raceinfo shape
    ''' as the race calls rather than in a type of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetScratchesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Races)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetRunnerByDate reply, whose Result is a String, as is the Result of
    ''' GetRunnerCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnerByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to String converts rather than only casting. A boxed number such as 12
                ' comes back as "12", and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetRunner reply as a String; it differs from GetRunnerByDateCompletedEventArgs
    ''' only in its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type Tote exists nowhere in the tree (see README)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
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
    ''' Carries the GetTerminalRecord reply, cast to Terminal when Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTerminalRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Terminal
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Terminal)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the GetTerminals reply, cast to Terminals when Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTerminalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Terminals
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Terminals)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the cashOut reply, cast to Voucher when Result is read. The class name starts in
    ''' lowercase as declared, so handlers must spell it that way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cashOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Voucher
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Voucher)
            End Get
        End Property
    End Class
    
End Namespace
