' Defines the handler signatures for the completion notices of asynchronous web service calls, in
' two groups: one in the EVVETIX namespace and one in the post namespace. Each delegate takes an
' Object sender and an argument object. Most argument types are named after a single operation.
' suspendTerminals, tellerLog, oblanixAppendPools and oblanixBetStatus instead take plain
' AsyncCompletedEventArgs, which reports only error, cancellation and user state. The delegates
' hold no state and require no call order; a handler runs only once it is added to an event
' declared with the matching delegate type. Option Strict Off affects only this file and allows
' late binding and implicit narrowing here.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DraviNia.wsSOLVARA

Namespace EVVETIX
    
    ''' <summary>
    ''' sender is typed Object, so a handler that needs the object that raised the event must cast
    ''' it. Through VB relaxed delegate conversion, a handler may also declare e more broadly, such
    ''' as As Object, or may omit both parameters when attached with AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub notifyWillPaysCompletedEventHandler(ByVal sender As Object, ByVal e As notifyWillPaysCompletedEventArgs)

    ''' <summary>
    ''' Delegates are multicast, so every handler added to an event of this type is called in the
    ''' order it was added. An exception thrown by one handler stops the later handlers from running
    ''' for that completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub putJackpotCompletedEventHandler(ByVal sender As Object, ByVal e As putJackpotCompletedEventArgs)

    ''' <summary>
    ''' Renaming this delegate or changing either parameter breaks every event declared As this type
    ''' and every handler bound to it. VB checks the handler's parameters against the delegate at
    ''' compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub resolveW2gTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As resolveW2gTransactionCompletedEventArgs)

    ''' <summary>
    ''' setJobBalance and setJob (next) are separate delegate types with separate argument types. A
    ''' handler for one cannot be added to the other's event unless its e parameter is declared
    ''' loosely enough to accept both, for example As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub setJobBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As setJobBalanceCompletedEventArgs)

    ''' <summary>
    ''' The GeneratedCode attribute is metadata only. It marks the type for tools and analyzers and
    ''' does not change how the delegate is bound or invoked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub setJobCompletedEventHandler(ByVal sender As Object, ByVal e As setJobCompletedEventArgs)

    ''' <summary>
    ''' This type belongs to EVVETIX. The post namespace has GetTracksStatusCompletedEventHandler,
    ''' which is a different type with a different argument type, so the two cannot be used in place
    ''' of each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub setTracksStatusCompletedEventHandler(ByVal sender As Object, ByVal e As setTracksStatusCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub singleRaceCompletedEventHandler(ByVal sender As Object, ByVal e As singleRaceCompletedEventArgs)

    ''' <summary>
    ''' The handler receives plain AsyncCompletedEventArgs, so it can read only e.Error, e.Cancelled
    ''' and e.UserState. A Nothing Error with Cancelled False is the only sign that the call
    ''' succeeded, and no result value comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub suspendTerminalsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' tellerAdd and tellerDelete (below) each have their own delegate and argument type. Code that
    ''' handles both must attach a handler to each event separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerAddCompletedEventHandler(ByVal sender As Object, ByVal e As tellerAddCompletedEventArgs)

#If False Then ' Left out of the build: tellerChangePasswordCompletedEventArgs exists nowhere in the tree
    ''' <summary>
    ''' While the surrounding #If False is in force, any code that names this delegate fails to
    ''' compile. Enabling the block requires the argument type in its signature to be compilable as
    ''' well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerChangePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As tellerChangePasswordCompletedEventArgs)
