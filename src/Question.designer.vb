<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Question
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
        Me.chkSaveDetails = New System.Windows.Forms.CheckBox
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.txtCmy = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtUser = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.labTitle = New System.Windows.Forms.Label
        Me.labCmy = New System.Windows.Forms.Label
        Me.labPassword = New System.Windows.Forms.Label
        Me.labUser = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkSaveDetails
        '
        Me.chkSaveDetails.AutoSize = True
        Me.chkSaveDetails.Checked = True
        Me.chkSaveDetails.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSaveDetails.Location = New System.Drawing.Point(219, 232)
        Me.chkSaveDetails.Name = "chkSaveDetails"
        Me.chkSaveDetails.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSaveDetails.Size = New System.Drawing.Size(102, 17)
        Me.chkSaveDetails.TabIndex = 422
        Me.chkSaveDetails.Text = "SAVE DETAILS"
        Me.chkSaveDetails.UseVisualStyleBackColor = True
        Me.chkSaveDetails.Visible = False
        '
        'txtOut
        '
        Me.txtOut.BackColor = System.Drawing.Color.White
        Me.txtOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtOut.ForeColor = System.Drawing.Color.Black
        Me.txtOut.Location = New System.Drawing.Point(34, 165)
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(289, 22)
        Me.txtOut.TabIndex = 411
        Me.txtOut.Text = "txtBox"
        Me.txtOut.Visible = False
        Me.txtOut.WordWrap = False
        '
        'txtCmy
        '
        Me.txtCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtCmy.Location = New System.Drawing.Point(32, 161)
        Me.txtCmy.Name = "txtCmy"
        Me.txtCmy.Size = New System.Drawing.Size(93, 26)
        Me.txtCmy.TabIndex = 412
        Me.txtCmy.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(229, 161)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(93, 26)
        Me.txtPassword.TabIndex = 414
        Me.txtPassword.Visible = False
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtUser.Location = New System.Drawing.Point(130, 161)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(93, 26)
        Me.txtUser.TabIndex = 413
        Me.txtUser.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(118, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(139, 33)
        Me.PictureBox1.TabIndex = 418
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.LightGray
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(178, 193)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(143, 33)
        Me.btnCancel.TabIndex = 416
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.LightGray
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Location = New System.Drawing.Point(31, 193)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(143, 33)
        Me.btnOK.TabIndex = 415
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'labTitle
        '
        Me.labTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTitle.Location = New System.Drawing.Point(13, 49)
        Me.labTitle.Name = "labTitle"
        Me.labTitle.Size = New System.Drawing.Size(327, 84)
        Me.labTitle.TabIndex = 417
        Me.labTitle.Text = "Label1"
        '
        'labCmy
        '
        Me.labCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCmy.Location = New System.Drawing.Point(32, 143)
        Me.labCmy.Name = "labCmy"
        Me.labCmy.Size = New System.Drawing.Size(93, 18)
        Me.labCmy.TabIndex = 421
        Me.labCmy.Text = "COMMUNITY"
        Me.labCmy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.labCmy.Visible = False
        '
        'labPassword
        '
        Me.labPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labPassword.Location = New System.Drawing.Point(230, 144)
        Me.labPassword.Name = "labPassword"
        Me.labPassword.Size = New System.Drawing.Size(93, 18)
        Me.labPassword.TabIndex = 420
        Me.labPassword.Text = "PASSWORD"
        Me.labPassword.Visible = False
        '
        'labUser
        '
        Me.labUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labUser.Location = New System.Drawing.Point(153, 143)
        Me.labUser.Name = "labUser"
        Me.labUser.Size = New System.Drawing.Size(56, 18)
        Me.labUser.TabIndex = 419
        Me.labUser.Text = "USER"
        Me.labUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.labUser.Visible = False
        '
        'Question
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 252)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkSaveDetails)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.txtCmy)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.labTitle)
        Me.Controls.Add(Me.labCmy)
        Me.Controls.Add(Me.labPassword)
        Me.Controls.Add(Me.labUser)
        Me.Name = "Question"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QUESTION"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkSaveDetails As System.Windows.Forms.CheckBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtCmy As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents labTitle As System.Windows.Forms.Label
    Friend WithEvents labCmy As System.Windows.Forms.Label
    Friend WithEvents labPassword As System.Windows.Forms.Label
    Friend WithEvents labUser As System.Windows.Forms.Label
End Class
