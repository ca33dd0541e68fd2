' Declares one callback delegate type per remote operation, each describing the method to run when
' that operation's asynchronous call finishes. Every delegate has the same shape: an Object sender
' plus an event-args type named after its operation, so a subscriber gets the operation's outcome
' through e rather than through a return value. No state or call order is kept here. The delegates
' only fix the signatures that completion events and their handlers must match.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DraviNia.wsSOLVARA

Namespace post
    
    ''' <summary>
    ''' The attribute only records, as metadata, which tool produced the declaration, and changes
    ''' nothing about how the delegate is invoked. Handlers receive sender as Object and must cast
    ''' it themselves if they need the calling instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub getHandsCompletedEventHandler(ByVal sender As Object, ByVal e As getHandsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub setJobBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As setJobBalanceCompletedEventArgs)
    
    ''' <summary>
    ''' findW2gTransactions and resolveW2gTransaction have separate handler types with different
    ''' args types, so a method written to read one operation's results cannot be attached to the
    ''' other's event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub findW2gTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As findW2gTransactionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub resolveW2gTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As resolveW2gTransactionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub oblanixTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As oblanixTransactionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub getTimeCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeCompletedEventArgs)
    
    ''' <summary>
    ''' getJackpot and putJackpot also get distinct delegates and args types. Despite the shared
    ''' name stem, each handler must match its own operation's signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub getJackpotCompletedEventHandler(ByVal sender As Object, ByVal e As getJackpotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub putJackpotCompletedEventHandler(ByVal sender As Object, ByVal e As putJackpotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub updateRaceTimesCompletedEventHandler(ByVal sender As Object, ByVal e As updateRaceTimesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub setTracksStatusCompletedEventHandler(ByVal sender As Object, ByVal e As setTracksStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyProgramOpenCompletedEventHandler(ByVal sender As Object, ByVal e As notifyProgramOpenCompletedEventArgs)
    
    ''' <summary>
    ''' The stop-betting, cycle-data and start-betting notifications each have their own handler
    ''' type. The order in which their completions arrive is set by whatever raises the events, not
    ''' by anything declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyStopBettingCompletedEventHandler(ByVal sender As Object, ByVal e As notifyStopBettingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyCycleDataCompletedEventHandler(ByVal sender As Object, ByVal e As notifyCycleDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyStartBettingCompletedEventHandler(ByVal sender As Object, ByVal e As notifyStartBettingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub lstBetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As lstBetStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyScratchedRunnerCompletedEventHandler(ByVal sender As Object, ByVal e As notifyScratchedRunnerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyRunnerChangeCompletedEventHandler(ByVal sender As Object, ByVal e As notifyRunnerChangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyWillPaysCompletedEventHandler(ByVal sender As Object, ByVal e As notifyWillPaysCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyRunnerStatusCompletedEventHandler(ByVal sender As Object, ByVal e As notifyRunnerStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub notifyRaceOfficialCompletedEventHandler(ByVal sender As Object, ByVal e As notifyRaceOfficialCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub requestGTticketCompletedEventHandler(ByVal sender As Object, ByVal e As requestGTticketCompletedEventArgs)
    
    ''' <summary>
    ''' requestGTtickets differs from requestGTticket above by its args type. Each needs a handler
    ''' whose second parameter matches its own args class, so one handler cannot be copied to the
    ''' other by name alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub requestGTticketsCompletedEventHandler(ByVal sender As Object, ByVal e As requestGTticketsCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate, like every one in this namespace, is an independent type. Its position in the
    ''' file carries no meaning, and delegates can be added or reordered without affecting one
    ''' another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub initializeGameServerCompletedEventHandler(ByVal sender As Object, ByVal e As initializeGameServerCompletedEventArgs)
    
End Namespace