#End If

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As tellerDeleteCompletedEventArgs)

    ''' <summary>
    ''' tellerEndShift has its own argument type, separate from tellerStart below. Handlers for the
    ''' start and end of a shift are therefore written against two different signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerEndShiftCompletedEventHandler(ByVal sender As Object, ByVal e As tellerEndShiftCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerExistsCompletedEventHandler(ByVal sender As Object, ByVal e As tellerExistsCompletedEventArgs)

    ''' <summary>
    ''' tellerGetTotals and tellerSyncTotals (below) are distinct types with distinct argument
    ''' types. A handler for one does not attach to the other's event unless e is declared loosely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerGetTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As tellerGetTotalsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerLockCompletedEventHandler(ByVal sender As Object, ByVal e As tellerLockCompletedEventArgs)

    ''' <summary>
    ''' This signature matches suspendTerminalsCompletedEventHandler parameter for parameter.
    ''' AddHandler binds by method signature, not by delegate type, so one method can serve both
    ''' events. The e.UserState value passed at the start of the call is then the only way to tell
    ''' which call finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerLogCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' tellerReset and tellerResetFloat (next) differ only by a suffix but are separate delegate
    ''' types. Changing one leaves the other untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerResetCompletedEventHandler(ByVal sender As Object, ByVal e As tellerResetCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerResetFloatCompletedEventHandler(ByVal sender As Object, ByVal e As tellerResetFloatCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerSetupVenueCompletedEventHandler(ByVal sender As Object, ByVal e As tellerSetupVenueCompletedEventArgs)

    ''' <summary>
    ''' tellerStart's argument type is specific to this operation, so a handler declared with plain
    ''' AsyncCompletedEventArgs will not attach unless relaxed conversion applies through a broader
    ''' parameter type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerStartCompletedEventHandler(ByVal sender As Object, ByVal e As tellerStartCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerSyncTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As tellerSyncTotalsCompletedEventArgs)

    ''' <summary>
    ''' tellerTillDrop and tellerTillSweep (next) each carry their own argument type. Keeping both
    ''' signatures in step is up to whoever edits them, because nothing here links the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerTillDropCompletedEventHandler(ByVal sender As Object, ByVal e As tellerTillDropCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellerTillSweepCompletedEventHandler(ByVal sender As Object, ByVal e As tellerTillSweepCompletedEventArgs)

    ''' <summary>
    ''' VB identifiers are case-insensitive, so any new delegate in EVVETIX whose name differs from
    ''' this one only in case would collide with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub tellersAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As tellersAvailableCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ticketDetailCompletedEventHandler(ByVal sender As Object, ByVal e As ticketDetailCompletedEventArgs)

    ''' <summary>
    ''' Other code must use this exact identifier, ticketPayedCompletedEventHandler, to declare
    ''' events or handlers of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ticketPayedCompletedEventHandler(ByVal sender As Object, ByVal e As ticketPayedCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub transferFundsCompletedEventHandler(ByVal sender As Object, ByVal e As transferFundsCompletedEventArgs)

    ''' <summary>
    ''' transferLogWrite in EVVETIX and cashTransferLog in post are unrelated types, each bound to
    ''' its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub transferLogWriteCompletedEventHandler(ByVal sender As Object, ByVal e As transferLogWriteCompletedEventArgs)

    ''' <summary>
    ''' updateRaceTimes is the last delegate in EVVETIX. A new delegate added to this namespace must
    ''' not share a name, case-insensitively, with any delegate already declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub updateRaceTimesCompletedEventHandler(ByVal sender As Object, ByVal e As updateRaceTimesCompletedEventArgs)

End Namespace

Namespace post
    
    ''' <summary>
    ''' These delegates belong to the second service. None of their names repeats one declared in
    ''' DraviNia.EVVETIX, even ignoring case, so both namespaces' delegates can be imported together
    ''' without qualifying these names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AddGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupCompletedEventArgs)

    ''' <summary>
    ''' AddPinMap, DelPinMap and UpdatePinMap each have their own delegate and argument type. Code
    ''' that tracks all three outcomes needs three handlers or one loosely typed handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AddPinMapCompletedEventHandler(ByVal sender As Object, ByVal e As AddPinMapCompletedEventArgs)

    ''' <summary>
    ''' AddVenue, DeleteVenue and UpdateVenue form a similar set of three separate signatures. A
    ''' handler declared for one does not attach to the others unless its e parameter is widened.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AddVenueCompletedEventHandler(ByVal sender As Object, ByVal e As AddVenueCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AdjustAccountCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustAccountCompletedEventArgs)

    ''' <summary>
    ''' Names are used here exactly as declared. Code that refers to this delegate must spell
    ''' BalanceGalvatecCompletedEventHandler the same way, though VB ignores case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BalanceGalvatecCompletedEventHandler(ByVal sender As Object, ByVal e As BalanceGalvatecCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CashFileCompletedEventHandler(ByVal sender As Object, ByVal e As CashFileCompletedEventArgs)

    ''' <summary>
    ''' ClearJobRecord and GetJobRecord (below) are separate types, so clearing and reading a job
    ''' record complete through different events and signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ClearJobRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ClearJobRecordCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DebitCreditCompletedEventHandler(ByVal sender As Object, ByVal e As DebitCreditCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DelPinMapCompletedEventHandler(ByVal sender As Object, ByVal e As DelPinMapCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DeleteGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DeleteVenueCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteVenueCompletedEventArgs)

    ''' <summary>
    ''' GETInedaCompletedEventHandler and SETInedaCompletedEventHandler (below) differ only in their
    ''' first three letters. Because VB ignores case, adding a GetInedaCompletedEventHandler here
    ''' would clash with this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GETInedaCompletedEventHandler(ByVal sender As Object, ByVal e As GETInedaCompletedEventArgs)

#If False Then ' Left out of the build: its GetBelsavikControlCompletedEventArgs is left out (Result type BelsavikCtl exists nowhere in the tree)
    ''' <summary>
    ''' This declaration is not compiled, so no event or handler may name
    ''' GetBelsavikControlCompletedEventHandler until the block and its argument type are both
    ''' enabled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBelsavikControlCompletedEventHandler(ByVal sender As Object, ByVal e As GetBelsavikControlCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetBalance, agentBalance and oblanixAccountBalance (below) are three distinct delegates with
    ''' three distinct argument types. A balance handler must be written for the specific event it
    ''' attaches to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As GetBalanceCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBetDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetDatesCompletedEventArgs)

    ''' <summary>
    ''' GetBetStatus, callBetStatus and oblanixBetStatus are three distinct events. Only the first
    ''' two carry an argument type of their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetStatusCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetsCompletedEventArgs)

    ''' <summary>
    ''' GetBetsPaidReport and GetBetsReport (next) share a prefix but are independent types, so
    ''' neither can stand in for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBetsPaidReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetsPaidReportCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetBetsReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetsReportCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCIDTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCIDTransactionsCompletedEventArgs)

#If False Then ' Left out of the build: its GetCashFlowCompletedEventArgs is left out (Result type CashFlow exists nowhere in the tree)
    ''' <summary>
    ''' While this stays excluded, references to GetCashFlowCompletedEventHandler anywhere else fail
    ''' to compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCashFlowCompletedEventHandler(ByVal sender As Object, ByVal e As GetCashFlowCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetCashReport and GetCashReportVen (next) have separate argument types. A handler written
    ''' for one does not bind to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCashReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetCashReportCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCashReportVenCompletedEventHandler(ByVal sender As Object, ByVal e As GetCashReportVenCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCmyRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetCmyRecordCompletedEventArgs)

    ''' <summary>
    ''' GetCommunity and ResetCommunity (below) are separate types. Reading and resetting complete
    ''' through different signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCommunityCompletedEventHandler(ByVal sender As Object, ByVal e As GetCommunityCompletedEventArgs)

    ''' <summary>
    ''' GetDateSummary and oblanixDateSummary are different events with different argument types, so
    ''' a handler written for one will not attach to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetDateSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetDateSummaryCompletedEventArgs)

#If False Then ' Left out of the build: its GetDayReportCompletedEventArgs is left out (Result type DayReport exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetDayReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetDayReportCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetEditTransactions and oblanixGetEditTransactions are likewise separate events with separate
    ''' argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetEditTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEditTransactionsCompletedEventArgs)

    ''' <summary>
    ''' GetEvent's argument type belongs to this operation alone. Widening a handler's e to Object
    ''' lets one method serve this event and others, but it then has to cast e itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilePathCompletedEventArgs)

#If False Then ' Left out of the build: its GetGroupCompletedEventArgs is left out (Result type Group exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupCompletedEventArgs)
#End If

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetJobRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobRecordCompletedEventArgs)

    ''' <summary>
    ''' GetLID and GetTerminalLid (below) are different delegates with different argument types,
    ''' despite the similar names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetLIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetLIDCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetMonitorTracksCompletedEventHandler(ByVal sender As Object, ByVal e As GetMonitorTracksCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetOrgRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrgRecordCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetOutsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutsCompletedEventArgs)

    ''' <summary>
    ''' GetPools and GetPoolsReport (next) each have their own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetPoolsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPoolsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetPoolsReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetPoolsReportCompletedEventArgs)

    ''' <summary>
    ''' GetProgramDefinition and ResetProgram (below) are independent signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetProgramDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramDefinitionCompletedEventArgs)

