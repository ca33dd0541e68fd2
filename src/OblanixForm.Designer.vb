<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OblanixForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OblanixForm))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.panOblanixAccountInfo = New System.Windows.Forms.Panel()
        Me.btnOblanixDateSummary = New System.Windows.Forms.Button()
        Me.btnSetFlgs = New System.Windows.Forms.Button()
        Me.txtCouponPath = New System.Windows.Forms.TextBox()
        Me.btnTracks = New System.Windows.Forms.Button()
        Me.chkWriteFile = New System.Windows.Forms.CheckBox()
        Me.dtpSettleDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTid = New System.Windows.Forms.TextBox()
        Me.labBalanceATG = New System.Windows.Forms.Label()
        Me.dgvCoupons = New System.Windows.Forms.DataGridView()
        Me.dgvOblanix = New System.Windows.Forms.DataGridView()
        Me.chkOblanixAllDates = New System.Windows.Forms.CheckBox()
        Me.dtpOblanix = New System.Windows.Forms.DateTimePicker()
        Me.btnOblanixPrint = New System.Windows.Forms.Button()
        Me.btnOblanixRegister = New System.Windows.Forms.Button()
        Me.btnOblanixBatchFiles = New System.Windows.Forms.Button()
        Me.btnOblanixHistory = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.panOblanixAccountInfo.SuspendLayout()
        CType(Me.dgvCoupons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOblanix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panOblanixAccountInfo
        '
        Me.panOblanixAccountInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.panOblanixAccountInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panOblanixAccountInfo.Controls.Add(Me.btnOblanixDateSummary)
        Me.panOblanixAccountInfo.Controls.Add(Me.btnSetFlgs)
        Me.panOblanixAccountInfo.Controls.Add(Me.txtCouponPath)
        Me.panOblanixAccountInfo.Controls.Add(Me.btnTracks)
        Me.panOblanixAccountInfo.Controls.Add(Me.chkWriteFile)
        Me.panOblanixAccountInfo.Controls.Add(Me.dtpSettleDate)
        Me.panOblanixAccountInfo.Controls.Add(Me.Label3)
        Me.panOblanixAccountInfo.Controls.Add(Me.Label2)
        Me.panOblanixAccountInfo.Controls.Add(Me.txtTid)
        Me.panOblanixAccountInfo.Controls.Add(Me.labBalanceATG)
        Me.panOblanixAccountInfo.Controls.Add(Me.dgvCoupons)
        Me.panOblanixAccountInfo.Controls.Add(Me.dgvOblanix)
        Me.panOblanixAccountInfo.Controls.Add(Me.chkOblanixAllDates)
        Me.panOblanixAccountInfo.Controls.Add(Me.dtpOblanix)
        Me.panOblanixAccountInfo.Controls.Add(Me.btnOblanixPrint)
        Me.panOblanixAccountInfo.Controls.Add(Me.btnOblanixRegister)
        Me.panOblanixAccountInfo.Controls.Add(Me.btnOblanixBatchFiles)
        Me.panOblanixAccountInfo.Controls.Add(Me.btnOblanixHistory)
        Me.panOblanixAccountInfo.Controls.Add(Me.Label9)
        Me.panOblanixAccountInfo.Location = New System.Drawing.Point(0, 0)
        Me.panOblanixAccountInfo.Name = "panOblanixAccountInfo"
        Me.panOblanixAccountInfo.Size = New System.Drawing.Size(609, 806)
        Me.panOblanixAccountInfo.TabIndex = 520
        '
        'btnOblanixDateSummary
        '
        Me.btnOblanixDateSummary.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnOblanixDateSummary.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOblanixDateSummary.FlatAppearance.BorderSize = 3
        Me.btnOblanixDateSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOblanixDateSummary.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOblanixDateSummary.ForeColor = System.Drawing.Color.White
        Me.btnOblanixDateSummary.Image = CType(resources.GetObject("btnOblanixDateSummary.Image"), System.Drawing.Image)
        Me.btnOblanixDateSummary.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOblanixDateSummary.Location = New System.Drawing.Point(516, 46)
        Me.btnOblanixDateSummary.Name = "btnOblanixDateSummary"
        Me.btnOblanixDateSummary.Size = New System.Drawing.Size(82, 62)
        Me.btnOblanixDateSummary.TabIndex = 546
        Me.btnOblanixDateSummary.Tag = "3"
        Me.btnOblanixDateSummary.Text = "SUMMARY"
        Me.btnOblanixDateSummary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOblanixDateSummary.UseVisualStyleBackColor = False
        '
        'btnSetFlgs
        '
        Me.btnSetFlgs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnSetFlgs.FlatAppearance.BorderSize = 4
        Me.btnSetFlgs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetFlgs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetFlgs.ForeColor = System.Drawing.Color.White
        Me.btnSetFlgs.Location = New System.Drawing.Point(390, 140)
        Me.btnSetFlgs.Name = "btnSetFlgs"
        Me.btnSetFlgs.Size = New System.Drawing.Size(106, 40)
        Me.btnSetFlgs.TabIndex = 545
        Me.btnSetFlgs.Tag = "0"
        Me.btnSetFlgs.Text = "SET FLAG"
        Me.btnSetFlgs.UseVisualStyleBackColor = False
        '
        'txtCouponPath
        '
        Me.txtCouponPath.Location = New System.Drawing.Point(270, 309)
        Me.txtCouponPath.Name = "txtCouponPath"
        Me.txtCouponPath.Size = New System.Drawing.Size(328, 20)
        Me.txtCouponPath.TabIndex = 544
        Me.txtCouponPath.Text = "\\fileserver.example\c\a\"
        '
        'btnTracks
        '
        Me.btnTracks.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnTracks.FlatAppearance.BorderSize = 4
        Me.btnTracks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTracks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTracks.ForeColor = System.Drawing.Color.White
        Me.btnTracks.Location = New System.Drawing.Point(502, 140)
        Me.btnTracks.Name = "btnTracks"
        Me.btnTracks.Size = New System.Drawing.Size(96, 40)
        Me.btnTracks.TabIndex = 543
        Me.btnTracks.Tag = "0"
        Me.btnTracks.Text = "TRACKS"
        Me.btnTracks.UseVisualStyleBackColor = False
        '
        'chkWriteFile
        '
        Me.chkWriteFile.AutoSize = True
        Me.chkWriteFile.ForeColor = System.Drawing.Color.White
        Me.chkWriteFile.Location = New System.Drawing.Point(281, 286)
        Me.chkWriteFile.Name = "chkWriteFile"
        Me.chkWriteFile.Size = New System.Drawing.Size(122, 17)
        Me.chkWriteFile.TabIndex = 542
        Me.chkWriteFile.Text = "Write Coupon to file."
        Me.chkWriteFile.UseVisualStyleBackColor = True
        '
        'dtpSettleDate
        '
        Me.dtpSettleDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSettleDate.Location = New System.Drawing.Point(465, 230)
        Me.dtpSettleDate.Name = "dtpSettleDate"
        Me.dtpSettleDate.Size = New System.Drawing.Size(107, 20)
        Me.dtpSettleDate.TabIndex = 541
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(423, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 540
        Me.Label3.Text = "DATE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(423, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 538
        Me.Label2.Text = "TID"
        '
        'txtTid
        '
        Me.txtTid.Location = New System.Drawing.Point(465, 204)
        Me.txtTid.Name = "txtTid"
        Me.txtTid.Size = New System.Drawing.Size(31, 20)
        Me.txtTid.TabIndex = 537
        '
        'labBalanceATG
        '
        Me.labBalanceATG.BackColor = System.Drawing.Color.Black
        Me.labBalanceATG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.labBalanceATG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labBalanceATG.ForeColor = System.Drawing.Color.White
        Me.labBalanceATG.Location = New System.Drawing.Point(311, 27)
        Me.labBalanceATG.Name = "labBalanceATG"
        Me.labBalanceATG.Size = New System.Drawing.Size(130, 16)
        Me.labBalanceATG.TabIndex = 533
        Me.labBalanceATG.Text = "BALANCE"
        Me.labBalanceATG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labBalanceATG.Visible = False
        '
        'dgvCoupons
        '
        Me.dgvCoupons.BackgroundColor = System.Drawing.Color.White
        Me.dgvCoupons.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvCoupons.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCoupons.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvCoupons.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCoupons.ColumnHeadersVisible = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCoupons.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvCoupons.Location = New System.Drawing.Point(270, 335)
        Me.dgvCoupons.Name = "dgvCoupons"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCoupons.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvCoupons.RowHeadersVisible = False
        Me.dgvCoupons.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCoupons.Size = New System.Drawing.Size(327, 466)
        Me.dgvCoupons.TabIndex = 532
        '
        'dgvOblanix
        '
        Me.dgvOblanix.BackgroundColor = System.Drawing.Color.White
        Me.dgvOblanix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvOblanix.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOblanix.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvOblanix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOblanix.ColumnHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOblanix.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvOblanix.Location = New System.Drawing.Point(3, -1)
        Me.dgvOblanix.Name = "dgvOblanix"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOblanix.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvOblanix.RowHeadersVisible = False
        Me.dgvOblanix.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvOblanix.Size = New System.Drawing.Size(261, 802)
        Me.dgvOblanix.TabIndex = 531
        '
        'chkOblanixAllDates
        '
        Me.chkOblanixAllDates.AutoSize = True
        Me.chkOblanixAllDates.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOblanixAllDates.ForeColor = System.Drawing.Color.White
        Me.chkOblanixAllDates.Location = New System.Drawing.Point(290, 204)
        Me.chkOblanixAllDates.Name = "chkOblanixAllDates"
        Me.chkOblanixAllDates.Size = New System.Drawing.Size(84, 17)
        Me.chkOblanixAllDates.TabIndex = 529
        Me.chkOblanixAllDates.Text = "ALL DATES"
        Me.chkOblanixAllDates.UseVisualStyleBackColor = True
        '
        'dtpOblanix
        '
        Me.dtpOblanix.Location = New System.Drawing.Point(270, 114)
        Me.dtpOblanix.Name = "dtpOblanix"
        Me.dtpOblanix.Size = New System.Drawing.Size(328, 20)
        Me.dtpOblanix.TabIndex = 528
        '
        'btnOblanixPrint
        '
        Me.btnOblanixPrint.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOblanixPrint.FlatAppearance.BorderSize = 4
        Me.btnOblanixPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOblanixPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOblanixPrint.ForeColor = System.Drawing.Color.White
        Me.btnOblanixPrint.Location = New System.Drawing.Point(270, 140)
        Me.btnOblanixPrint.Name = "btnOblanixPrint"
        Me.btnOblanixPrint.Size = New System.Drawing.Size(114, 40)
        Me.btnOblanixPrint.TabIndex = 526
        Me.btnOblanixPrint.Tag = "0"
        Me.btnOblanixPrint.Text = "PRINT"
        Me.btnOblanixPrint.UseVisualStyleBackColor = False
        '
        'btnOblanixRegister
        '
        Me.btnOblanixRegister.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnOblanixRegister.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOblanixRegister.FlatAppearance.BorderSize = 3
        Me.btnOblanixRegister.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOblanixRegister.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOblanixRegister.ForeColor = System.Drawing.Color.White
        Me.btnOblanixRegister.Image = CType(resources.GetObject("btnOblanixRegister.Image"), System.Drawing.Image)
        Me.btnOblanixRegister.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOblanixRegister.Location = New System.Drawing.Point(347, 46)
        Me.btnOblanixRegister.Name = "btnOblanixRegister"
        Me.btnOblanixRegister.Size = New System.Drawing.Size(82, 62)
        Me.btnOblanixRegister.TabIndex = 525
        Me.btnOblanixRegister.Tag = "4"
        Me.btnOblanixRegister.Text = "REGISTER"
        Me.btnOblanixRegister.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOblanixRegister.UseVisualStyleBackColor = False
        '
        'btnOblanixBatchFiles
        '
        Me.btnOblanixBatchFiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnOblanixBatchFiles.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOblanixBatchFiles.FlatAppearance.BorderSize = 3
        Me.btnOblanixBatchFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOblanixBatchFiles.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOblanixBatchFiles.ForeColor = System.Drawing.Color.White
        Me.btnOblanixBatchFiles.Image = CType(resources.GetObject("btnOblanixBatchFiles.Image"), System.Drawing.Image)
        Me.btnOblanixBatchFiles.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOblanixBatchFiles.Location = New System.Drawing.Point(263, 46)
        Me.btnOblanixBatchFiles.Name = "btnOblanixBatchFiles"
        Me.btnOblanixBatchFiles.Size = New System.Drawing.Size(82, 62)
        Me.btnOblanixBatchFiles.TabIndex = 524
        Me.btnOblanixBatchFiles.Tag = "4"
        Me.btnOblanixBatchFiles.Text = "BATCH FILES"
        Me.btnOblanixBatchFiles.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOblanixBatchFiles.UseVisualStyleBackColor = False
        '
        'btnOblanixHistory
        '
        Me.btnOblanixHistory.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnOblanixHistory.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOblanixHistory.FlatAppearance.BorderSize = 3
        Me.btnOblanixHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOblanixHistory.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOblanixHistory.ForeColor = System.Drawing.Color.White
        Me.btnOblanixHistory.Image = CType(resources.GetObject("btnOblanixHistory.Image"), System.Drawing.Image)
        Me.btnOblanixHistory.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOblanixHistory.Location = New System.Drawing.Point(431, 46)
        Me.btnOblanixHistory.Name = "btnOblanixHistory"
        Me.btnOblanixHistory.Size = New System.Drawing.Size(82, 62)
        Me.btnOblanixHistory.TabIndex = 523
        Me.btnOblanixHistory.Tag = "3"
        Me.btnOblanixHistory.Text = "HISTORY"
        Me.btnOblanixHistory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOblanixHistory.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(287, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(176, 16)
        Me.Label9.TabIndex = 522
        Me.Label9.Text = "ACCOUNT INFORMATION"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OblanixForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 805)
        Me.Controls.Add(Me.panOblanixAccountInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "OblanixForm"
        Me.Text = "Oblanix"
        Me.panOblanixAccountInfo.ResumeLayout(False)
        Me.panOblanixAccountInfo.PerformLayout()
        CType(Me.dgvCoupons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOblanix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panOblanixAccountInfo As System.Windows.Forms.Panel
    Friend WithEvents dgvCoupons As System.Windows.Forms.DataGridView
    Friend WithEvents dgvOblanix As System.Windows.Forms.DataGridView
    Friend WithEvents chkOblanixAllDates As System.Windows.Forms.CheckBox
    Friend WithEvents dtpOblanix As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnOblanixPrint As System.Windows.Forms.Button
    Friend WithEvents btnOblanixRegister As System.Windows.Forms.Button
    Friend WithEvents btnOblanixBatchFiles As System.Windows.Forms.Button
    Friend WithEvents btnOblanixHistory As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents labBalanceATG As System.Windows.Forms.Label
    Friend WithEvents dtpSettleDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTid As System.Windows.Forms.TextBox
    Friend WithEvents chkWriteFile As System.Windows.Forms.CheckBox
    Friend WithEvents btnTracks As System.Windows.Forms.Button
    Friend WithEvents txtCouponPath As System.Windows.Forms.TextBox
    Friend WithEvents btnSetFlgs As System.Windows.Forms.Button
    Friend WithEvents btnOblanixDateSummary As System.Windows.Forms.Button
End Class
