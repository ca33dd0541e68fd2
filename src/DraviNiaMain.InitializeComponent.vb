Imports System.Data.OleDb
Imports System.Threading
Imports Softgroup.NetResize
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Drawing.Printing
Imports System.DateTime
Imports System.Math
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports System.Web.Services
Imports System.Data.SqlClient
Imports System.Web.Services.WebService
Imports System.Web.HttpApplication
Imports System.ServiceProcess
Imports System.Management
Imports System.Security.Principal
Imports System.Security.Cryptography
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports Neodynamic.SDK.Barcode


Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DraviNiaMain))
        Me.SB = New System.Windows.Forms.StatusBar
        Me.btnDeleteGroup = New System.Windows.Forms.Button
        Me.btnDeleteVenue = New System.Windows.Forms.Button
        Me.btnAddVenue = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.labURL = New System.Windows.Forms.Label
        Me.b7 = New System.Windows.Forms.TextBox
        Me.b6 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.TextBox
        Me.b2 = New System.Windows.Forms.TextBox
        Me.b4 = New System.Windows.Forms.TextBox
        Me.btnAddGroup = New System.Windows.Forms.Button
        Me.b3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.b5 = New System.Windows.Forms.TextBox
        Me.b8 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.b9 = New System.Windows.Forms.TextBox
        Me.b10 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.b11 = New System.Windows.Forms.TextBox
        Me.b12 = New System.Windows.Forms.TextBox
        Me.b13 = New System.Windows.Forms.TextBox
        Me.lstGrp = New System.Windows.Forms.ListBox
        Me.lstOrg = New System.Windows.Forms.ListBox
        Me.labEventdate = New System.Windows.Forms.Label
        Me.btnResetProgram = New System.Windows.Forms.Button
        Me.txtTid = New System.Windows.Forms.TextBox
        Me.txtRace = New System.Windows.Forms.TextBox
        Me.btnRof = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnTransactions = New System.Windows.Forms.Button
        Me.btnVenueList = New System.Windows.Forms.Button
        Me.btnSendMessage = New System.Windows.Forms.Button
        Me.btnCredit = New System.Windows.Forms.Button
        Me.lstTid = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnBetView = New System.Windows.Forms.Button
        Me.btnOrgTotals = New System.Windows.Forms.Button
        Me.btnGrpTotals = New System.Windows.Forms.Button
        Me.btnTaxes = New System.Windows.Forms.Button
        Me.btnVenTotals = New System.Windows.Forms.Button
        Me.btnRebuildPinMap = New System.Windows.Forms.Button
        Me.btnPrintVoucher = New System.Windows.Forms.Button
        Me.btnExchangeRates = New System.Windows.Forms.Button
        Me.lstVen = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnOuts = New System.Windows.Forms.Button
        Me.btnKeepAlive = New System.Windows.Forms.Button
        Me.btnCashSummary = New System.Windows.Forms.Button
        Me.btnExportReport = New System.Windows.Forms.Button
        Me.btnGWS = New System.Windows.Forms.Button
        Me.btnRefreshBalance = New System.Windows.Forms.Button
        Me.btnTaxRates = New System.Windows.Forms.Button
        Me.btnTransactionsVenue = New System.Windows.Forms.Button
        Me.btnCashReport = New System.Windows.Forms.Button
        Me.btnDayReport = New System.Windows.Forms.Button
        Me.btnDateSummary = New System.Windows.Forms.Button
        Me.btnDateSummaryRegion = New System.Windows.Forms.Button
        Me.btnGetStatus = New System.Windows.Forms.Button
        Me.chkSettled = New System.Windows.Forms.CheckBox
        Me.chkResolved = New System.Windows.Forms.CheckBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.btnResult = New System.Windows.Forms.Button
        Me.btnSettled = New System.Windows.Forms.Button
        Me.btnResolved = New System.Windows.Forms.Button
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnRefund = New System.Windows.Forms.Button
        Me.btnWon = New System.Windows.Forms.Button
        Me.btnLost = New System.Windows.Forms.Button
        Me.labT = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.labCurrency = New System.Windows.Forms.Label
        Me.labFlg = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtSigx = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtRacx = New System.Windows.Forms.TextBox
        Me.txtTidx = New System.Windows.Forms.TextBox
        Me.labTrk = New System.Windows.Forms.Label
        Me.txtRfd = New System.Windows.Forms.TextBox
        Me.txtPay = New System.Windows.Forms.TextBox
        Me.labSts = New System.Windows.Forms.Label
        Me.labCdt = New System.Windows.Forms.Label
        Me.labAmt = New System.Windows.Forms.Label
        Me.labExr = New System.Windows.Forms.Label
        Me.labTps = New System.Windows.Forms.Label
        Me.labDol = New System.Windows.Forms.Label
        Me.labRac = New System.Windows.Forms.Label
        Me.labSig = New System.Windows.Forms.Label
        Me.labDat = New System.Windows.Forms.Label
        Me.labTid = New System.Windows.Forms.Label
        Me.labVen = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.LabRacx = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.labCount = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lstTransactions = New System.Windows.Forms.ListBox
        Me.btnGetWagerDate = New System.Windows.Forms.Button
        Me.NetResize1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.grpReports = New System.Windows.Forms.GroupBox
        Me.lstCids = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnComTotals = New System.Windows.Forms.Button
        Me.grpTools = New System.Windows.Forms.GroupBox
        Me.btnResetUK = New System.Windows.Forms.Button
        Me.btnResetCMY = New System.Windows.Forms.Button
        Me.btnResetTerminals = New System.Windows.Forms.Button
        Me.btnReport = New System.Windows.Forms.Button
        Me.btnPasswords = New System.Windows.Forms.Button
        Me.grpTickets = New System.Windows.Forms.GroupBox
        Me.labTxt = New System.Windows.Forms.Label
        Me.btnCancelBet = New System.Windows.Forms.Button
        Me.chkGTtote = New System.Windows.Forms.CheckBox
        Me.chkOblanix = New System.Windows.Forms.CheckBox
        Me.chkDisplayResult = New System.Windows.Forms.CheckBox
        Me.btnFinalize = New System.Windows.Forms.Button
        Me.grpResults = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.moveImage = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lstWPS = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lstExotics = New System.Windows.Forms.ListView
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label42 = New System.Windows.Forms.Label
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.dtpStart = New System.Windows.Forms.DateTimePicker
        Me.grpEdit = New System.Windows.Forms.GroupBox
        Me.b6US = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.b9US = New System.Windows.Forms.TextBox
        Me.b8US = New System.Windows.Forms.TextBox
        Me.btnSetupTeller = New System.Windows.Forms.Button
        Me.grpSelection = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.labBank = New System.Windows.Forms.Label
        Me.grpDateRange = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.lstInfo = New System.Windows.Forms.ListView
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label39 = New System.Windows.Forms.Label
        Me.labResult = New System.Windows.Forms.Label
        Me.grpTracks = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.labNrs = New System.Windows.Forms.Label
        Me.numRace = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.grpCommunity = New System.Windows.Forms.GroupBox
        Me.btnCmy = New System.Windows.Forms.Button
        Me.labError = New System.Windows.Forms.Label
        Me.idleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InactivityTimer = New System.Windows.Forms.Timer(Me.components)
        Me.labInactive = New System.Windows.Forms.Label
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReports.SuspendLayout()
        Me.grpTools.SuspendLayout()
        Me.grpTickets.SuspendLayout()
        Me.grpResults.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEdit.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpDateRange.SuspendLayout()
        Me.grpTracks.SuspendLayout()
        CType(Me.numRace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCommunity.SuspendLayout()
        Me.SuspendLayout()
        '
        'SB
        '
        Me.SB.Location = New System.Drawing.Point(0, 795)
        Me.SB.Name = "SB"
        Me.SB.Size = New System.Drawing.Size(1368, 4)
        Me.SB.SizingGrip = False
        Me.SB.TabIndex = 9
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.BackColor = System.Drawing.Color.LightGray
        Me.btnDeleteGroup.FlatAppearance.BorderSize = 0
        Me.btnDeleteGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnDeleteGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDeleteGroup.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteGroup.Location = New System.Drawing.Point(18, 20)
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.Size = New System.Drawing.Size(124, 30)
        Me.btnDeleteGroup.TabIndex = 313
        Me.btnDeleteGroup.Text = "DELETE GROUP"
        Me.btnDeleteGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteGroup.UseVisualStyleBackColor = False
        '
        'btnDeleteVenue
        '
        Me.btnDeleteVenue.BackColor = System.Drawing.Color.LightGray
        Me.btnDeleteVenue.FlatAppearance.BorderSize = 0
        Me.btnDeleteVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnDeleteVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDeleteVenue.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteVenue.Location = New System.Drawing.Point(145, 20)
        Me.btnDeleteVenue.Name = "btnDeleteVenue"
        Me.btnDeleteVenue.Size = New System.Drawing.Size(124, 30)
        Me.btnDeleteVenue.TabIndex = 312
        Me.btnDeleteVenue.Text = "DELETE VENUE"
        Me.btnDeleteVenue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteVenue.UseVisualStyleBackColor = False
        '
        'btnAddVenue
        '
        Me.btnAddVenue.BackColor = System.Drawing.Color.LightGray
        Me.btnAddVenue.FlatAppearance.BorderSize = 0
        Me.btnAddVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnAddVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnAddVenue.ForeColor = System.Drawing.Color.Black
        Me.btnAddVenue.Location = New System.Drawing.Point(145, 52)
        Me.btnAddVenue.Name = "btnAddVenue"
        Me.btnAddVenue.Size = New System.Drawing.Size(124, 30)
        Me.btnAddVenue.TabIndex = 311
        Me.btnAddVenue.Text = "ADD VENUE"
        Me.btnAddVenue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddVenue.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.LightGray
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Location = New System.Drawing.Point(271, 20)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(120, 62)
        Me.btnSave.TabIndex = 310
        Me.btnSave.Text = "UPDATE VENUE"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'labURL
        '
        Me.labURL.BackColor = System.Drawing.SystemColors.Control
        Me.labURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labURL.ForeColor = System.Drawing.Color.Black
        Me.labURL.Location = New System.Drawing.Point(9, 410)
        Me.labURL.Name = "labURL"
        Me.labURL.Size = New System.Drawing.Size(396, 19)
        Me.labURL.TabIndex = 273
        Me.labURL.Text = "URL"
        Me.labURL.Visible = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.White
        Me.b7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b7.ForeColor = System.Drawing.Color.Black
        Me.b7.Location = New System.Drawing.Point(120, 236)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(149, 21)
        Me.b7.TabIndex = 286
        Me.b7.Tag = "7"
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.White
        Me.b6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b6.ForeColor = System.Drawing.Color.Black
        Me.b6.Location = New System.Drawing.Point(120, 212)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(149, 21)
        Me.b6.TabIndex = 285
        Me.b6.Tag = "6"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(9, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 14)
        Me.Label12.TabIndex = 297
        Me.Label12.Text = "Organization"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 14)
        Me.Label11.TabIndex = 298
        Me.Label11.Text = "Location ID"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(9, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 14)
        Me.Label9.TabIndex = 299
        Me.Label9.Text = "Group"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 14)
        Me.Label5.TabIndex = 300
        Me.Label5.Text = "Venue"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(9, 212)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 14)
        Me.Label19.TabIndex = 301
        Me.Label19.Text = "Balance"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(9, 236)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 14)
        Me.Label20.TabIndex = 302
        Me.Label20.Text = "CID"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(9, 188)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 14)
        Me.Label21.TabIndex = 303
        Me.Label21.Text = "Type"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(9, 380)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 14)
        Me.Label10.TabIndex = 309
        Me.Label10.Text = "Flag"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(9, 260)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 14)
        Me.Label25.TabIndex = 304
        Me.Label25.Text = "Account"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(9, 284)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 14)
        Me.Label24.TabIndex = 305
        Me.Label24.Text = "Pin #"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.White
        Me.b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b1.ForeColor = System.Drawing.Color.Black
        Me.b1.Location = New System.Drawing.Point(120, 92)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(149, 21)
        Me.b1.TabIndex = 280
        Me.b1.Tag = "1"
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.White
        Me.b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b2.ForeColor = System.Drawing.Color.Black
        Me.b2.Location = New System.Drawing.Point(120, 116)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(149, 21)
        Me.b2.TabIndex = 281
        Me.b2.Tag = "2"
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.White
        Me.b4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b4.ForeColor = System.Drawing.Color.Black
        Me.b4.Location = New System.Drawing.Point(120, 164)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(149, 21)
        Me.b4.TabIndex = 283
        Me.b4.Tag = "4"
        '
        'btnAddGroup
        '
        Me.btnAddGroup.BackColor = System.Drawing.Color.LightGray
        Me.btnAddGroup.FlatAppearance.BorderSize = 0
        Me.btnAddGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnAddGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnAddGroup.ForeColor = System.Drawing.Color.Black
        Me.btnAddGroup.Location = New System.Drawing.Point(17, 52)
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.Size = New System.Drawing.Size(124, 30)
        Me.btnAddGroup.TabIndex = 282
        Me.btnAddGroup.Text = "ADD  GROUP"
        Me.btnAddGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddGroup.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.White
        Me.b3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b3.ForeColor = System.Drawing.Color.Black
        Me.b3.Location = New System.Drawing.Point(120, 140)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(149, 21)
        Me.b3.TabIndex = 282
        Me.b3.Tag = "3"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 356)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 14)
        Me.Label3.TabIndex = 308
        Me.Label3.Text = "Text2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.White
        Me.b5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b5.ForeColor = System.Drawing.Color.Black
        Me.b5.Location = New System.Drawing.Point(120, 188)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(149, 21)
        Me.b5.TabIndex = 284
        Me.b5.Tag = "5"
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.White
        Me.b8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b8.ForeColor = System.Drawing.Color.Black
        Me.b8.Location = New System.Drawing.Point(120, 260)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(149, 21)
        Me.b8.TabIndex = 287
        Me.b8.Tag = "8"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 308)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 14)
        Me.Label4.TabIndex = 307
        Me.Label4.Text = "Job"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.White
        Me.b9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b9.ForeColor = System.Drawing.Color.Black
        Me.b9.Location = New System.Drawing.Point(120, 284)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(149, 21)
        Me.b9.TabIndex = 288
        Me.b9.Tag = "9"
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.White
        Me.b10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b10.ForeColor = System.Drawing.Color.Black
        Me.b10.Location = New System.Drawing.Point(120, 308)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(149, 21)
        Me.b10.TabIndex = 289
        Me.b10.Tag = "10"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(9, 332)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 14)
        Me.Label8.TabIndex = 306
        Me.Label8.Text = "Text1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.White
        Me.b11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b11.ForeColor = System.Drawing.Color.Black
        Me.b11.Location = New System.Drawing.Point(120, 332)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(149, 21)
        Me.b11.TabIndex = 290
        Me.b11.Tag = "11"
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.White
        Me.b12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b12.ForeColor = System.Drawing.Color.Black
        Me.b12.Location = New System.Drawing.Point(120, 356)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(149, 21)
        Me.b12.TabIndex = 291
        Me.b12.Tag = "12"
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.White
        Me.b13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b13.ForeColor = System.Drawing.Color.Black
        Me.b13.Location = New System.Drawing.Point(120, 380)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(149, 21)
        Me.b13.TabIndex = 292
        Me.b13.Tag = "13"
        '
        'lstGrp
        '
        Me.lstGrp.BackColor = System.Drawing.Color.White
        Me.lstGrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstGrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstGrp.ForeColor = System.Drawing.Color.Black
        Me.lstGrp.ItemHeight = 15
        Me.lstGrp.Location = New System.Drawing.Point(6, 125)
        Me.lstGrp.Name = "lstGrp"
        Me.lstGrp.Size = New System.Drawing.Size(168, 122)
        Me.lstGrp.Sorted = True
        Me.lstGrp.TabIndex = 247
        '
        'lstOrg
        '
        Me.lstOrg.BackColor = System.Drawing.Color.White
        Me.lstOrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstOrg.ForeColor = System.Drawing.Color.Black
        Me.lstOrg.ItemHeight = 15
        Me.lstOrg.Location = New System.Drawing.Point(6, 15)
        Me.lstOrg.Name = "lstOrg"
        Me.lstOrg.Size = New System.Drawing.Size(168, 107)
        Me.lstOrg.Sorted = True
        Me.lstOrg.TabIndex = 246
        '
        'labEventdate
        '
        Me.labEventdate.BackColor = System.Drawing.SystemColors.Control
        Me.labEventdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labEventdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labEventdate.ForeColor = System.Drawing.Color.Black
        Me.labEventdate.Location = New System.Drawing.Point(9, 31)
        Me.labEventdate.Name = "labEventdate"
        Me.labEventdate.Size = New System.Drawing.Size(239, 28)
        Me.labEventdate.TabIndex = 248
        Me.labEventdate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnResetProgram
        '
        Me.btnResetProgram.BackColor = System.Drawing.Color.LightGray
        Me.btnResetProgram.FlatAppearance.BorderSize = 0
        Me.btnResetProgram.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResetProgram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetProgram.ForeColor = System.Drawing.Color.Black
        Me.btnResetProgram.Location = New System.Drawing.Point(10, 121)
        Me.btnResetProgram.Name = "btnResetProgram"
        Me.btnResetProgram.Size = New System.Drawing.Size(150, 32)
        Me.btnResetProgram.TabIndex = 263
        Me.btnResetProgram.Text = "RELOAD TRACK"
        Me.btnResetProgram.UseVisualStyleBackColor = False
        '
        'txtTid
        '
        Me.txtTid.BackColor = System.Drawing.Color.White
        Me.txtTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTid.ForeColor = System.Drawing.Color.Black
        Me.txtTid.Location = New System.Drawing.Point(16, 36)
        Me.txtTid.Name = "txtTid"
        Me.txtTid.Size = New System.Drawing.Size(70, 23)
        Me.txtTid.TabIndex = 264
        '
        'txtRace
        '
        Me.txtRace.BackColor = System.Drawing.Color.White
        Me.txtRace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRace.ForeColor = System.Drawing.Color.Black
        Me.txtRace.Location = New System.Drawing.Point(16, 84)
        Me.txtRace.Name = "txtRace"
        Me.txtRace.Size = New System.Drawing.Size(70, 23)
        Me.txtRace.TabIndex = 266
        '
        'btnRof
        '
        Me.btnRof.BackColor = System.Drawing.Color.LightGray
        Me.btnRof.FlatAppearance.BorderSize = 0
        Me.btnRof.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnRof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRof.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRof.ForeColor = System.Drawing.Color.Black
        Me.btnRof.Location = New System.Drawing.Point(104, 58)
        Me.btnRof.Name = "btnRof"
        Me.btnRof.Size = New System.Drawing.Size(129, 51)
        Me.btnRof.TabIndex = 268
        Me.btnRof.Text = "RACE OFFICIAL"
        Me.btnRof.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 274
        Me.Label1.Text = "RACE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 275
        Me.Label2.Text = "TID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.LightGray
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(162, 20)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(150, 32)
        Me.btnClose.TabIndex = 276
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnTransactions
        '
        Me.btnTransactions.BackColor = System.Drawing.Color.LightGray
        Me.btnTransactions.FlatAppearance.BorderSize = 0
        Me.btnTransactions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransactions.ForeColor = System.Drawing.Color.Black
        Me.btnTransactions.Location = New System.Drawing.Point(12, 19)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(150, 32)
        Me.btnTransactions.TabIndex = 277
        Me.btnTransactions.Text = "TRANSACTIONS"
        Me.btnTransactions.UseVisualStyleBackColor = False
        '
        'btnVenueList
        '
        Me.btnVenueList.BackColor = System.Drawing.Color.LightGray
        Me.btnVenueList.FlatAppearance.BorderSize = 0
        Me.btnVenueList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnVenueList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnVenueList.ForeColor = System.Drawing.Color.Black
        Me.btnVenueList.Location = New System.Drawing.Point(12, 223)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(150, 32)
        Me.btnVenueList.TabIndex = 278
        Me.btnVenueList.Text = "VENUE LIST"
        Me.btnVenueList.UseVisualStyleBackColor = False
        '
        'btnSendMessage
        '
        Me.btnSendMessage.BackColor = System.Drawing.Color.LightGray
        Me.btnSendMessage.FlatAppearance.BorderSize = 0
        Me.btnSendMessage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSendMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSendMessage.ForeColor = System.Drawing.Color.Black
        Me.btnSendMessage.Location = New System.Drawing.Point(10, 54)
        Me.btnSendMessage.Name = "btnSendMessage"
        Me.btnSendMessage.Size = New System.Drawing.Size(150, 32)
        Me.btnSendMessage.TabIndex = 279
        Me.btnSendMessage.Text = "MESSAGES"
        Me.btnSendMessage.UseVisualStyleBackColor = False
        '
        'btnCredit
        '
        Me.btnCredit.BackColor = System.Drawing.Color.LightGray
        Me.btnCredit.FlatAppearance.BorderSize = 0
        Me.btnCredit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCredit.ForeColor = System.Drawing.Color.Black
        Me.btnCredit.Location = New System.Drawing.Point(10, 189)
        Me.btnCredit.Name = "btnCredit"
        Me.btnCredit.Size = New System.Drawing.Size(150, 32)
        Me.btnCredit.TabIndex = 280
        Me.btnCredit.Text = "DISPLAY VENUES"
        Me.btnCredit.UseVisualStyleBackColor = False
        '
        'lstTid
        '
        Me.lstTid.BackColor = System.Drawing.Color.White
        Me.lstTid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTid.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader8})
        Me.lstTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstTid.ForeColor = System.Drawing.Color.Black
        Me.lstTid.FullRowSelect = True
        Me.lstTid.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstTid.HideSelection = False
        Me.lstTid.Location = New System.Drawing.Point(8, 16)
        Me.lstTid.Name = "lstTid"
        Me.lstTid.Size = New System.Drawing.Size(239, 204)
        Me.lstTid.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstTid.TabIndex = 373
        Me.lstTid.UseCompatibleStateImageBehavior = False
        Me.lstTid.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Width = 50
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Width = 185
        '
        'btnBetView
        '
        Me.btnBetView.BackColor = System.Drawing.Color.LightGray
        Me.btnBetView.FlatAppearance.BorderSize = 0
        Me.btnBetView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnBetView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBetView.ForeColor = System.Drawing.Color.Black
        Me.btnBetView.Location = New System.Drawing.Point(164, 20)
        Me.btnBetView.Name = "btnBetView"
        Me.btnBetView.Size = New System.Drawing.Size(150, 32)
        Me.btnBetView.TabIndex = 372
        Me.btnBetView.Text = "BETVIEW"
        Me.btnBetView.UseVisualStyleBackColor = False
        '
        'btnOrgTotals
        '
        Me.btnOrgTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnOrgTotals.FlatAppearance.BorderSize = 0
        Me.btnOrgTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnOrgTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrgTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOrgTotals.ForeColor = System.Drawing.Color.Black
        Me.btnOrgTotals.Location = New System.Drawing.Point(164, 189)
        Me.btnOrgTotals.Name = "btnOrgTotals"
        Me.btnOrgTotals.Size = New System.Drawing.Size(150, 32)
        Me.btnOrgTotals.TabIndex = 370
        Me.btnOrgTotals.Text = "ORG TOTALS"
        Me.btnOrgTotals.UseVisualStyleBackColor = False
        '
        'btnGrpTotals
        '
        Me.btnGrpTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnGrpTotals.FlatAppearance.BorderSize = 0
        Me.btnGrpTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnGrpTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGrpTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGrpTotals.ForeColor = System.Drawing.Color.Black
        Me.btnGrpTotals.Location = New System.Drawing.Point(164, 223)
        Me.btnGrpTotals.Name = "btnGrpTotals"
        Me.btnGrpTotals.Size = New System.Drawing.Size(150, 32)
        Me.btnGrpTotals.TabIndex = 369
        Me.btnGrpTotals.Text = "GRP TOTALS"
        Me.btnGrpTotals.UseVisualStyleBackColor = False
        '
        'btnTaxes
        '
        Me.btnTaxes.BackColor = System.Drawing.Color.LightGray
        Me.btnTaxes.FlatAppearance.BorderSize = 0
        Me.btnTaxes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTaxes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTaxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTaxes.ForeColor = System.Drawing.Color.Black
        Me.btnTaxes.Location = New System.Drawing.Point(164, 87)
        Me.btnTaxes.Name = "btnTaxes"
        Me.btnTaxes.Size = New System.Drawing.Size(150, 32)
        Me.btnTaxes.TabIndex = 368
        Me.btnTaxes.Text = "TAX REPORT"
        Me.btnTaxes.UseVisualStyleBackColor = False
        '
        'btnVenTotals
        '
        Me.btnVenTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnVenTotals.FlatAppearance.BorderSize = 0
        Me.btnVenTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnVenTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnVenTotals.ForeColor = System.Drawing.Color.Black
        Me.btnVenTotals.Location = New System.Drawing.Point(164, 257)
        Me.btnVenTotals.Name = "btnVenTotals"
        Me.btnVenTotals.Size = New System.Drawing.Size(150, 32)
        Me.btnVenTotals.TabIndex = 367
        Me.btnVenTotals.Text = "VEN TOTALS"
        Me.btnVenTotals.UseVisualStyleBackColor = False
        '
        'btnRebuildPinMap
        '
        Me.btnRebuildPinMap.BackColor = System.Drawing.Color.LightGray
        Me.btnRebuildPinMap.FlatAppearance.BorderSize = 0
        Me.btnRebuildPinMap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnRebuildPinMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRebuildPinMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRebuildPinMap.ForeColor = System.Drawing.Color.Black
        Me.btnRebuildPinMap.Location = New System.Drawing.Point(10, 223)
        Me.btnRebuildPinMap.Name = "btnRebuildPinMap"
        Me.btnRebuildPinMap.Size = New System.Drawing.Size(150, 32)
        Me.btnRebuildPinMap.TabIndex = 366
        Me.btnRebuildPinMap.Text = "REBUILD PIN MAP"
        Me.btnRebuildPinMap.UseVisualStyleBackColor = False
        '
        'btnPrintVoucher
        '
        Me.btnPrintVoucher.BackColor = System.Drawing.Color.LightGray
        Me.btnPrintVoucher.FlatAppearance.BorderSize = 0
        Me.btnPrintVoucher.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnPrintVoucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintVoucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintVoucher.ForeColor = System.Drawing.Color.Black
        Me.btnPrintVoucher.Location = New System.Drawing.Point(162, 257)
        Me.btnPrintVoucher.Name = "btnPrintVoucher"
        Me.btnPrintVoucher.Size = New System.Drawing.Size(150, 32)
        Me.btnPrintVoucher.TabIndex = 365
        Me.btnPrintVoucher.Text = "VOUCHER"
        Me.btnPrintVoucher.UseVisualStyleBackColor = False
        '
        'btnExchangeRates
        '
        Me.btnExchangeRates.BackColor = System.Drawing.Color.LightGray
        Me.btnExchangeRates.FlatAppearance.BorderSize = 0
        Me.btnExchangeRates.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnExchangeRates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExchangeRates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExchangeRates.ForeColor = System.Drawing.Color.Black
        Me.btnExchangeRates.Location = New System.Drawing.Point(162, 88)
        Me.btnExchangeRates.Name = "btnExchangeRates"
        Me.btnExchangeRates.Size = New System.Drawing.Size(150, 32)
        Me.btnExchangeRates.TabIndex = 363
        Me.btnExchangeRates.Text = "EXCHANGE RATES"
        Me.btnExchangeRates.UseVisualStyleBackColor = False
        '
        'lstVen
        '
        Me.lstVen.BackColor = System.Drawing.Color.White
        Me.lstVen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstVen.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lstVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstVen.ForeColor = System.Drawing.Color.Black
        Me.lstVen.FullRowSelect = True
        Me.lstVen.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstVen.HideSelection = False
        Me.lstVen.Location = New System.Drawing.Point(180, 15)
        Me.lstVen.Name = "lstVen"
        Me.lstVen.Size = New System.Drawing.Size(225, 273)
        Me.lstVen.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstVen.TabIndex = 362
        Me.lstVen.UseCompatibleStateImageBehavior = False
        Me.lstVen.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 190
        '
        'btnOuts
        '
        Me.btnOuts.BackColor = System.Drawing.Color.LightGray
        Me.btnOuts.FlatAppearance.BorderSize = 0
        Me.btnOuts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOuts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOuts.ForeColor = System.Drawing.Color.Black
        Me.btnOuts.Location = New System.Drawing.Point(12, 257)
        Me.btnOuts.Name = "btnOuts"
        Me.btnOuts.Size = New System.Drawing.Size(150, 32)
        Me.btnOuts.TabIndex = 361
        Me.btnOuts.Text = "VIEW OUTS"
        Me.btnOuts.UseVisualStyleBackColor = False
        '
        'btnKeepAlive
        '
        Me.btnKeepAlive.BackColor = System.Drawing.Color.LightGray
        Me.btnKeepAlive.FlatAppearance.BorderSize = 0
        Me.btnKeepAlive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnKeepAlive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeepAlive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnKeepAlive.ForeColor = System.Drawing.Color.Black
        Me.btnKeepAlive.Location = New System.Drawing.Point(162, 189)
        Me.btnKeepAlive.Name = "btnKeepAlive"
        Me.btnKeepAlive.Size = New System.Drawing.Size(150, 32)
        Me.btnKeepAlive.TabIndex = 360
        Me.btnKeepAlive.Text = "RESET KEEPALIVE"
        Me.btnKeepAlive.UseVisualStyleBackColor = False
        '
        'btnCashSummary
        '
        Me.btnCashSummary.BackColor = System.Drawing.Color.LightGray
        Me.btnCashSummary.FlatAppearance.BorderSize = 0
        Me.btnCashSummary.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCashSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCashSummary.ForeColor = System.Drawing.Color.Black
        Me.btnCashSummary.Location = New System.Drawing.Point(12, 121)
        Me.btnCashSummary.Name = "btnCashSummary"
        Me.btnCashSummary.Size = New System.Drawing.Size(150, 32)
        Me.btnCashSummary.TabIndex = 359
        Me.btnCashSummary.Text = "CASH SUMMARY"
        Me.btnCashSummary.UseVisualStyleBackColor = False
        '
        'btnExportReport
        '
        Me.btnExportReport.BackColor = System.Drawing.Color.LightGray
        Me.btnExportReport.FlatAppearance.BorderSize = 0
        Me.btnExportReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnExportReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExportReport.ForeColor = System.Drawing.Color.Black
        Me.btnExportReport.Location = New System.Drawing.Point(162, 223)
        Me.btnExportReport.Name = "btnExportReport"
        Me.btnExportReport.Size = New System.Drawing.Size(150, 32)
        Me.btnExportReport.TabIndex = 358
        Me.btnExportReport.Text = "EXPORT REPORT"
        Me.btnExportReport.UseVisualStyleBackColor = False
        '
        'btnGWS
        '
        Me.btnGWS.BackColor = System.Drawing.Color.LightGray
        Me.btnGWS.FlatAppearance.BorderSize = 0
        Me.btnGWS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnGWS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGWS.ForeColor = System.Drawing.Color.Black
        Me.btnGWS.Location = New System.Drawing.Point(10, 155)
        Me.btnGWS.Name = "btnGWS"
        Me.btnGWS.Size = New System.Drawing.Size(150, 32)
        Me.btnGWS.TabIndex = 357
        Me.btnGWS.Text = "RESET HEADER"
        Me.btnGWS.UseVisualStyleBackColor = False
        '
        'btnRefreshBalance
        '
        Me.btnRefreshBalance.BackColor = System.Drawing.Color.LightGray
        Me.btnRefreshBalance.FlatAppearance.BorderSize = 0
        Me.btnRefreshBalance.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnRefreshBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRefreshBalance.ForeColor = System.Drawing.Color.Black
        Me.btnRefreshBalance.Location = New System.Drawing.Point(162, 155)
        Me.btnRefreshBalance.Name = "btnRefreshBalance"
        Me.btnRefreshBalance.Size = New System.Drawing.Size(150, 32)
        Me.btnRefreshBalance.TabIndex = 356
        Me.btnRefreshBalance.Text = "REFRESH BALANCE"
        Me.btnRefreshBalance.UseVisualStyleBackColor = False
        '
        'btnTaxRates
        '
        Me.btnTaxRates.BackColor = System.Drawing.Color.LightGray
        Me.btnTaxRates.FlatAppearance.BorderSize = 0
        Me.btnTaxRates.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTaxRates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTaxRates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTaxRates.ForeColor = System.Drawing.Color.Black
        Me.btnTaxRates.Location = New System.Drawing.Point(162, 121)
        Me.btnTaxRates.Name = "btnTaxRates"
        Me.btnTaxRates.Size = New System.Drawing.Size(150, 32)
        Me.btnTaxRates.TabIndex = 355
        Me.btnTaxRates.Text = "TAX RATES"
        Me.btnTaxRates.UseVisualStyleBackColor = False
        '
        'btnTransactionsVenue
        '
        Me.btnTransactionsVenue.BackColor = System.Drawing.Color.LightGray
        Me.btnTransactionsVenue.FlatAppearance.BorderSize = 0
        Me.btnTransactionsVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTransactionsVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactionsVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransactionsVenue.ForeColor = System.Drawing.Color.Black
        Me.btnTransactionsVenue.Location = New System.Drawing.Point(12, 189)
        Me.btnTransactionsVenue.Name = "btnTransactionsVenue"
        Me.btnTransactionsVenue.Size = New System.Drawing.Size(150, 32)
        Me.btnTransactionsVenue.TabIndex = 352
        Me.btnTransactionsVenue.Text = "VENUE SUMMARY"
        Me.btnTransactionsVenue.UseVisualStyleBackColor = False
        '
        'btnCashReport
        '
        Me.btnCashReport.BackColor = System.Drawing.Color.LightGray
        Me.btnCashReport.FlatAppearance.BorderSize = 0
        Me.btnCashReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCashReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCashReport.ForeColor = System.Drawing.Color.Black
        Me.btnCashReport.Location = New System.Drawing.Point(12, 87)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(150, 32)
        Me.btnCashReport.TabIndex = 351
        Me.btnCashReport.Text = "CASH REPORT"
        Me.btnCashReport.UseVisualStyleBackColor = False
        '
        'btnDayReport
        '
        Me.btnDayReport.BackColor = System.Drawing.Color.LightGray
        Me.btnDayReport.FlatAppearance.BorderSize = 0
        Me.btnDayReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnDayReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDayReport.ForeColor = System.Drawing.Color.Black
        Me.btnDayReport.Location = New System.Drawing.Point(12, 155)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(150, 32)
        Me.btnDayReport.TabIndex = 350
        Me.btnDayReport.Text = "DAY REPORT"
        Me.btnDayReport.UseVisualStyleBackColor = False
        '
        'btnDateSummary
        '
        Me.btnDateSummary.BackColor = System.Drawing.Color.LightGray
        Me.btnDateSummary.FlatAppearance.BorderSize = 0
        Me.btnDateSummary.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnDateSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDateSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDateSummary.ForeColor = System.Drawing.Color.Black
        Me.btnDateSummary.Location = New System.Drawing.Point(12, 53)
        Me.btnDateSummary.Name = "btnDateSummary"
        Me.btnDateSummary.Size = New System.Drawing.Size(150, 32)
        Me.btnDateSummary.TabIndex = 288
        Me.btnDateSummary.Text = "DATE SUMMARY"
        Me.btnDateSummary.UseVisualStyleBackColor = False
        '
        'btnDateSummaryRegion
        '
        Me.btnDateSummaryRegion.BackColor = System.Drawing.Color.LightGray
        Me.btnDateSummaryRegion.FlatAppearance.BorderSize = 0
        Me.btnDateSummaryRegion.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnDateSummaryRegion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDateSummaryRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDateSummaryRegion.ForeColor = System.Drawing.Color.Black
        Me.btnDateSummaryRegion.Location = New System.Drawing.Point(164, 53)
        Me.btnDateSummaryRegion.Name = "btnDateSummaryRegion"
        Me.btnDateSummaryRegion.Size = New System.Drawing.Size(150, 32)
        Me.btnDateSummaryRegion.TabIndex = 287
        Me.btnDateSummaryRegion.Text = "DATE SUM REGION"
        Me.btnDateSummaryRegion.UseVisualStyleBackColor = False
        '
        'btnGetStatus
        '
        Me.btnGetStatus.BackColor = System.Drawing.Color.LightGray
        Me.btnGetStatus.FlatAppearance.BorderSize = 0
        Me.btnGetStatus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.btnGetStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGetStatus.ForeColor = System.Drawing.Color.Black
        Me.btnGetStatus.Location = New System.Drawing.Point(374, 193)
        Me.btnGetStatus.Name = "btnGetStatus"
        Me.btnGetStatus.Size = New System.Drawing.Size(258, 25)
        Me.btnGetStatus.TabIndex = 356
        Me.btnGetStatus.Text = "GET STATUS"
        Me.btnGetStatus.UseVisualStyleBackColor = False
        Me.btnGetStatus.Visible = False
        '
        'chkSettled
        '
        Me.chkSettled.AutoSize = True
        Me.chkSettled.BackColor = System.Drawing.SystemColors.Control
        Me.chkSettled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSettled.ForeColor = System.Drawing.Color.Black
        Me.chkSettled.Location = New System.Drawing.Point(557, 127)
        Me.chkSettled.Name = "chkSettled"
        Me.chkSettled.Size = New System.Drawing.Size(75, 17)
        Me.chkSettled.TabIndex = 355
        Me.chkSettled.Text = "SETTLED"
        Me.chkSettled.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkSettled.UseVisualStyleBackColor = False
        '
        'chkResolved
        '
        Me.chkResolved.AutoSize = True
        Me.chkResolved.BackColor = System.Drawing.SystemColors.Control
        Me.chkResolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkResolved.ForeColor = System.Drawing.Color.Black
        Me.chkResolved.Location = New System.Drawing.Point(461, 127)
        Me.chkResolved.Name = "chkResolved"
        Me.chkResolved.Size = New System.Drawing.Size(84, 17)
        Me.chkResolved.TabIndex = 354
        Me.chkResolved.Text = "RESOLVED"
        Me.chkResolved.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkResolved.UseVisualStyleBackColor = False
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.BackColor = System.Drawing.SystemColors.Control
        Me.chkActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActive.ForeColor = System.Drawing.Color.Black
        Me.chkActive.Location = New System.Drawing.Point(380, 127)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(64, 17)
        Me.chkActive.TabIndex = 353
        Me.chkActive.Text = "ACTIVE"
        Me.chkActive.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkActive.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.LightGray
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(560, 352)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 45)
        Me.btnCancel.TabIndex = 352
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(228, 134)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 26)
        Me.Label37.TabIndex = 350
        Me.Label37.Text = "DAT"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(228, 414)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 26)
        Me.Label30.TabIndex = 349
        Me.Label30.Text = "FLG"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnResult
        '
        Me.btnResult.BackColor = System.Drawing.Color.LightGray
        Me.btnResult.FlatAppearance.BorderSize = 0
        Me.btnResult.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResult.ForeColor = System.Drawing.Color.Black
        Me.btnResult.Location = New System.Drawing.Point(8, 243)
        Me.btnResult.Name = "btnResult"
        Me.btnResult.Size = New System.Drawing.Size(128, 45)
        Me.btnResult.TabIndex = 347
        Me.btnResult.Text = "RACE RESULT"
        Me.btnResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResult.UseVisualStyleBackColor = False
        '
        'btnSettled
        '
        Me.btnSettled.BackColor = System.Drawing.Color.LightGray
        Me.btnSettled.FlatAppearance.BorderSize = 0
        Me.btnSettled.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSettled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSettled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSettled.ForeColor = System.Drawing.Color.Black
        Me.btnSettled.Location = New System.Drawing.Point(465, 305)
        Me.btnSettled.Name = "btnSettled"
        Me.btnSettled.Size = New System.Drawing.Size(94, 45)
        Me.btnSettled.TabIndex = 346
        Me.btnSettled.Text = "SETTLED"
        Me.btnSettled.UseVisualStyleBackColor = False
        '
        'btnResolved
        '
        Me.btnResolved.BackColor = System.Drawing.Color.LightGray
        Me.btnResolved.FlatAppearance.BorderSize = 0
        Me.btnResolved.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResolved.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResolved.ForeColor = System.Drawing.Color.Black
        Me.btnResolved.Location = New System.Drawing.Point(465, 352)
        Me.btnResolved.Name = "btnResolved"
        Me.btnResolved.Size = New System.Drawing.Size(94, 45)
        Me.btnResolved.TabIndex = 345
        Me.btnResolved.Text = "RESOLVED"
        Me.btnResolved.UseVisualStyleBackColor = False
        '
        'btnActive
        '
        Me.btnActive.BackColor = System.Drawing.Color.LightGray
        Me.btnActive.FlatAppearance.BorderSize = 0
        Me.btnActive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnActive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnActive.ForeColor = System.Drawing.Color.Black
        Me.btnActive.Location = New System.Drawing.Point(371, 305)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(93, 45)
        Me.btnActive.TabIndex = 344
        Me.btnActive.Text = "ACTIVE"
        Me.btnActive.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.LightGray
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Location = New System.Drawing.Point(560, 305)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(96, 45)
        Me.btnUpdate.TabIndex = 343
        Me.btnUpdate.Text = "UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnRefund
        '
        Me.btnRefund.BackColor = System.Drawing.Color.LightGray
        Me.btnRefund.FlatAppearance.BorderSize = 0
        Me.btnRefund.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnRefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefund.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRefund.ForeColor = System.Drawing.Color.Black
        Me.btnRefund.Location = New System.Drawing.Point(465, 399)
        Me.btnRefund.Name = "btnRefund"
        Me.btnRefund.Size = New System.Drawing.Size(94, 45)
        Me.btnRefund.TabIndex = 342
        Me.btnRefund.Text = "REFUND"
        Me.btnRefund.UseVisualStyleBackColor = False
        '
        'btnWon
        '
        Me.btnWon.BackColor = System.Drawing.Color.LightGray
        Me.btnWon.FlatAppearance.BorderSize = 0
        Me.btnWon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnWon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnWon.ForeColor = System.Drawing.Color.Black
        Me.btnWon.Location = New System.Drawing.Point(371, 352)
        Me.btnWon.Name = "btnWon"
        Me.btnWon.Size = New System.Drawing.Size(93, 45)
        Me.btnWon.TabIndex = 341
        Me.btnWon.Text = "WON"
        Me.btnWon.UseVisualStyleBackColor = False
        '
        'btnLost
        '
        Me.btnLost.BackColor = System.Drawing.Color.LightGray
        Me.btnLost.FlatAppearance.BorderSize = 0
        Me.btnLost.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnLost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLost.ForeColor = System.Drawing.Color.Black
        Me.btnLost.Location = New System.Drawing.Point(371, 399)
        Me.btnLost.Name = "btnLost"
        Me.btnLost.Size = New System.Drawing.Size(93, 45)
        Me.btnLost.TabIndex = 340
        Me.btnLost.Text = "LOST"
        Me.btnLost.UseVisualStyleBackColor = False
        '
        'labT
        '
        Me.labT.BackColor = System.Drawing.Color.White
        Me.labT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labT.ForeColor = System.Drawing.Color.Black
        Me.labT.Location = New System.Drawing.Point(12, 20)
        Me.labT.Name = "labT"
        Me.labT.Size = New System.Drawing.Size(644, 24)
        Me.labT.TabIndex = 339
        Me.labT.Text = "Date Range"
        Me.labT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(228, 222)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 23)
        Me.Label28.TabIndex = 338
        Me.Label28.Text = "UNT"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(557, 165)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(16, 20)
        Me.Button3.TabIndex = 329
        Me.Button3.Text = "C"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(465, 165)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(16, 20)
        Me.Button2.TabIndex = 328
        Me.Button2.Text = "C"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(373, 165)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(16, 20)
        Me.Button1.TabIndex = 327
        Me.Button1.Text = "C"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'labCurrency
        '
        Me.labCurrency.BackColor = System.Drawing.Color.White
        Me.labCurrency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCurrency.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCurrency.ForeColor = System.Drawing.Color.Black
        Me.labCurrency.Location = New System.Drawing.Point(578, 81)
        Me.labCurrency.Name = "labCurrency"
        Me.labCurrency.Size = New System.Drawing.Size(77, 25)
        Me.labCurrency.TabIndex = 326
        Me.labCurrency.Text = "$"
        Me.labCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labFlg
        '
        Me.labFlg.BackColor = System.Drawing.Color.White
        Me.labFlg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labFlg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labFlg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labFlg.ForeColor = System.Drawing.Color.Black
        Me.labFlg.Location = New System.Drawing.Point(264, 417)
        Me.labFlg.Name = "labFlg"
        Me.labFlg.Size = New System.Drawing.Size(102, 25)
        Me.labFlg.TabIndex = 325
        Me.labFlg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(389, 147)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 18)
        Me.Label27.TabIndex = 324
        Me.Label27.Text = "A/E"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSigx
        '
        Me.txtSigx.BackColor = System.Drawing.Color.White
        Me.txtSigx.ForeColor = System.Drawing.Color.Black
        Me.txtSigx.Location = New System.Drawing.Point(389, 165)
        Me.txtSigx.Name = "txtSigx"
        Me.txtSigx.Size = New System.Drawing.Size(64, 20)
        Me.txtSigx.TabIndex = 323
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(573, 147)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 16)
        Me.Label35.TabIndex = 322
        Me.Label35.Text = "RACE"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(481, 147)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 16)
        Me.Label36.TabIndex = 321
        Me.Label36.Text = "TID"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRacx
        '
        Me.txtRacx.BackColor = System.Drawing.Color.White
        Me.txtRacx.ForeColor = System.Drawing.Color.Black
        Me.txtRacx.Location = New System.Drawing.Point(573, 165)
        Me.txtRacx.Name = "txtRacx"
        Me.txtRacx.Size = New System.Drawing.Size(60, 20)
        Me.txtRacx.TabIndex = 320
        '
        'txtTidx
        '
        Me.txtTidx.BackColor = System.Drawing.Color.White
        Me.txtTidx.ForeColor = System.Drawing.Color.Black
        Me.txtTidx.Location = New System.Drawing.Point(481, 165)
        Me.txtTidx.Name = "txtTidx"
        Me.txtTidx.Size = New System.Drawing.Size(64, 20)
        Me.txtTidx.TabIndex = 319
        '
        'labTrk
        '
        Me.labTrk.BackColor = System.Drawing.Color.White
        Me.labTrk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labTrk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTrk.ForeColor = System.Drawing.Color.Black
        Me.labTrk.Location = New System.Drawing.Point(264, 48)
        Me.labTrk.Name = "labTrk"
        Me.labTrk.Size = New System.Drawing.Size(392, 26)
        Me.labTrk.TabIndex = 318
        Me.labTrk.Text = "Racetrack"
        Me.labTrk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRfd
        '
        Me.txtRfd.BackColor = System.Drawing.Color.White
        Me.txtRfd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRfd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRfd.ForeColor = System.Drawing.Color.Black
        Me.txtRfd.Location = New System.Drawing.Point(485, 249)
        Me.txtRfd.Name = "txtRfd"
        Me.txtRfd.Size = New System.Drawing.Size(95, 26)
        Me.txtRfd.TabIndex = 317
        '
        'txtPay
        '
        Me.txtPay.BackColor = System.Drawing.Color.White
        Me.txtPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPay.ForeColor = System.Drawing.Color.Black
        Me.txtPay.Location = New System.Drawing.Point(380, 249)
        Me.txtPay.Name = "txtPay"
        Me.txtPay.Size = New System.Drawing.Size(95, 26)
        Me.txtPay.TabIndex = 316
        '
        'labSts
        '
        Me.labSts.BackColor = System.Drawing.Color.White
        Me.labSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labSts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labSts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labSts.ForeColor = System.Drawing.Color.Black
        Me.labSts.Location = New System.Drawing.Point(264, 389)
        Me.labSts.Name = "labSts"
        Me.labSts.Size = New System.Drawing.Size(102, 25)
        Me.labSts.TabIndex = 315
        Me.labSts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labCdt
        '
        Me.labCdt.BackColor = System.Drawing.Color.White
        Me.labCdt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCdt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labCdt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCdt.ForeColor = System.Drawing.Color.Black
        Me.labCdt.Location = New System.Drawing.Point(264, 361)
        Me.labCdt.Name = "labCdt"
        Me.labCdt.Size = New System.Drawing.Size(102, 25)
        Me.labCdt.TabIndex = 314
        Me.labCdt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labAmt
        '
        Me.labAmt.BackColor = System.Drawing.Color.White
        Me.labAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labAmt.ForeColor = System.Drawing.Color.Black
        Me.labAmt.Location = New System.Drawing.Point(264, 333)
        Me.labAmt.Name = "labAmt"
        Me.labAmt.Size = New System.Drawing.Size(102, 25)
        Me.labAmt.TabIndex = 313
        Me.labAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labExr
        '
        Me.labExr.BackColor = System.Drawing.Color.White
        Me.labExr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labExr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labExr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labExr.ForeColor = System.Drawing.Color.Black
        Me.labExr.Location = New System.Drawing.Point(264, 305)
        Me.labExr.Name = "labExr"
        Me.labExr.Size = New System.Drawing.Size(102, 25)
        Me.labExr.TabIndex = 312
        Me.labExr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labTps
        '
        Me.labTps.BackColor = System.Drawing.Color.White
        Me.labTps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labTps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTps.ForeColor = System.Drawing.Color.Black
        Me.labTps.Location = New System.Drawing.Point(264, 249)
        Me.labTps.Name = "labTps"
        Me.labTps.Size = New System.Drawing.Size(102, 25)
        Me.labTps.TabIndex = 310
        Me.labTps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labDol
        '
        Me.labDol.BackColor = System.Drawing.Color.White
        Me.labDol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labDol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labDol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labDol.ForeColor = System.Drawing.Color.Black
        Me.labDol.Location = New System.Drawing.Point(264, 221)
        Me.labDol.Name = "labDol"
        Me.labDol.Size = New System.Drawing.Size(102, 25)
        Me.labDol.TabIndex = 309
        Me.labDol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRac
        '
        Me.labRac.BackColor = System.Drawing.Color.White
        Me.labRac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRac.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labRac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labRac.ForeColor = System.Drawing.Color.Black
        Me.labRac.Location = New System.Drawing.Point(264, 193)
        Me.labRac.Name = "labRac"
        Me.labRac.Size = New System.Drawing.Size(102, 25)
        Me.labRac.TabIndex = 308
        Me.labRac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labSig
        '
        Me.labSig.BackColor = System.Drawing.Color.White
        Me.labSig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labSig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labSig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labSig.ForeColor = System.Drawing.Color.Black
        Me.labSig.Location = New System.Drawing.Point(264, 165)
        Me.labSig.Name = "labSig"
        Me.labSig.Size = New System.Drawing.Size(102, 25)
        Me.labSig.TabIndex = 307
        Me.labSig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labDat
        '
        Me.labDat.BackColor = System.Drawing.Color.White
        Me.labDat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labDat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labDat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labDat.ForeColor = System.Drawing.Color.Black
        Me.labDat.Location = New System.Drawing.Point(264, 137)
        Me.labDat.Name = "labDat"
        Me.labDat.Size = New System.Drawing.Size(102, 25)
        Me.labDat.TabIndex = 306
        Me.labDat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labTid
        '
        Me.labTid.BackColor = System.Drawing.Color.White
        Me.labTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labTid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTid.ForeColor = System.Drawing.Color.Black
        Me.labTid.Location = New System.Drawing.Point(264, 109)
        Me.labTid.Name = "labTid"
        Me.labTid.Size = New System.Drawing.Size(102, 25)
        Me.labTid.TabIndex = 305
        Me.labTid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVen
        '
        Me.labVen.BackColor = System.Drawing.Color.White
        Me.labVen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labVen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labVen.ForeColor = System.Drawing.Color.Black
        Me.labVen.Location = New System.Drawing.Point(264, 81)
        Me.labVen.Name = "labVen"
        Me.labVen.Size = New System.Drawing.Size(309, 25)
        Me.labVen.TabIndex = 304
        Me.labVen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(228, 388)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 26)
        Me.Label14.TabIndex = 302
        Me.Label14.Text = "STS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(485, 228)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 26)
        Me.Label15.TabIndex = 301
        Me.Label15.Text = "REFUND"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(380, 228)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 26)
        Me.Label18.TabIndex = 300
        Me.Label18.Text = "PAY"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(228, 360)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 26)
        Me.Label16.TabIndex = 299
        Me.Label16.Text = "CDT"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(228, 332)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 26)
        Me.Label17.TabIndex = 298
        Me.Label17.Text = "AMT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(228, 304)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 26)
        Me.Label22.TabIndex = 297
        Me.Label22.Text = "EXR"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(228, 276)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 26)
        Me.Label23.TabIndex = 296
        Me.Label23.Text = "PST"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(228, 247)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 26)
        Me.Label26.TabIndex = 295
        Me.Label26.Text = "TPS"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabRacx
        '
        Me.LabRacx.BackColor = System.Drawing.SystemColors.Control
        Me.LabRacx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRacx.ForeColor = System.Drawing.Color.Black
        Me.LabRacx.Location = New System.Drawing.Point(228, 191)
        Me.LabRacx.Name = "LabRacx"
        Me.LabRacx.Size = New System.Drawing.Size(34, 26)
        Me.LabRacx.TabIndex = 293
        Me.LabRacx.Text = "RAC"
        Me.LabRacx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(228, 107)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 26)
        Me.Label32.TabIndex = 290
        Me.Label32.Text = "TID"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(228, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 26)
        Me.Label33.TabIndex = 289
        Me.Label33.Text = "VEN"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labCount
        '
        Me.labCount.BackColor = System.Drawing.SystemColors.Control
        Me.labCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCount.ForeColor = System.Drawing.Color.Black
        Me.labCount.Location = New System.Drawing.Point(54, 92)
        Me.labCount.Name = "labCount"
        Me.labCount.Size = New System.Drawing.Size(151, 14)
        Me.labCount.TabIndex = 288
        Me.labCount.Text = "Transactions=0"
        Me.labCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(228, 163)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 26)
        Me.Label31.TabIndex = 351
        Me.Label31.Text = "SIG"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lstTransactions
        '
        Me.lstTransactions.BackColor = System.Drawing.Color.White
        Me.lstTransactions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstTransactions.ForeColor = System.Drawing.Color.Black
        Me.lstTransactions.ItemHeight = 15
        Me.lstTransactions.Location = New System.Drawing.Point(8, 108)
        Me.lstTransactions.Name = "lstTransactions"
        Me.lstTransactions.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTransactions.Size = New System.Drawing.Size(208, 302)
        Me.lstTransactions.TabIndex = 286
        '
        'btnGetWagerDate
        '
        Me.btnGetWagerDate.BackColor = System.Drawing.Color.LightGray
        Me.btnGetWagerDate.FlatAppearance.BorderSize = 0
        Me.btnGetWagerDate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnGetWagerDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetWagerDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGetWagerDate.ForeColor = System.Drawing.Color.Black
        Me.btnGetWagerDate.Location = New System.Drawing.Point(23, 51)
        Me.btnGetWagerDate.Name = "btnGetWagerDate"
        Me.btnGetWagerDate.Size = New System.Drawing.Size(182, 38)
        Me.btnGetWagerDate.TabIndex = 348
        Me.btnGetWagerDate.Text = "SELECT TRANSACTIONS"
        Me.btnGetWagerDate.UseVisualStyleBackColor = False
        '
        'NetResize1
        '
        Me.NetResize1.AutoSaveLayout = True
        Me.NetResize1.ParentControl = Me
        '
        'grpReports
        '
        Me.grpReports.Controls.Add(Me.lstCids)
        Me.grpReports.Controls.Add(Me.btnReset)
        Me.grpReports.Controls.Add(Me.btnComTotals)
        Me.grpReports.Controls.Add(Me.btnVenTotals)
        Me.grpReports.Controls.Add(Me.btnTransactions)
        Me.grpReports.Controls.Add(Me.btnVenueList)
        Me.grpReports.Controls.Add(Me.btnOuts)
        Me.grpReports.Controls.Add(Me.btnDateSummary)
        Me.grpReports.Controls.Add(Me.btnDayReport)
        Me.grpReports.Controls.Add(Me.btnDateSummaryRegion)
        Me.grpReports.Controls.Add(Me.btnCashReport)
        Me.grpReports.Controls.Add(Me.btnTransactionsVenue)
        Me.grpReports.Controls.Add(Me.btnGrpTotals)
        Me.grpReports.Controls.Add(Me.btnCashSummary)
        Me.grpReports.Controls.Add(Me.btnTaxes)
        Me.grpReports.Controls.Add(Me.btnBetView)
        Me.grpReports.Controls.Add(Me.btnOrgTotals)
        Me.grpReports.ForeColor = System.Drawing.Color.Black
        Me.grpReports.Location = New System.Drawing.Point(697, 12)
        Me.grpReports.Name = "grpReports"
        Me.grpReports.Size = New System.Drawing.Size(323, 294)
        Me.grpReports.TabIndex = 374
        Me.grpReports.TabStop = False
        Me.grpReports.Text = "VIEW / PRINT REPORTS"
        '
        'lstCids
        '
        Me.lstCids.BackColor = System.Drawing.Color.LightGray
        Me.lstCids.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstCids.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lstCids.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstCids.ForeColor = System.Drawing.Color.Black
        Me.lstCids.FullRowSelect = True
        Me.lstCids.Location = New System.Drawing.Point(84, 142)
        Me.lstCids.Name = "lstCids"
        Me.lstCids.Size = New System.Drawing.Size(242, 231)
        Me.lstCids.TabIndex = 365
        Me.lstCids.UseCompatibleStateImageBehavior = False
        Me.lstCids.View = System.Windows.Forms.View.Details
        Me.lstCids.Visible = False
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "cid"
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Name"
        Me.ColumnHeader7.Width = 80
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.LightGray
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Location = New System.Drawing.Point(164, 121)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(150, 32)
        Me.btnReset.TabIndex = 364
        Me.btnReset.Text = "RESET TRACK"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnComTotals
        '
        Me.btnComTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnComTotals.FlatAppearance.BorderSize = 0
        Me.btnComTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnComTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnComTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnComTotals.ForeColor = System.Drawing.Color.Black
        Me.btnComTotals.Location = New System.Drawing.Point(164, 155)
        Me.btnComTotals.Name = "btnComTotals"
        Me.btnComTotals.Size = New System.Drawing.Size(150, 32)
        Me.btnComTotals.TabIndex = 373
        Me.btnComTotals.Text = "COM TOTALS"
        Me.btnComTotals.UseVisualStyleBackColor = False
        '
        'grpTools
        '
        Me.grpTools.Controls.Add(Me.btnResetUK)
        Me.grpTools.Controls.Add(Me.btnResetCMY)
        Me.grpTools.Controls.Add(Me.btnResetTerminals)
        Me.grpTools.Controls.Add(Me.btnReport)
        Me.grpTools.Controls.Add(Me.btnPasswords)
        Me.grpTools.Controls.Add(Me.btnResetProgram)
        Me.grpTools.Controls.Add(Me.btnSendMessage)
        Me.grpTools.Controls.Add(Me.btnGWS)
        Me.grpTools.Controls.Add(Me.btnCredit)
        Me.grpTools.Controls.Add(Me.btnExchangeRates)
        Me.grpTools.Controls.Add(Me.btnKeepAlive)
        Me.grpTools.Controls.Add(Me.btnExportReport)
        Me.grpTools.Controls.Add(Me.btnPrintVoucher)
        Me.grpTools.Controls.Add(Me.btnRefreshBalance)
        Me.grpTools.Controls.Add(Me.btnTaxRates)
        Me.grpTools.Controls.Add(Me.btnRebuildPinMap)
        Me.grpTools.Controls.Add(Me.btnClose)
        Me.grpTools.ForeColor = System.Drawing.Color.Black
        Me.grpTools.Location = New System.Drawing.Point(1029, 12)
        Me.grpTools.Name = "grpTools"
        Me.grpTools.Size = New System.Drawing.Size(319, 294)
        Me.grpTools.TabIndex = 375
        Me.grpTools.TabStop = False
        Me.grpTools.Text = "TOOLS / CURRENCY RATES"
        '
        'btnResetUK
        '
        Me.btnResetUK.BackColor = System.Drawing.Color.LightGray
        Me.btnResetUK.FlatAppearance.BorderSize = 0
        Me.btnResetUK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResetUK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetUK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetUK.ForeColor = System.Drawing.Color.Black
        Me.btnResetUK.Location = New System.Drawing.Point(112, 88)
        Me.btnResetUK.Name = "btnResetUK"
        Me.btnResetUK.Size = New System.Drawing.Size(48, 32)
        Me.btnResetUK.TabIndex = 394
        Me.btnResetUK.Text = "UK"
        Me.btnResetUK.UseVisualStyleBackColor = False
        '
        'btnResetCMY
        '
        Me.btnResetCMY.BackColor = System.Drawing.Color.LightGray
        Me.btnResetCMY.FlatAppearance.BorderSize = 0
        Me.btnResetCMY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResetCMY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetCMY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetCMY.ForeColor = System.Drawing.Color.Black
        Me.btnResetCMY.Location = New System.Drawing.Point(10, 88)
        Me.btnResetCMY.Name = "btnResetCMY"
        Me.btnResetCMY.Size = New System.Drawing.Size(102, 32)
        Me.btnResetCMY.TabIndex = 393
        Me.btnResetCMY.Text = "RESET US"
        Me.btnResetCMY.UseVisualStyleBackColor = False
        '
        'btnResetTerminals
        '
        Me.btnResetTerminals.BackColor = System.Drawing.Color.LightGray
        Me.btnResetTerminals.FlatAppearance.BorderSize = 0
        Me.btnResetTerminals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResetTerminals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetTerminals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetTerminals.ForeColor = System.Drawing.Color.Black
        Me.btnResetTerminals.Location = New System.Drawing.Point(10, 257)
        Me.btnResetTerminals.Name = "btnResetTerminals"
        Me.btnResetTerminals.Size = New System.Drawing.Size(150, 32)
        Me.btnResetTerminals.TabIndex = 391
        Me.btnResetTerminals.Text = "TERMINALS FLAG"
        Me.btnResetTerminals.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.LightGray
        Me.btnReport.FlatAppearance.BorderSize = 0
        Me.btnReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.Black
        Me.btnReport.Location = New System.Drawing.Point(162, 54)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(150, 32)
        Me.btnReport.TabIndex = 390
        Me.btnReport.Text = "REPORT MODE"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'btnPasswords
        '
        Me.btnPasswords.BackColor = System.Drawing.Color.LightGray
        Me.btnPasswords.FlatAppearance.BorderSize = 0
        Me.btnPasswords.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnPasswords.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPasswords.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPasswords.ForeColor = System.Drawing.Color.Black
        Me.btnPasswords.Location = New System.Drawing.Point(10, 20)
        Me.btnPasswords.Name = "btnPasswords"
        Me.btnPasswords.Size = New System.Drawing.Size(150, 32)
        Me.btnPasswords.TabIndex = 367
        Me.btnPasswords.Text = "PASSWORDS"
        Me.btnPasswords.UseVisualStyleBackColor = False
        '
        'grpTickets
        '
        Me.grpTickets.Controls.Add(Me.labTxt)
        Me.grpTickets.Controls.Add(Me.btnCancelBet)
        Me.grpTickets.Controls.Add(Me.chkGTtote)
        Me.grpTickets.Controls.Add(Me.chkOblanix)
        Me.grpTickets.Controls.Add(Me.chkDisplayResult)
        Me.grpTickets.Controls.Add(Me.btnFinalize)
        Me.grpTickets.Controls.Add(Me.labVen)
        Me.grpTickets.Controls.Add(Me.Label33)
        Me.grpTickets.Controls.Add(Me.Label32)
        Me.grpTickets.Controls.Add(Me.Label31)
        Me.grpTickets.Controls.Add(Me.LabRacx)
        Me.grpTickets.Controls.Add(Me.btnGetStatus)
        Me.grpTickets.Controls.Add(Me.Label26)
        Me.grpTickets.Controls.Add(Me.Label23)
        Me.grpTickets.Controls.Add(Me.Label22)
        Me.grpTickets.Controls.Add(Me.Label17)
        Me.grpTickets.Controls.Add(Me.Label16)
        Me.grpTickets.Controls.Add(Me.chkSettled)
        Me.grpTickets.Controls.Add(Me.Label14)
        Me.grpTickets.Controls.Add(Me.chkResolved)
        Me.grpTickets.Controls.Add(Me.labTid)
        Me.grpTickets.Controls.Add(Me.labDat)
        Me.grpTickets.Controls.Add(Me.labSig)
        Me.grpTickets.Controls.Add(Me.chkActive)
        Me.grpTickets.Controls.Add(Me.labRac)
        Me.grpTickets.Controls.Add(Me.labDol)
        Me.grpTickets.Controls.Add(Me.labTps)
        Me.grpTickets.Controls.Add(Me.btnCancel)
        Me.grpTickets.Controls.Add(Me.labExr)
        Me.grpTickets.Controls.Add(Me.labAmt)
        Me.grpTickets.Controls.Add(Me.labCdt)
        Me.grpTickets.Controls.Add(Me.Label37)
        Me.grpTickets.Controls.Add(Me.labSts)
        Me.grpTickets.Controls.Add(Me.txtPay)
        Me.grpTickets.Controls.Add(Me.txtRfd)
        Me.grpTickets.Controls.Add(Me.Label30)
        Me.grpTickets.Controls.Add(Me.labTrk)
        Me.grpTickets.Controls.Add(Me.txtTidx)
        Me.grpTickets.Controls.Add(Me.txtRacx)
        Me.grpTickets.Controls.Add(Me.Label36)
        Me.grpTickets.Controls.Add(Me.Label35)
        Me.grpTickets.Controls.Add(Me.btnSettled)
        Me.grpTickets.Controls.Add(Me.txtSigx)
        Me.grpTickets.Controls.Add(Me.Label27)
        Me.grpTickets.Controls.Add(Me.labFlg)
        Me.grpTickets.Controls.Add(Me.labCurrency)
        Me.grpTickets.Controls.Add(Me.btnResolved)
        Me.grpTickets.Controls.Add(Me.Button1)
        Me.grpTickets.Controls.Add(Me.Button2)
        Me.grpTickets.Controls.Add(Me.Button3)
        Me.grpTickets.Controls.Add(Me.btnActive)
        Me.grpTickets.Controls.Add(Me.Label28)
        Me.grpTickets.Controls.Add(Me.labT)
        Me.grpTickets.Controls.Add(Me.btnLost)
        Me.grpTickets.Controls.Add(Me.btnGetWagerDate)
        Me.grpTickets.Controls.Add(Me.btnWon)
        Me.grpTickets.Controls.Add(Me.lstTransactions)
        Me.grpTickets.Controls.Add(Me.labCount)
        Me.grpTickets.Controls.Add(Me.btnUpdate)
        Me.grpTickets.Controls.Add(Me.btnRefund)
        Me.grpTickets.Controls.Add(Me.Label18)
        Me.grpTickets.Controls.Add(Me.Label15)
        Me.grpTickets.ForeColor = System.Drawing.Color.Black
        Me.grpTickets.Location = New System.Drawing.Point(697, 340)
        Me.grpTickets.Name = "grpTickets"
        Me.grpTickets.Size = New System.Drawing.Size(666, 449)
        Me.grpTickets.TabIndex = 376
        Me.grpTickets.TabStop = False
        Me.grpTickets.Text = "EDIT TICKETS"
        '
        'labTxt
        '
        Me.labTxt.BackColor = System.Drawing.Color.White
        Me.labTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labTxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTxt.ForeColor = System.Drawing.Color.Black
        Me.labTxt.Location = New System.Drawing.Point(264, 277)
        Me.labTxt.Name = "labTxt"
        Me.labTxt.Size = New System.Drawing.Size(392, 25)
        Me.labTxt.TabIndex = 372
        Me.labTxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancelBet
        '
        Me.btnCancelBet.BackColor = System.Drawing.Color.IndianRed
        Me.btnCancelBet.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCancelBet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnCancelBet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelBet.ForeColor = System.Drawing.Color.Black
        Me.btnCancelBet.Location = New System.Drawing.Point(98, 414)
        Me.btnCancelBet.Name = "btnCancelBet"
        Me.btnCancelBet.Size = New System.Drawing.Size(118, 26)
        Me.btnCancelBet.TabIndex = 371
        Me.btnCancelBet.Text = "CANCEL BET"
        Me.btnCancelBet.UseVisualStyleBackColor = False
        '
        'chkGTtote
        '
        Me.chkGTtote.AutoSize = True
        Me.chkGTtote.BackColor = System.Drawing.SystemColors.Control
        Me.chkGTtote.ForeColor = System.Drawing.Color.Black
        Me.chkGTtote.Location = New System.Drawing.Point(588, 228)
        Me.chkGTtote.Name = "chkGTtote"
        Me.chkGTtote.Size = New System.Drawing.Size(63, 17)
        Me.chkGTtote.TabIndex = 370
        Me.chkGTtote.Text = "GTOTE"
        Me.chkGTtote.UseVisualStyleBackColor = False
        Me.chkGTtote.Visible = False
        '
        'chkOblanix
        '
        Me.chkOblanix.AutoSize = True
        Me.chkOblanix.BackColor = System.Drawing.SystemColors.Control
        Me.chkOblanix.ForeColor = System.Drawing.Color.Black
        Me.chkOblanix.Location = New System.Drawing.Point(588, 249)
        Me.chkOblanix.Name = "chkOblanix"
        Me.chkOblanix.Size = New System.Drawing.Size(68, 17)
        Me.chkOblanix.TabIndex = 368
        Me.chkOblanix.Text = "OBLANIX"
        Me.chkOblanix.UseVisualStyleBackColor = False
        Me.chkOblanix.Visible = False
        '
        'chkDisplayResult
        '
        Me.chkDisplayResult.AutoSize = True
        Me.chkDisplayResult.Checked = My.MySettings.Default.displayResult
        Me.chkDisplayResult.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "displayResult", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkDisplayResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisplayResult.ForeColor = System.Drawing.Color.Black
        Me.chkDisplayResult.Location = New System.Drawing.Point(23, 421)
        Me.chkDisplayResult.Name = "chkDisplayResult"
        Me.chkDisplayResult.Size = New System.Drawing.Size(69, 17)
        Me.chkDisplayResult.TabIndex = 366
        Me.chkDisplayResult.Text = "RESULT"
        Me.chkDisplayResult.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkDisplayResult.UseVisualStyleBackColor = True
        '
        'btnFinalize
        '
        Me.btnFinalize.BackColor = System.Drawing.Color.LightGray
        Me.btnFinalize.FlatAppearance.BorderSize = 0
        Me.btnFinalize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnFinalize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFinalize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnFinalize.ForeColor = System.Drawing.Color.Black
        Me.btnFinalize.Location = New System.Drawing.Point(560, 399)
        Me.btnFinalize.Name = "btnFinalize"
        Me.btnFinalize.Size = New System.Drawing.Size(96, 45)
        Me.btnFinalize.TabIndex = 365
        Me.btnFinalize.Text = "FINALIZE"
        Me.btnFinalize.UseVisualStyleBackColor = False
        '
        'grpResults
        '
        Me.grpResults.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpResults.BackColor = System.Drawing.Color.LightGray
        Me.grpResults.Controls.Add(Me.Label41)
        Me.grpResults.Controls.Add(Me.PictureBox2)
        Me.grpResults.Controls.Add(Me.moveImage)
        Me.grpResults.Controls.Add(Me.Label7)
        Me.grpResults.Controls.Add(Me.PictureBox1)
        Me.grpResults.Controls.Add(Me.lstWPS)
        Me.grpResults.Controls.Add(Me.lstExotics)
        Me.grpResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.grpResults.ForeColor = System.Drawing.Color.Black
        Me.grpResults.Location = New System.Drawing.Point(12, 340)
        Me.grpResults.Name = "grpResults"
        Me.grpResults.Size = New System.Drawing.Size(676, 450)
        Me.grpResults.TabIndex = 392
        Me.grpResults.TabStop = False
        Me.grpResults.Text = "RESULTS"
        Me.grpResults.Visible = False
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(371, 27)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(272, 17)
        Me.Label41.TabIndex = 58
        Me.Label41.Text = "WIN                  PLACE                    SHOW"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Brown
        Me.PictureBox2.Location = New System.Drawing.Point(1, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(674, 5)
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        '
        'moveImage
        '
        Me.moveImage.Image = CType(resources.GetObject("moveImage.Image"), System.Drawing.Image)
        Me.moveImage.Location = New System.Drawing.Point(643, 11)
        Me.moveImage.Name = "moveImage"
        Me.moveImage.Size = New System.Drawing.Size(31, 27)
        Me.moveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moveImage.TabIndex = 56
        Me.moveImage.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 17)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "POST   NAME"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Brown
        Me.PictureBox1.Location = New System.Drawing.Point(2, 207)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(673, 5)
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'lstWPS
        '
        Me.lstWPS.BackColor = System.Drawing.Color.White
        Me.lstWPS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstWPS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lstWPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstWPS.ForeColor = System.Drawing.Color.Black
        Me.lstWPS.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstWPS.Location = New System.Drawing.Point(4, 51)
        Me.lstWPS.Name = "lstWPS"
        Me.lstWPS.Size = New System.Drawing.Size(668, 155)
        Me.lstWPS.TabIndex = 53
        Me.lstWPS.UseCompatibleStateImageBehavior = False
        Me.lstWPS.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.DisplayIndex = 5
        Me.ColumnHeader11.Width = 1
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.DisplayIndex = 0
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 50
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.DisplayIndex = 1
        Me.ColumnHeader13.Width = 280
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.DisplayIndex = 2
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.DisplayIndex = 3
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader15.Width = 80
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.DisplayIndex = 4
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader16.Width = 80
        '
        'lstExotics
        '
        Me.lstExotics.BackColor = System.Drawing.Color.White
        Me.lstExotics.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstExotics.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader21, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.lstExotics.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstExotics.ForeColor = System.Drawing.Color.Black
        Me.lstExotics.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstExotics.Location = New System.Drawing.Point(4, 214)
        Me.lstExotics.Name = "lstExotics"
        Me.lstExotics.Size = New System.Drawing.Size(668, 232)
        Me.lstExotics.TabIndex = 52
        Me.lstExotics.UseCompatibleStateImageBehavior = False
        Me.lstExotics.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.DisplayIndex = 4
        Me.ColumnHeader21.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.DisplayIndex = 0
        Me.ColumnHeader17.Width = 40
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.DisplayIndex = 1
        Me.ColumnHeader18.Width = 120
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.DisplayIndex = 2
        Me.ColumnHeader19.Width = 250
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.DisplayIndex = 3
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader20.Width = 150
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(6, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(78, 17)
        Me.Label42.TabIndex = 369
        Me.Label42.Text = "START"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpEnd
        '
        Me.dtpEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEnd.Location = New System.Drawing.Point(122, 40)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(111, 22)
        Me.dtpEnd.TabIndex = 368
        '
        'dtpStart
        '
        Me.dtpStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dtpStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStart.Location = New System.Drawing.Point(6, 40)
        Me.dtpStart.Name = "dtpStart"
        Me.dtpStart.Size = New System.Drawing.Size(110, 22)
        Me.dtpStart.TabIndex = 367
        '
        'grpEdit
        '
        Me.grpEdit.Controls.Add(Me.b6US)
        Me.grpEdit.Controls.Add(Me.Label6)
        Me.grpEdit.Controls.Add(Me.b9US)
        Me.grpEdit.Controls.Add(Me.b8US)
        Me.grpEdit.Controls.Add(Me.btnSetupTeller)
        Me.grpEdit.Controls.Add(Me.labURL)
        Me.grpEdit.Controls.Add(Me.b13)
        Me.grpEdit.Controls.Add(Me.b12)
        Me.grpEdit.Controls.Add(Me.b11)
        Me.grpEdit.Controls.Add(Me.Label8)
        Me.grpEdit.Controls.Add(Me.btnDeleteGroup)
        Me.grpEdit.Controls.Add(Me.b10)
        Me.grpEdit.Controls.Add(Me.btnDeleteVenue)
        Me.grpEdit.Controls.Add(Me.b9)
        Me.grpEdit.Controls.Add(Me.btnAddVenue)
        Me.grpEdit.Controls.Add(Me.Label4)
        Me.grpEdit.Controls.Add(Me.b8)
        Me.grpEdit.Controls.Add(Me.btnSave)
        Me.grpEdit.Controls.Add(Me.b5)
        Me.grpEdit.Controls.Add(Me.Label3)
        Me.grpEdit.Controls.Add(Me.b3)
        Me.grpEdit.Controls.Add(Me.b7)
        Me.grpEdit.Controls.Add(Me.btnAddGroup)
        Me.grpEdit.Controls.Add(Me.b6)
        Me.grpEdit.Controls.Add(Me.b4)
        Me.grpEdit.Controls.Add(Me.Label12)
        Me.grpEdit.Controls.Add(Me.b2)
        Me.grpEdit.Controls.Add(Me.Label11)
        Me.grpEdit.Controls.Add(Me.b1)
        Me.grpEdit.Controls.Add(Me.Label9)
        Me.grpEdit.Controls.Add(Me.Label24)
        Me.grpEdit.Controls.Add(Me.Label5)
        Me.grpEdit.Controls.Add(Me.Label25)
        Me.grpEdit.Controls.Add(Me.Label19)
        Me.grpEdit.Controls.Add(Me.Label10)
        Me.grpEdit.Controls.Add(Me.Label20)
        Me.grpEdit.Controls.Add(Me.Label21)
        Me.grpEdit.ForeColor = System.Drawing.Color.Black
        Me.grpEdit.Location = New System.Drawing.Point(12, 340)
        Me.grpEdit.Name = "grpEdit"
        Me.grpEdit.Size = New System.Drawing.Size(411, 448)
        Me.grpEdit.TabIndex = 377
        Me.grpEdit.TabStop = False
        Me.grpEdit.Text = "EDIT  GROUP / VENUES"
        '
        'b6US
        '
        Me.b6US.BackColor = System.Drawing.Color.White
        Me.b6US.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b6US.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b6US.ForeColor = System.Drawing.Color.Black
        Me.b6US.Location = New System.Drawing.Point(271, 212)
        Me.b6US.Name = "b6US"
        Me.b6US.Size = New System.Drawing.Size(105, 21)
        Me.b6US.TabIndex = 399
        Me.b6US.Tag = "6"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(275, 237)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 17)
        Me.Label6.TabIndex = 398
        Me.Label6.Text = "US SERVER"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b9US
        '
        Me.b9US.BackColor = System.Drawing.Color.White
        Me.b9US.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b9US.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b9US.ForeColor = System.Drawing.Color.Black
        Me.b9US.Location = New System.Drawing.Point(271, 284)
        Me.b9US.Name = "b9US"
        Me.b9US.Size = New System.Drawing.Size(105, 21)
        Me.b9US.TabIndex = 316
        Me.b9US.Tag = "9"
        '
        'b8US
        '
        Me.b8US.BackColor = System.Drawing.Color.White
        Me.b8US.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b8US.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b8US.ForeColor = System.Drawing.Color.Black
        Me.b8US.Location = New System.Drawing.Point(271, 260)
        Me.b8US.Name = "b8US"
        Me.b8US.Size = New System.Drawing.Size(105, 21)
        Me.b8US.TabIndex = 315
        Me.b8US.Tag = "8"
        '
        'btnSetupTeller
        '
        Me.btnSetupTeller.BackColor = System.Drawing.Color.LightGray
        Me.btnSetupTeller.FlatAppearance.BorderSize = 0
        Me.btnSetupTeller.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.btnSetupTeller.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetupTeller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSetupTeller.ForeColor = System.Drawing.Color.Black
        Me.btnSetupTeller.Location = New System.Drawing.Point(271, 339)
        Me.btnSetupTeller.Name = "btnSetupTeller"
        Me.btnSetupTeller.Size = New System.Drawing.Size(120, 62)
        Me.btnSetupTeller.TabIndex = 314
        Me.btnSetupTeller.Text = "SETUP TELLER"
        Me.btnSetupTeller.UseVisualStyleBackColor = False
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.GroupBox1)
        Me.grpSelection.Controls.Add(Me.Label44)
        Me.grpSelection.Controls.Add(Me.labBank)
        Me.grpSelection.Controls.Add(Me.grpDateRange)
        Me.grpSelection.Controls.Add(Me.lstInfo)
        Me.grpSelection.Controls.Add(Me.Label39)
        Me.grpSelection.Controls.Add(Me.labEventdate)
        Me.grpSelection.ForeColor = System.Drawing.Color.Black
        Me.grpSelection.Location = New System.Drawing.Point(432, 340)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(256, 448)
        Me.grpSelection.TabIndex = 378
        Me.grpSelection.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.txtRace)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtTid)
        Me.GroupBox1.Controls.Add(Me.btnRof)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(9, 321)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 117)
        Me.GroupBox1.TabIndex = 396
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "NOTIFY RACE OFFICIAL"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(22, 276)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(93, 17)
        Me.Label44.TabIndex = 395
        Me.Label44.Text = "BANK BALANCE"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labBank
        '
        Me.labBank.BackColor = System.Drawing.SystemColors.Control
        Me.labBank.ForeColor = System.Drawing.Color.Black
        Me.labBank.Location = New System.Drawing.Point(121, 276)
        Me.labBank.Name = "labBank"
        Me.labBank.Size = New System.Drawing.Size(109, 18)
        Me.labBank.TabIndex = 394
        Me.labBank.Text = "0.00"
        Me.labBank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpDateRange
        '
        Me.grpDateRange.BackColor = System.Drawing.SystemColors.Control
        Me.grpDateRange.Controls.Add(Me.dtpEnd)
        Me.grpDateRange.Controls.Add(Me.dtpStart)
        Me.grpDateRange.Controls.Add(Me.Label42)
        Me.grpDateRange.Controls.Add(Me.Label43)
        Me.grpDateRange.ForeColor = System.Drawing.Color.Black
        Me.grpDateRange.Location = New System.Drawing.Point(9, 78)
        Me.grpDateRange.Name = "grpDateRange"
        Me.grpDateRange.Size = New System.Drawing.Size(239, 70)
        Me.grpDateRange.TabIndex = 392
        Me.grpDateRange.TabStop = False
        Me.grpDateRange.Text = "DATE RANGE"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(122, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(78, 17)
        Me.Label43.TabIndex = 370
        Me.Label43.Text = "END"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstInfo
        '
        Me.lstInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lstInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstInfo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lstInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInfo.ForeColor = System.Drawing.Color.Black
        Me.lstInfo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstInfo.Location = New System.Drawing.Point(9, 163)
        Me.lstInfo.MultiSelect = False
        Me.lstInfo.Name = "lstInfo"
        Me.lstInfo.Scrollable = False
        Me.lstInfo.ShowGroups = False
        Me.lstInfo.Size = New System.Drawing.Size(239, 88)
        Me.lstInfo.TabIndex = 388
        Me.lstInfo.UseCompatibleStateImageBehavior = False
        Me.lstInfo.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Width = 140
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Width = 320
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(8, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 13)
        Me.Label39.TabIndex = 387
        Me.Label39.Text = "EVENT DATE"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labResult
        '
        Me.labResult.BackColor = System.Drawing.SystemColors.Control
        Me.labResult.ForeColor = System.Drawing.Color.Black
        Me.labResult.Location = New System.Drawing.Point(8, 223)
        Me.labResult.Name = "labResult"
        Me.labResult.Size = New System.Drawing.Size(239, 18)
        Me.labResult.TabIndex = 393
        Me.labResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpTracks
        '
        Me.grpTracks.Controls.Add(Me.Label45)
        Me.grpTracks.Controls.Add(Me.labNrs)
        Me.grpTracks.Controls.Add(Me.numRace)
        Me.grpTracks.Controls.Add(Me.lstTid)
        Me.grpTracks.Controls.Add(Me.btnResult)
        Me.grpTracks.Controls.Add(Me.labResult)
        Me.grpTracks.Controls.Add(Me.Label40)
        Me.grpTracks.ForeColor = System.Drawing.Color.Black
        Me.grpTracks.Location = New System.Drawing.Point(433, 12)
        Me.grpTracks.Name = "grpTracks"
        Me.grpTracks.Size = New System.Drawing.Size(255, 294)
        Me.grpTracks.TabIndex = 379
        Me.grpTracks.TabStop = False
        Me.grpTracks.Text = "AVAILABLE TRACKS"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(168, 241)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 17)
        Me.Label45.TabIndex = 397
        Me.Label45.Text = "RACE"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labNrs
        '
        Me.labNrs.BackColor = System.Drawing.SystemColors.Control
        Me.labNrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labNrs.ForeColor = System.Drawing.Color.Black
        Me.labNrs.Location = New System.Drawing.Point(209, 259)
        Me.labNrs.Name = "labNrs"
        Me.labNrs.Size = New System.Drawing.Size(38, 23)
        Me.labNrs.TabIndex = 396
        Me.labNrs.Text = "0"
        Me.labNrs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numRace
        '
        Me.numRace.BackColor = System.Drawing.SystemColors.Control
        Me.numRace.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.numRace.ForeColor = System.Drawing.Color.Black
        Me.numRace.Location = New System.Drawing.Point(142, 263)
        Me.numRace.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRace.Name = "numRace"
        Me.numRace.Size = New System.Drawing.Size(48, 17)
        Me.numRace.TabIndex = 394
        Me.numRace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRace.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.numRace.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(187, 260)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(21, 20)
        Me.Label40.TabIndex = 395
        Me.Label40.Text = "of"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpCommunity
        '
        Me.grpCommunity.Controls.Add(Me.btnCmy)
        Me.grpCommunity.Controls.Add(Me.lstOrg)
        Me.grpCommunity.Controls.Add(Me.lstGrp)
        Me.grpCommunity.Controls.Add(Me.lstVen)
        Me.grpCommunity.ForeColor = System.Drawing.Color.Black
        Me.grpCommunity.Location = New System.Drawing.Point(12, 12)
        Me.grpCommunity.Name = "grpCommunity"
        Me.grpCommunity.Size = New System.Drawing.Size(411, 294)
        Me.grpCommunity.TabIndex = 380
        Me.grpCommunity.TabStop = False
        Me.grpCommunity.Text = "ORGANIZATIONS / GROUPS / VENUES"
        '
        'btnCmy
        '
        Me.btnCmy.BackColor = System.Drawing.Color.LightGray
        Me.btnCmy.FlatAppearance.BorderSize = 0
        Me.btnCmy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCmy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCmy.ForeColor = System.Drawing.Color.Black
        Me.btnCmy.Location = New System.Drawing.Point(6, 253)
        Me.btnCmy.Name = "btnCmy"
        Me.btnCmy.Size = New System.Drawing.Size(168, 35)
        Me.btnCmy.TabIndex = 388
        Me.btnCmy.Text = "CLEAR SELECTIONS"
        Me.btnCmy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCmy.UseVisualStyleBackColor = False
        '
        'labError
        '
        Me.labError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(192, 315)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(1156, 22)
        Me.labError.TabIndex = 391
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'idleTimer
        '
        Me.idleTimer.Interval = 10000
        '
        'labInactive
        '
        Me.labInactive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labInactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labInactive.ForeColor = System.Drawing.Color.Black
        Me.labInactive.Location = New System.Drawing.Point(12, 315)
        Me.labInactive.Name = "labInactive"
        Me.labInactive.Size = New System.Drawing.Size(171, 22)
        Me.labInactive.TabIndex = 408
        Me.labInactive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DraviNiaMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1368, 799)
        Me.Controls.Add(Me.labInactive)
        Me.Controls.Add(Me.grpResults)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.grpCommunity)
        Me.Controls.Add(Me.grpTracks)
        Me.Controls.Add(Me.grpEdit)
        Me.Controls.Add(Me.grpTickets)
        Me.Controls.Add(Me.grpTools)
        Me.Controls.Add(Me.grpReports)
        Me.Controls.Add(Me.SB)
        Me.Controls.Add(Me.grpSelection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DraviNiaMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReports.ResumeLayout(False)
        Me.grpTools.ResumeLayout(False)
        Me.grpTickets.ResumeLayout(False)
        Me.grpTickets.PerformLayout()
        Me.grpResults.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEdit.ResumeLayout(False)
        Me.grpEdit.PerformLayout()
        Me.grpSelection.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpDateRange.ResumeLayout(False)
        Me.grpTracks.ResumeLayout(False)
        CType(Me.numRace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCommunity.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