#If False Then ' Left out of the build: its GetRaceProgramCompletedEventArgs is left out (Result type RaceProgram exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetRaceProgramCompletedEventHandler(ByVal sender As Object, ByVal e As GetRaceProgramCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetRaceResult and callRaceResults (below) are distinct types with distinct argument types,
    ''' so a handler for one does not attach to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetRaceResultCompletedEventHandler(ByVal sender As Object, ByVal e As GetRaceResultCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetRacesCompletedEventHandler(ByVal sender As Object, ByVal e As GetRacesCompletedEventArgs)

#If False Then ' Left out of the build: its GetRacesPoolsCompletedEventArgs is left out (Result type RacesPools exists nowhere in the tree)
    ''' <summary>
    ''' Like the other excluded declarations, this one is outside the build. A change made inside
    ''' the block is never checked by the compiler until the block is turned on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetRacesPoolsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRacesPoolsCompletedEventArgs)
#End If

#If False Then ' Left out of the build: its GetResultsCompletedEventArgs is left out (Result type RaceResults exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetResultsCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetRunner has a compiled delegate, while the plural GetRunners below sits in an excluded
    ''' block. Code can therefore handle GetRunner completions but cannot yet name the GetRunners
    ''' handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetRunnerCompletedEventHandler(ByVal sender As Object, ByVal e As GetRunnerCompletedEventArgs)

