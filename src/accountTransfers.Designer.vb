<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class accountTransfers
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
        Me.components = New System.ComponentModel.Container()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.labGtotal = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.labError = New System.Windows.Forms.Label()
        Me.btnDisplayBalances = New System.Windows.Forms.Button()
        Me.labCmy = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NetResize3 = New Softgroup.NetResize.NetResize(Me.components)
        Me.lstVenues = New System.Windows.Forms.ListView()
        Me.column1 = New System.Windows.Forms.ColumnHeader()
        Me.column2 = New System.Windows.Forms.ColumnHeader()
        Me.column3 = New System.Windows.Forms.ColumnHeader()
        Me.column4 = New System.Windows.Forms.ColumnHeader()
        Me.column5 = New System.Windows.Forms.ColumnHeader()
        Me.column6 = New System.Windows.Forms.ColumnHeader()
        Me.column7 = New System.Windows.Forms.ColumnHeader()
        Me.column8 = New System.Windows.Forms.ColumnHeader()
        Me.column9 = New System.Windows.Forms.ColumnHeader()
        Me.column10 = New System.Windows.Forms.ColumnHeader()
        Me.column11 = New System.Windows.Forms.ColumnHeader()
        Me.labCurrency = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.labD = New System.Windows.Forms.Label()
        Me.labS = New System.Windows.Forms.Label()
        Me.txtCashTransfer = New System.Windows.Forms.TextBox()
        Me.labComplete = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.txtReason = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnPrintTransfers = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.labUSTotal = New System.Windows.Forms.Label()
        Me.lstOrg = New System.Windows.Forms.ListBox()
        Me.lstGrp = New System.Windows.Forms.ListBox()
        Me.btnGroup = New System.Windows.Forms.Button()
        Me.btnOrganization = New System.Windows.Forms.Button()
        CType(Me.NetResize3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(1228, 215)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(229, 75)
        Me.Label34.TabIndex = 363
        Me.Label34.Text = "Use REFRESH to update ORG totals  after making cash transfers between ORGS/GRPS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labGtotal
        '
        Me.labGtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labGtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labGtotal.ForeColor = System.Drawing.Color.Black
        Me.labGtotal.Location = New System.Drawing.Point(1228, 406)
        Me.labGtotal.Name = "labGtotal"
        Me.labGtotal.Size = New System.Drawing.Size(111, 29)
        Me.labGtotal.TabIndex = 361
        Me.labGtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(1228, 390)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 16)
        Me.Label29.TabIndex = 360
        Me.Label29.Text = "TOTAL"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labError
        '
        Me.labError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(186, 52)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(1036, 22)
        Me.labError.TabIndex = 392
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDisplayBalances
        '
        Me.btnDisplayBalances.BackColor = System.Drawing.Color.LightGray
        Me.btnDisplayBalances.FlatAppearance.BorderSize = 0
        Me.btnDisplayBalances.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnDisplayBalances.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDisplayBalances.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDisplayBalances.ForeColor = System.Drawing.Color.White
        Me.btnDisplayBalances.Location = New System.Drawing.Point(430, 4)
        Me.btnDisplayBalances.Name = "btnDisplayBalances"
        Me.btnDisplayBalances.Size = New System.Drawing.Size(191, 27)
        Me.btnDisplayBalances.TabIndex = 393
        Me.btnDisplayBalances.Text = "DISPLAY BALANCES"
        Me.btnDisplayBalances.UseMnemonic = False
        Me.btnDisplayBalances.UseVisualStyleBackColor = False
        '
        'labCmy
        '
        Me.labCmy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCmy.ForeColor = System.Drawing.Color.Black
        Me.labCmy.Location = New System.Drawing.Point(781, 26)
        Me.labCmy.Name = "labCmy"
        Me.labCmy.Size = New System.Drawing.Size(150, 22)
        Me.labCmy.TabIndex = 401
        Me.labCmy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(778, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 20)
        Me.Label5.TabIndex = 402
        Me.Label5.Text = "COMMUNITY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 20)
        Me.Label1.TabIndex = 406
        Me.Label1.Text = "ORGANIZATION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 407
        Me.Label2.Text = "GROUP"
        '
        'NetResize3
        '
        Me.NetResize3.ParentControl = Me
        '
        'lstVenues
        '
        Me.lstVenues.AutoArrange = False
        Me.lstVenues.BackColor = System.Drawing.Color.White
        Me.lstVenues.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstVenues.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.column1, Me.column2, Me.column3, Me.column4, Me.column5, Me.column6, Me.column7, Me.column8, Me.column9, Me.column10, Me.column11})
        Me.lstVenues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstVenues.ForeColor = System.Drawing.Color.Black
        Me.lstVenues.FullRowSelect = True
        Me.lstVenues.GridLines = True
        Me.lstVenues.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstVenues.HideSelection = False
        Me.lstVenues.Location = New System.Drawing.Point(186, 77)
        Me.lstVenues.MultiSelect = False
        Me.lstVenues.Name = "lstVenues"
        Me.lstVenues.Size = New System.Drawing.Size(1036, 674)
        Me.lstVenues.TabIndex = 418
        Me.lstVenues.UseCompatibleStateImageBehavior = False
        Me.lstVenues.View = System.Windows.Forms.View.Details
        '
        'column1
        '
        Me.column1.Text = "LID"
        Me.column1.Width = 100
        '
        'column2
        '
        Me.column2.Text = "ORG"
        Me.column2.Width = 120
        '
        'column3
        '
        Me.column3.Text = "GRP"
        Me.column3.Width = 120
        '
        'column4
        '
        Me.column4.Text = "VEN"
        Me.column4.Width = 150
        '
        'column5
        '
        Me.column5.Text = "ACC"
        Me.column5.Width = 80
        '
        'column6
        '
        Me.column6.Text = "PIN"
        Me.column6.Width = 80
        '
        'column7
        '
        Me.column7.Text = "BAL"
        Me.column7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.column7.Width = 100
        '
        'column8
        '
        Me.column8.Text = "ACC-US"
        Me.column8.Width = 80
        '
        'column9
        '
        Me.column9.Text = "PIN-US"
        Me.column9.Width = 80
        '
        'column10
        '
        Me.column10.Text = "BAL-US"
        Me.column10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.column10.Width = 100
        '
        'column11
        '
        Me.column11.Text = "COMMENT"
        Me.column11.Width = 160
        '
        'labCurrency
        '
        Me.labCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCurrency.ForeColor = System.Drawing.Color.Black
        Me.labCurrency.Location = New System.Drawing.Point(1394, 65)
        Me.labCurrency.Name = "labCurrency"
        Me.labCurrency.Size = New System.Drawing.Size(80, 20)
        Me.labCurrency.TabIndex = 434
        Me.labCurrency.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(1351, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 15)
        Me.Label13.TabIndex = 433
        Me.Label13.Text = "CREDIT"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1351, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 15)
        Me.Label6.TabIndex = 432
        Me.Label6.Text = "DEBIT"
        '
        'labD
        '
        Me.labD.BackColor = System.Drawing.Color.White
        Me.labD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labD.ForeColor = System.Drawing.Color.Black
        Me.labD.Location = New System.Drawing.Point(1228, 137)
        Me.labD.Name = "labD"
        Me.labD.Size = New System.Drawing.Size(109, 32)
        Me.labD.TabIndex = 431
        Me.labD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labS
        '
        Me.labS.BackColor = System.Drawing.Color.White
        Me.labS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labS.ForeColor = System.Drawing.Color.Black
        Me.labS.Location = New System.Drawing.Point(1228, 174)
        Me.labS.Name = "labS"
        Me.labS.Size = New System.Drawing.Size(109, 32)
        Me.labS.TabIndex = 430
        Me.labS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCashTransfer
        '
        Me.txtCashTransfer.BackColor = System.Drawing.Color.White
        Me.txtCashTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtCashTransfer.ForeColor = System.Drawing.Color.Black
        Me.txtCashTransfer.Location = New System.Drawing.Point(1228, 62)
        Me.txtCashTransfer.Name = "txtCashTransfer"
        Me.txtCashTransfer.Size = New System.Drawing.Size(159, 26)
        Me.txtCashTransfer.TabIndex = 424
        '
        'labComplete
        '
        Me.labComplete.Location = New System.Drawing.Point(1228, 304)
        Me.labComplete.Name = "labComplete"
        Me.labComplete.Size = New System.Drawing.Size(242, 22)
        Me.labComplete.TabIndex = 429
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(1224, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(145, 20)
        Me.Label38.TabIndex = 426
        Me.Label38.Text = "CASH TRANSFER"
        '
        'btnTransfer
        '
        Me.btnTransfer.BackColor = System.Drawing.Color.LightGray
        Me.btnTransfer.FlatAppearance.BorderSize = 0
        Me.btnTransfer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransfer.ForeColor = System.Drawing.Color.White
        Me.btnTransfer.Location = New System.Drawing.Point(1228, 331)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(237, 41)
        Me.btnTransfer.TabIndex = 425
        Me.btnTransfer.Text = "TRANSFER"
        Me.btnTransfer.UseMnemonic = False
        Me.btnTransfer.UseVisualStyleBackColor = False
        '
        'txtReason
        '
        Me.txtReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtReason.Location = New System.Drawing.Point(1228, 100)
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(159, 26)
        Me.txtReason.TabIndex = 435
        Me.txtReason.Text = "DEBIT/CREDIT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1413, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "REASON"
        '
        'btnPrintTransfers
        '
        Me.btnPrintTransfers.BackColor = System.Drawing.Color.LimeGreen
        Me.btnPrintTransfers.FlatAppearance.BorderSize = 0
        Me.btnPrintTransfers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.btnPrintTransfers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintTransfers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintTransfers.ForeColor = System.Drawing.Color.White
        Me.btnPrintTransfers.Location = New System.Drawing.Point(1202, 1)
        Me.btnPrintTransfers.Name = "btnPrintTransfers"
        Me.btnPrintTransfers.Size = New System.Drawing.Size(146, 30)
        Me.btnPrintTransfers.TabIndex = 437
        Me.btnPrintTransfers.Text = "REPORT"
        Me.btnPrintTransfers.UseMnemonic = False
        Me.btnPrintTransfers.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1351, 390)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 16)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "US TOTAL"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labUSTotal
        '
        Me.labUSTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labUSTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labUSTotal.ForeColor = System.Drawing.Color.Black
        Me.labUSTotal.Location = New System.Drawing.Point(1354, 406)
        Me.labUSTotal.Name = "labUSTotal"
        Me.labUSTotal.Size = New System.Drawing.Size(111, 29)
        Me.labUSTotal.TabIndex = 441
        Me.labUSTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lstOrg
        '
        Me.lstOrg.BackColor = System.Drawing.Color.White
        Me.lstOrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstOrg.ForeColor = System.Drawing.Color.Black
        Me.lstOrg.ItemHeight = 15
        Me.lstOrg.Location = New System.Drawing.Point(12, 39)
        Me.lstOrg.Name = "lstOrg"
        Me.lstOrg.Size = New System.Drawing.Size(168, 182)
        Me.lstOrg.Sorted = False
        Me.lstOrg.TabIndex = 442
        '
        'lstGrp
        '
        Me.lstGrp.BackColor = System.Drawing.Color.White
        Me.lstGrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstGrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstGrp.ForeColor = System.Drawing.Color.Black
        Me.lstGrp.ItemHeight = 15
        Me.lstGrp.Location = New System.Drawing.Point(12, 343)
        Me.lstGrp.Name = "lstGrp"
        Me.lstGrp.Size = New System.Drawing.Size(168, 407)
        Me.lstGrp.Sorted = False
        Me.lstGrp.TabIndex = 443
        '
        'btnGroup
        '
        Me.btnGroup.BackColor = System.Drawing.Color.LightGray
        Me.btnGroup.FlatAppearance.BorderSize = 0
        Me.btnGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGroup.ForeColor = System.Drawing.Color.Black
        Me.btnGroup.Location = New System.Drawing.Point(12, 287)
        Me.btnGroup.Name = "btnGroup"
        Me.btnGroup.Size = New System.Drawing.Size(168, 30)
        Me.btnGroup.TabIndex = 444
        Me.btnGroup.Text = "UNSELECT GROUP"
        Me.btnGroup.UseVisualStyleBackColor = False
        '
        'btnOrganization
        '
        Me.btnOrganization.BackColor = System.Drawing.Color.LightGray
        Me.btnOrganization.FlatAppearance.BorderSize = 0
        Me.btnOrganization.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnOrganization.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOrganization.ForeColor = System.Drawing.Color.Black
        Me.btnOrganization.Location = New System.Drawing.Point(12, 227)
        Me.btnOrganization.Name = "btnOrganization"
        Me.btnOrganization.Size = New System.Drawing.Size(168, 30)
        Me.btnOrganization.TabIndex = 445
        Me.btnOrganization.Text = "UNSELECT ORGANIZATION"
        Me.btnOrganization.UseVisualStyleBackColor = False
        '
        'accountTransfers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1482, 756)
        Me.Controls.Add(Me.btnOrganization)
        Me.Controls.Add(Me.btnGroup)
        Me.Controls.Add(Me.lstGrp)
        Me.Controls.Add(Me.lstOrg)
        Me.Controls.Add(Me.labUSTotal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnPrintTransfers)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtReason)
        Me.Controls.Add(Me.labCurrency)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.labD)
        Me.Controls.Add(Me.labS)
        Me.Controls.Add(Me.txtCashTransfer)
        Me.Controls.Add(Me.labComplete)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.lstVenues)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.labCmy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnDisplayBalances)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.labGtotal)
        Me.Controls.Add(Me.Label29)
        Me.DoubleBuffered = True
        Me.Name = "accountTransfers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "accountTransfers"
        CType(Me.NetResize3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents labGtotal As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents btnDisplayBalances As System.Windows.Forms.Button
    Friend WithEvents labCmy As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NetResize3 As Softgroup.NetResize.NetResize
    Friend WithEvents labCurrency As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents labD As System.Windows.Forms.Label
    Friend WithEvents labS As System.Windows.Forms.Label
    Friend WithEvents txtCashTransfer As System.Windows.Forms.TextBox
    Friend WithEvents labComplete As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents lstVenues As System.Windows.Forms.ListView
    Friend WithEvents column5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents btnPrintTransfers As System.Windows.Forms.Button
    Friend WithEvents column9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents labUSTotal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lstOrg As System.Windows.Forms.ListBox
    Friend WithEvents lstGrp As System.Windows.Forms.ListBox
    Friend WithEvents btnGroup As System.Windows.Forms.Button
    Friend WithEvents btnOrganization As System.Windows.Forms.Button
End Class
