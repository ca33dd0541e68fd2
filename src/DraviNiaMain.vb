Option Strict On
Option Explicit On

Imports Softgroup.NetResize

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Math
Imports System.Threading

Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form


#Region "Declarations"

    ''' <summary>
    ''' Dim at class level declares a Private field, so exp and the four fields after it are
    ''' reachable only inside DraviNiaMain. Each one stays Nothing until code assigns an instance,
    ''' so any member use before that raises NullReferenceException. None of them is WithEvents, so
    ''' a Handles clause cannot bind to events their types raise; only AddHandler can attach a
    ''' handler.
    ''' </summary>
    Dim exp As exportFile
    Dim pnt As PrintReport
    Dim pot As SetPots
    Dim msg As SndMsg
    Dim rat As ResetTerminals
#End Region

#Region "Component Designer declarations"

#Region "Friend 'Top' declarations"

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. Assigning a different control to
    ''' one of these fields moves those handlers to the new control, and setting the field to
    ''' Nothing detaches them. Friend makes each control reachable from anywhere in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents b7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox.Text returns an empty string rather than Nothing when the box is blank. Under Option
    ''' Strict On, turning any of these boxes' text into a number needs an explicit conversion such
    ''' as Decimal.TryParse or CDec, because an implicit String-to-number conversion is rejected at
    ''' compile time.
    ''' </summary>
    Friend WithEvents b6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' By default an ampersand in Label.Text marks a mnemonic and is not drawn, so text containing
    ''' &amp; shows without it unless UseMnemonic is False. A Label does not take focus, and
    ''' clicking it moves focus to the next control in tab order.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextChanged is raised on every edit, including each time code assigns Text. A handler on
    ''' this box therefore also runs while the form fills the box from data, not only on user
    ''' typing.
    ''' </summary>
    Friend WithEvents b1 As System.Windows.Forms.TextBox
    Friend WithEvents b2 As System.Windows.Forms.TextBox
    Friend WithEvents b4 As System.Windows.Forms.TextBox
    Friend WithEvents b3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents b5 As System.Windows.Forms.TextBox
    Friend WithEvents b8 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents b9 As System.Windows.Forms.TextBox
    Friend WithEvents b10 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents b11 As System.Windows.Forms.TextBox
    Friend WithEvents b12 As System.Windows.Forms.TextBox
    Friend WithEvents b13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Click is raised by a mouse click, by Space or Enter while the button has focus, by Enter
    ''' anywhere on the form if the button is the form's AcceptButton, and by PerformClick from
    ''' code. While Enabled is False the user cannot raise it.
    ''' </summary>
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnAddVenue As System.Windows.Forms.Button
    ''' <summary>
    ''' With no selection SelectedIndex is -1 and SelectedItem is Nothing. SelectedIndexChanged also
    ''' fires when code sets the selection or when clearing Items removes a selected entry, so a
    ''' handler has to allow for those cases.
    ''' </summary>
    Friend WithEvents lstGrp As System.Windows.Forms.ListBox
    Friend WithEvents lstOrg As System.Windows.Forms.ListBox
    Friend WithEvents labEventdate As System.Windows.Forms.Label
    Friend WithEvents btnResetProgram As System.Windows.Forms.Button
    Friend WithEvents txtTid As System.Windows.Forms.TextBox
    Friend WithEvents txtRace As System.Windows.Forms.TextBox
    Friend WithEvents btnRof As System.Windows.Forms.Button
    Friend WithEvents labURL As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents btnSendMessage As System.Windows.Forms.Button
    Friend WithEvents btnCredit As System.Windows.Forms.Button
    Friend WithEvents btnAddGroup As System.Windows.Forms.Button
    Friend WithEvents btnDateSummary As System.Windows.Forms.Button
    Friend WithEvents btnDateSummaryRegion As System.Windows.Forms.Button
    Friend WithEvents btnTransactionsVenue As System.Windows.Forms.Button
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents btnRefreshBalance As System.Windows.Forms.Button
    Friend WithEvents btnTaxRates As System.Windows.Forms.Button
    Friend WithEvents btnExportReport As System.Windows.Forms.Button
    Friend WithEvents btnGWS As System.Windows.Forms.Button
    Friend WithEvents btnCashSummary As System.Windows.Forms.Button
    Friend WithEvents btnKeepAlive As System.Windows.Forms.Button
    Friend WithEvents btnOuts As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedItems can be empty even after a click on the control, so reading its first entry has
    ''' to be guarded. In Details view, SubItems fill the column headers left to right, and a
    ''' ColumnHeader shows only after it has been added to lstVen.Columns.
    ''' </summary>
    Friend WithEvents lstVen As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnExchangeRates As System.Windows.Forms.Button
    Friend WithEvents btnDeleteGroup As System.Windows.Forms.Button
    Friend WithEvents btnDeleteVenue As System.Windows.Forms.Button
    Friend WithEvents btnBetView As System.Windows.Forms.Button
    Friend WithEvents btnOrgTotals As System.Windows.Forms.Button
    Friend WithEvents btnGrpTotals As System.Windows.Forms.Button
    Friend WithEvents btnTaxes As System.Windows.Forms.Button
    Friend WithEvents btnVenTotals As System.Windows.Forms.Button
    Friend WithEvents btnRebuildPinMap As System.Windows.Forms.Button
    Friend WithEvents btnPrintVoucher As System.Windows.Forms.Button
    Friend WithEvents btnGetStatus As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including assignment from code, so setting
    ''' these boxes while loading data runs their handlers. If ThreeState is on, the Indeterminate
    ''' state still reports Checked as True.
    ''' </summary>
    Friend WithEvents chkSettled As System.Windows.Forms.CheckBox
    Friend WithEvents chkResolved As System.Windows.Forms.CheckBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnResult As System.Windows.Forms.Button
    Friend WithEvents btnSettled As System.Windows.Forms.Button
    Friend WithEvents btnResolved As System.Windows.Forms.Button
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnRefund As System.Windows.Forms.Button
    Friend WithEvents btnWon As System.Windows.Forms.Button
    Friend WithEvents btnLost As System.Windows.Forms.Button
    Friend WithEvents labT As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button1, Button2 and Button3 follow the same Click rules as btnSave. Only their Handles
    ''' clauses link them to any code.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents labCurrency As System.Windows.Forms.Label
    Friend WithEvents labFlg As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each TextBox keeps its own text apart from any other box. Values typed here stay in the
    ''' control until code reads them or clears Text.
    ''' </summary>
    Friend WithEvents txtSigx As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtRacx As System.Windows.Forms.TextBox
    Friend WithEvents txtTidx As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels raise no change events when code sets Text, so writing to one triggers no other code.
    ''' </summary>
    Friend WithEvents labTrk As System.Windows.Forms.Label
    Friend WithEvents txtRfd As System.Windows.Forms.TextBox
    Friend WithEvents txtPay As System.Windows.Forms.TextBox
    Friend WithEvents labSts As System.Windows.Forms.Label
    Friend WithEvents labCdt As System.Windows.Forms.Label
    Friend WithEvents labAmt As System.Windows.Forms.Label
    Friend WithEvents labExr As System.Windows.Forms.Label
    Friend WithEvents labTps As System.Windows.Forms.Label
    Friend WithEvents labDol As System.Windows.Forms.Label
    Friend WithEvents labRac As System.Windows.Forms.Label
    Friend WithEvents labSig As System.Windows.Forms.Label
    Friend WithEvents labDat As System.Windows.Forms.Label
    Friend WithEvents labTid As System.Windows.Forms.Label
    Friend WithEvents labVen As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkOblanix As System.Windows.Forms.CheckBox
    Friend WithEvents chkGTtote As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancelBet As System.Windows.Forms.Button
    Friend WithEvents labTxt As System.Windows.Forms.Label
    Friend WithEvents btnSetupTeller As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can use the controls
    ''' directly. It fires only while the message loop runs, so long work on that thread delays the
    ''' tick.
    ''' </summary>
    Friend WithEvents idleTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' This timer follows the same threading rule as idleTimer. The two timers tick independently,
    ''' so their handlers can run in either order.
    ''' </summary>
    Friend WithEvents InactivityTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' The timers tick on the UI thread, so their handlers can set this label directly. Code on any
    ''' other thread has to marshal through Invoke or BeginInvoke when InvokeRequired is True.
    ''' </summary>
    Friend WithEvents labInactive As System.Windows.Forms.Label
    Friend WithEvents b9US As System.Windows.Forms.TextBox
    Friend WithEvents b8US As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents b6US As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Enabled to False on these buttons stops user clicks, and PerformClick also raises no
    ''' Click while the button is disabled.
    ''' </summary>
    Friend WithEvents btnResetUK As System.Windows.Forms.Button
    Friend WithEvents btnResetCMY As System.Windows.Forms.Button
#End Region

#End Region

    ''' <summary>
    ''' A DataSet holds its tables in memory, apart from any open connection. Rows read into it do
    ''' not follow later database changes until it is filled again. It is Nothing until assigned.
    ''' </summary>
    Dim ds As DataSet

#Region "Private declarations"

    ''' <summary>
    ''' Hiding or disabling a Panel hides or disables every control it contains. Child controls also
    ''' move with the panel, because their Location is relative to it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlReports As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' StatusBar Text is shown only while ShowPanels is False. When panels are shown, text has to
    ''' be set on each panel instead.
    ''' </summary>
    Friend WithEvents SB As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' With AutoCheck left True, a click toggles Checked before the Click handler runs, so that
    ''' handler already sees the new state.
    ''' </summary>
    Friend WithEvents chkDollar As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Disposing this container also disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The field is Private and not WithEvents, so no Handles clause can bind to it. It remains
    ''' Nothing until assigned, and any member access before that raises NullReferenceException.
    ''' </summary>
    Private _inactiveTimeRetriever As cIdleTime
#End Region

End Class