#If False Then ' Left out of the build: its GetRunnersCompletedEventArgs is left out (Result type Runners exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetRunnersCompletedEventHandler(ByVal sender As Object, ByVal e As GetRunnersCompletedEventArgs)
#End If

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetScratchesCompletedEventHandler(ByVal sender As Object, ByVal e As GetScratchesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetSewFeeReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetSewFeeReportCompletedEventArgs)

#If False Then ' Left out of the build: its GetSoccerResultsCompletedEventArgs is left out (Result type SoccerResults exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetSoccerResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoccerResultsCompletedEventArgs)
#End If

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetVallaTorCompletedEventHandler(ByVal sender As Object, ByVal e As GetVallaTorCompletedEventArgs)

#If False Then ' Left out of the build: its GetTaxesCompletedEventArgs is left out (Result type Taxes exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTaxesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxesCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetTerminalLid, GetTerminalRecord, GetTerminalShop and GetTerminals (next three) are four
    ''' separate signatures, one per operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTerminalLidCompletedEventHandler(ByVal sender As Object, ByVal e As GetTerminalLidCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTerminalRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTerminalRecordCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTerminalShopCompletedEventHandler(ByVal sender As Object, ByVal e As GetTerminalShopCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTerminalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTerminalsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTickerCompletedEventHandler(ByVal sender As Object, ByVal e As GetTickerCompletedEventArgs)

#If False Then ' Left out of the build: its GetToteCompletedEventArgs is left out (Result type Tote exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetToteCompletedEventHandler(ByVal sender As Object, ByVal e As GetToteCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetTrack and GetTracks (next) differ by a single letter but are distinct types with distinct
    ''' argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTrackCompletedEventHandler(ByVal sender As Object, ByVal e As GetTrackCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTracksCompletedEventHandler(ByVal sender As Object, ByVal e As GetTracksCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTracksStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetTracksStatusCompletedEventArgs)

#If False Then ' Left out of the build: its GetTransactionsAuditCompletedEventArgs is left out (Result type TransactionsAudit exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTransactionsAuditCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsAuditCompletedEventArgs)
#End If

    ''' <summary>
    ''' GetTransactions and GetTransactionsDatBtm (next) are separate delegates. Their argument
    ''' types are not interchangeable in a handler's signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTransactionsDatBtmCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsDatBtmCompletedEventArgs)

#If False Then ' Left out of the build: its GetTransferlogCompletedEventArgs is left out (Result type cashTransfer exists nowhere in the tree)
    ''' <summary>
    ''' While excluded, GetTransferlogCompletedEventHandler cannot be named. The compiled
    ''' cashTransferLogCompletedEventHandler below is a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetTransferlogCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransferlogCompletedEventArgs)
