<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class passwords
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtLoginPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstGroups As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstUsers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents level1 As System.Windows.Forms.PictureBox
    Friend WithEvents level2 As System.Windows.Forms.PictureBox
    Friend WithEvents level3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents labLoginLevel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnGeneratePassword As System.Windows.Forms.Button
    Friend WithEvents btnUpdateGroupPassword As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents labStatus As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents btnAddUser As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteUser As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lstOrganizations As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents level4 As System.Windows.Forms.PictureBox
    Friend WithEvents chkAddTellerTable As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLoginPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstGroups = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.labError = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lstUsers = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.level1 = New System.Windows.Forms.PictureBox()
        Me.level2 = New System.Windows.Forms.PictureBox()
        Me.level3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.labLoginLevel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnGeneratePassword = New System.Windows.Forms.Button()
        Me.btnUpdateGroupPassword = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.labStatus = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.btnAddUser = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.btnDeleteUser = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lstOrganizations = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.level4 = New System.Windows.Forms.PictureBox()
        Me.chkAddTellerTable = New System.Windows.Forms.CheckBox()
        CType(Me.level1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLoginPassword
        '
        Me.txtLoginPassword.Location = New System.Drawing.Point(225, 336)
        Me.txtLoginPassword.Name = "txtLoginPassword"
        Me.txtLoginPassword.Size = New System.Drawing.Size(117, 20)
        Me.txtLoginPassword.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(225, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 434
        Me.Label1.Text = "PASSWORD"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstGroups
        '
        Me.lstGroups.BackColor = System.Drawing.Color.White
        Me.lstGroups.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstGroups.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstGroups.FullRowSelect = True
        Me.lstGroups.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstGroups.HideSelection = False
        Me.lstGroups.Location = New System.Drawing.Point(197, 33)
        Me.lstGroups.MultiSelect = False
        Me.lstGroups.Name = "lstGroups"
        Me.lstGroups.Size = New System.Drawing.Size(166, 170)
        Me.lstGroups.TabIndex = 473
        Me.lstGroups.UseCompatibleStateImageBehavior = False
        Me.lstGroups.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 160
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(195, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 474
        Me.Label2.Text = "GROUPS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labError.Location = New System.Drawing.Point(12, 420)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(535, 16)
        Me.labError.TabIndex = 476
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(367, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 16)
        Me.Label5.TabIndex = 478
        Me.Label5.Text = "USERS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstUsers
        '
        Me.lstUsers.BackColor = System.Drawing.Color.White
        Me.lstUsers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lstUsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstUsers.FullRowSelect = True
        Me.lstUsers.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstUsers.HideSelection = False
        Me.lstUsers.Location = New System.Drawing.Point(369, 33)
        Me.lstUsers.MultiSelect = False
        Me.lstUsers.Name = "lstUsers"
        Me.lstUsers.Size = New System.Drawing.Size(166, 170)
        Me.lstUsers.TabIndex = 477
        Me.lstUsers.UseCompatibleStateImageBehavior = False
        Me.lstUsers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 160
        '
        'level1
        '
        Me.level1.BackColor = System.Drawing.Color.LightGray
        Me.level1.Location = New System.Drawing.Point(25, 269)
        Me.level1.Name = "level1"
        Me.level1.Size = New System.Drawing.Size(25, 24)
        Me.level1.TabIndex = 480
        Me.level1.TabStop = False
        '
        'level2
        '
        Me.level2.BackColor = System.Drawing.Color.LightGray
        Me.level2.Location = New System.Drawing.Point(25, 299)
        Me.level2.Name = "level2"
        Me.level2.Size = New System.Drawing.Size(25, 24)
        Me.level2.TabIndex = 481
        Me.level2.TabStop = False
        '
        'level3
        '
        Me.level3.BackColor = System.Drawing.Color.LightGray
        Me.level3.Location = New System.Drawing.Point(25, 329)
        Me.level3.Name = "level3"
        Me.level3.Size = New System.Drawing.Size(25, 24)
        Me.level3.TabIndex = 482
        Me.level3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(56, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 16)
        Me.Label6.TabIndex = 483
        Me.Label6.Text = "LEVEL 1 COM"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(56, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 16)
        Me.Label7.TabIndex = 484
        Me.Label7.Text = "LEVEL 2 ORG"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(56, 334)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 485
        Me.Label8.Text = "LEVEL 3 GRP"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labLoginLevel
        '
        Me.labLoginLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labLoginLevel.Location = New System.Drawing.Point(98, 245)
        Me.labLoginLevel.Name = "labLoginLevel"
        Me.labLoginLevel.Size = New System.Drawing.Size(30, 16)
        Me.labLoginLevel.TabIndex = 486
        Me.labLoginLevel.Text = "1"
        Me.labLoginLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(23, 245)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 16)
        Me.Label10.TabIndex = 487
        Me.Label10.Text = "LOGIN LEVEL"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGeneratePassword
        '
        Me.btnGeneratePassword.Location = New System.Drawing.Point(260, 376)
        Me.btnGeneratePassword.Name = "btnGeneratePassword"
        Me.btnGeneratePassword.Size = New System.Drawing.Size(82, 20)
        Me.btnGeneratePassword.TabIndex = 4
        Me.btnGeneratePassword.Text = "GENERATE"
        Me.btnGeneratePassword.UseVisualStyleBackColor = True
        '
        'btnUpdateGroupPassword
        '
        Me.btnUpdateGroupPassword.Enabled = False
        Me.btnUpdateGroupPassword.Location = New System.Drawing.Point(439, 237)
        Me.btnUpdateGroupPassword.Name = "btnUpdateGroupPassword"
        Me.btnUpdateGroupPassword.Size = New System.Drawing.Size(96, 41)
        Me.btnUpdateGroupPassword.TabIndex = 5
        Me.btnUpdateGroupPassword.Text = "CHANGE"
        Me.btnUpdateGroupPassword.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(261, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 16)
        Me.Label4.TabIndex = 475
        Me.Label4.Text = "RANDOM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labStatus
        '
        Me.labStatus.BackColor = System.Drawing.Color.LightGray
        Me.labStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labStatus.Location = New System.Drawing.Point(439, 220)
        Me.labStatus.Name = "labStatus"
        Me.labStatus.Size = New System.Drawing.Size(96, 16)
        Me.labStatus.TabIndex = 479
        Me.labStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(225, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 16)
        Me.Label9.TabIndex = 489
        Me.Label9.Text = "NEW USER"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Visible = False
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(225, 248)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(117, 20)
        Me.txtUser.TabIndex = 488
        Me.txtUser.Visible = False
        '
        'btnAddUser
        '
        Me.btnAddUser.Location = New System.Drawing.Point(439, 282)
        Me.btnAddUser.Name = "btnAddUser"
        Me.btnAddUser.Size = New System.Drawing.Size(96, 41)
        Me.btnAddUser.TabIndex = 490
        Me.btnAddUser.Text = "NEW USER"
        Me.btnAddUser.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(225, 277)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 16)
        Me.Label11.TabIndex = 492
        Me.Label11.Text = "EMAIL ADDRESS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Visible = False
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(225, 293)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(117, 20)
        Me.txtEmail.TabIndex = 491
        Me.txtEmail.Visible = False
        '
        'btnDeleteUser
        '
        Me.btnDeleteUser.Location = New System.Drawing.Point(439, 325)
        Me.btnDeleteUser.Name = "btnDeleteUser"
        Me.btnDeleteUser.Size = New System.Drawing.Size(96, 41)
        Me.btnDeleteUser.TabIndex = 493
        Me.btnDeleteUser.Text = "DELETE USER"
        Me.btnDeleteUser.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 16)
        Me.Label3.TabIndex = 495
        Me.Label3.Text = "ORGANIZATIONS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstOrganizations
        '
        Me.lstOrganizations.BackColor = System.Drawing.Color.White
        Me.lstOrganizations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lstOrganizations.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstOrganizations.FullRowSelect = True
        Me.lstOrganizations.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstOrganizations.HideSelection = False
        Me.lstOrganizations.Location = New System.Drawing.Point(25, 33)
        Me.lstOrganizations.MultiSelect = False
        Me.lstOrganizations.Name = "lstOrganizations"
        Me.lstOrganizations.Size = New System.Drawing.Size(166, 170)
        Me.lstOrganizations.TabIndex = 494
        Me.lstOrganizations.UseCompatibleStateImageBehavior = False
        Me.lstOrganizations.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 160
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(56, 364)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 16)
        Me.Label12.TabIndex = 497
        Me.Label12.Text = "LEVEL 4 TELLERS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'level4
        '
        Me.level4.BackColor = System.Drawing.Color.LightGray
        Me.level4.Location = New System.Drawing.Point(25, 359)
        Me.level4.Name = "level4"
        Me.level4.Size = New System.Drawing.Size(25, 24)
        Me.level4.TabIndex = 496
        Me.level4.TabStop = False
        '
        'chkAddTellerTable
        '
        Me.chkAddTellerTable.AutoSize = True
        Me.chkAddTellerTable.Checked = True
        Me.chkAddTellerTable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAddTellerTable.Location = New System.Drawing.Point(25, 400)
        Me.chkAddTellerTable.Name = "chkAddTellerTable"
        Me.chkAddTellerTable.Size = New System.Drawing.Size(148, 17)
        Me.chkAddTellerTable.TabIndex = 498
        Me.chkAddTellerTable.Text = "ADD TO TELLER TABLE"
        Me.chkAddTellerTable.UseVisualStyleBackColor = True
        '
        'passwords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 446)
        Me.Controls.Add(Me.chkAddTellerTable)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.level4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstOrganizations)
        Me.Controls.Add(Me.btnDeleteUser)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.btnAddUser)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.labLoginLevel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.level3)
        Me.Controls.Add(Me.level2)
        Me.Controls.Add(Me.level1)
        Me.Controls.Add(Me.labStatus)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lstUsers)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstGroups)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnUpdateGroupPassword)
        Me.Controls.Add(Me.btnGeneratePassword)
        Me.Controls.Add(Me.txtLoginPassword)
        Me.Name = "comPwd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MANAGE ORGANIZATION   USER / PASSWORD"
        Me.TopMost = True
        CType(Me.level1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