#End If

#If False Then ' Left out of the build: its GetVBetsCompletedEventArgs is left out (Result type VBets exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetVBetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetVBetsCompletedEventArgs)
#End If

#If False Then ' Left out of the build: its GetVenueStatusCompletedEventArgs is left out (Result type VenueStatus exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetVenueStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetVenueStatusCompletedEventArgs)
#End If

#If False Then ' Left out of the build: its GetVenueSummaryCompletedEventArgs is left out (Result type VenueSummary exists nowhere in the tree)
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetVenueSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetVenueSummaryCompletedEventArgs)
#End If

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetVideoListCompletedEventHandler(ByVal sender As Object, ByVal e As GetVideoListCompletedEventArgs)

    ''' <summary>
    ''' GetVoucherReport, RequestVoucher and cancelVoucher (below) each complete through their own
    ''' delegate and argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetVoucherReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetVoucherReportCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub NewTerminalCompletedEventHandler(ByVal sender As Object, ByVal e As NewTerminalCompletedEventArgs)

    ''' <summary>
    ''' PlaceBetX's argument type belongs to this operation only. A handler for any of the bet
    ''' status events cannot be reused here unless e is declared loosely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PlaceBetXCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceBetXCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RequestVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As RequestVoucherCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ResetCommunityCompletedEventHandler(ByVal sender As Object, ByVal e As ResetCommunityCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ResetProgramCompletedEventHandler(ByVal sender As Object, ByVal e As ResetProgramCompletedEventArgs)

    ''' <summary>
    ''' Code that refers to this type must use the identifier exactly as declared,
    ''' ResetTermialKeepAliveCompletedEventHandler, or it will not resolve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ResetTermialKeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As ResetTermialKeepAliveCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SETInedaCompletedEventHandler(ByVal sender As Object, ByVal e As SETInedaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SendMessageCompletedEventHandler(ByVal sender As Object, ByVal e As SendMessageCompletedEventArgs)

    ''' <summary>
    ''' SetBaseRate and the other Set…Rate delegates below (IEPots, Local, Org, Pots, SEPots, Tax,
    ''' UKPots) are separate types. Each rate operation needs a handler matching its own signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetBaseRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetBaseRateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetExcSymbolCompletedEventHandler(ByVal sender As Object, ByVal e As SetExcSymbolCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetExtSymbolCompletedEventHandler(ByVal sender As Object, ByVal e As SetExtSymbolCompletedEventArgs)

    ''' <summary>
    ''' SetGRPpassword and SetORGpassword (below) are two distinct delegates with distinct argument
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetGRPpasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetGRPpasswordCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetIEPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetIEPotsRateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetLocalRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetLocalRateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetORGpasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetORGpasswordCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetOrgRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetOrgRateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetPotsRateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetSEPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetSEPotsRateCompletedEventArgs)

    ''' <summary>
    ''' SetSaleTaxFactor and SetWinTaxFactor (below) are separate types even though they differ by
    ''' only one word.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetSaleTaxFactorCompletedEventHandler(ByVal sender As Object, ByVal e As SetSaleTaxFactorCompletedEventArgs)

    ''' <summary>
    ''' SetSyncFile and SyncFile (below) are different delegates. Removing the Set prefix does not
    ''' give the same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetSyncFileCompletedEventHandler(ByVal sender As Object, ByVal e As SetSyncFileCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetTaxRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetTaxRateCompletedEventArgs)

    ''' <summary>
    ''' SetTerminalFlag completes with its own argument type, separate from the GetTerminal… reads
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetTerminalFlagCompletedEventHandler(ByVal sender As Object, ByVal e As SetTerminalFlagCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetUKPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetUKPotsRateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetWinTaxFactorCompletedEventHandler(ByVal sender As Object, ByVal e As SetWinTaxFactorCompletedEventArgs)

    ''' <summary>
    ''' SetupGWS has its own argument type, unlike tellerSetupVenue in EVVETIX, which lives in a
    ''' different namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SetupGWSCompletedEventHandler(ByVal sender As Object, ByVal e As SetupGWSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SyncFileCompletedEventHandler(ByVal sender As Object, ByVal e As SyncFileCompletedEventArgs)

    ''' <summary>
    ''' TerminalUpdateVersion's delegate is independent of NewTerminal and SetTerminalFlag. Each
    ''' terminal operation needs its own handler signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub TerminalUpdateVersionCompletedEventHandler(ByVal sender As Object, ByVal e As TerminalUpdateVersionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UpdatePinMapCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePinMapCompletedEventArgs)

    ''' <summary>
    ''' UpdateTransaction stands apart from GetEditTransactions and oblanixGetEditTransactions, each
    ''' of which has its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UpdateTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTransactionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UpdateVenueCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateVenueCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub agentBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As agentBalanceCompletedEventArgs)

    ''' <summary>
    ''' agentDraw, agentReturn, agentSignIn and agentSignOut (next three) each declare their own
    ''' argument type. A handler shared across them must take e As Object or a common base type, and
    ''' then test which type it received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub agentDrawCompletedEventHandler(ByVal sender As Object, ByVal e As agentDrawCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub agentReturnCompletedEventHandler(ByVal sender As Object, ByVal e As agentReturnCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub agentSignInCompletedEventHandler(ByVal sender As Object, ByVal e As agentSignInCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub agentSignOutCompletedEventHandler(ByVal sender As Object, ByVal e As agentSignOutCompletedEventArgs)

    ''' <summary>
    ''' callBetStatus carries a typed argument, unlike oblanixBetStatus below, which uses plain
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub callBetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As callBetStatusCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub callRaceResultsCompletedEventHandler(ByVal sender As Object, ByVal e As callRaceResultsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub cancelVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As cancelVoucherCompletedEventArgs)

    ''' <summary>
    ''' cashOut's delegate is independent of the voucher and transfer delegates around it, and its
    ''' argument type is specific to this operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub cashOutCompletedEventHandler(ByVal sender As Object, ByVal e As cashOutCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub cashTransferLogCompletedEventHandler(ByVal sender As Object, ByVal e As cashTransferLogCompletedEventArgs)

    ''' <summary>
    ''' oblanixAccountBalance is the first of the oblanix delegates. Each one after it, except
    ''' AppendPools and BetStatus, takes an argument type of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixAccountBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixAccountBalanceCompletedEventArgs)

    ''' <summary>
    ''' oblanixAppendPools completes with plain AsyncCompletedEventArgs, so the handler gets no
    ''' result, only Error, Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixAppendPoolsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' oblanixBetStatus completes with plain AsyncCompletedEventArgs, so no status value reaches the
    ''' handler. A caller needing a status back has GetBetStatus and callBetStatus, which have their
    ''' own argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixBetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' oblanixCustomerBatchFiles and oblanixCustomerBatchStatus (next) are separate events with
    ''' separate argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixCustomerBatchFilesCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixCustomerBatchFilesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixCustomerBatchStatusCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixCustomerBatchStatusCompletedEventArgs)

    ''' <summary>
    ''' oblanixCustomerCoupons and oblanixCustomerRegister (next) are separate types with separate
    ''' argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixCustomerCouponsCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixCustomerCouponsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixCustomerRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixCustomerRegisterCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixDateSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixDateSummaryCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixGetEditTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixGetEditTransactionsCompletedEventArgs)

    ''' <summary>
    ''' oblanixOpenCards has a typed argument of its own, so a handler needs that exact type or a
    ''' broader parameter to bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixOpenCardsCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixOpenCardsCompletedEventArgs)

    ''' <summary>
    ''' oblanixQueueStatus, unlike oblanixBetStatus, has its own argument type rather than plain
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixQueueStatusCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixQueueStatusCompletedEventArgs)

End Namespace
