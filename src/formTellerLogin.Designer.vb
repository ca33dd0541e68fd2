<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formTellerLogin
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstTellers = New System.Windows.Forms.ListView
        Me.colTeller = New System.Windows.Forms.ColumnHeader
        Me.colLid = New System.Windows.Forms.ColumnHeader
        Me.colFlg = New System.Windows.Forms.ColumnHeader
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTeller = New System.Windows.Forms.TextBox
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnLock = New System.Windows.Forms.Button
        Me.btnSetupVenue = New System.Windows.Forms.Button
        Me.labError = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "TELLERS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstTellers
        '
        Me.lstTellers.BackColor = System.Drawing.Color.White
        Me.lstTellers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colTeller, Me.colLid, Me.colFlg})
        Me.lstTellers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstTellers.FullRowSelect = True
        Me.lstTellers.HideSelection = False
        Me.lstTellers.Location = New System.Drawing.Point(12, 30)
        Me.lstTellers.MultiSelect = False
        Me.lstTellers.Name = "lstTellers"
        Me.lstTellers.Size = New System.Drawing.Size(396, 160)
        Me.lstTellers.TabIndex = 1
        Me.lstTellers.UseCompatibleStateImageBehavior = False
        Me.lstTellers.View = System.Windows.Forms.View.Details
        '
        'colTeller
        '
        Me.colTeller.Text = "TELLER"
        Me.colTeller.Width = 200
        '
        'colLid
        '
        Me.colLid.Text = "LID"
        Me.colLid.Width = 80
        '
        'colFlg
        '
        Me.colFlg.Text = "FLAG"
        Me.colFlg.Width = 80
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "TELLER"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTeller
        '
        Me.txtTeller.Location = New System.Drawing.Point(12, 216)
        Me.txtTeller.Name = "txtTeller"
        Me.txtTeller.Size = New System.Drawing.Size(180, 20)
        Me.txtTeller.TabIndex = 3
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.LightGray
        Me.btnStart.FlatAppearance.BorderSize = 0
        Me.btnStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.Black
        Me.btnStart.Location = New System.Drawing.Point(12, 250)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(126, 32)
        Me.btnStart.TabIndex = 4
        Me.btnStart.Text = "START"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'btnLock
        '
        Me.btnLock.BackColor = System.Drawing.Color.LightGray
        Me.btnLock.FlatAppearance.BorderSize = 0
        Me.btnLock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnLock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLock.ForeColor = System.Drawing.Color.Black
        Me.btnLock.Location = New System.Drawing.Point(147, 250)
        Me.btnLock.Name = "btnLock"
        Me.btnLock.Size = New System.Drawing.Size(126, 32)
        Me.btnLock.TabIndex = 5
        Me.btnLock.Text = "LOCK"
        Me.btnLock.UseVisualStyleBackColor = False
        '
        'btnSetupVenue
        '
        Me.btnSetupVenue.BackColor = System.Drawing.Color.LightGray
        Me.btnSetupVenue.FlatAppearance.BorderSize = 0
        Me.btnSetupVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetupVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetupVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSetupVenue.ForeColor = System.Drawing.Color.Black
        Me.btnSetupVenue.Location = New System.Drawing.Point(282, 250)
        Me.btnSetupVenue.Name = "btnSetupVenue"
        Me.btnSetupVenue.Size = New System.Drawing.Size(126, 32)
        Me.btnSetupVenue.TabIndex = 6
        Me.btnSetupVenue.Text = "SETUP VENUE"
        Me.btnSetupVenue.UseVisualStyleBackColor = False
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labError.Location = New System.Drawing.Point(12, 300)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(396, 16)
        Me.labError.TabIndex = 7
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formTellerLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 330)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.btnSetupVenue)
        Me.Controls.Add(Me.btnLock)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.txtTeller)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstTellers)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "formTellerLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SETUP TELLER"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstTellers As System.Windows.Forms.ListView
    Friend WithEvents colTeller As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLid As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFlg As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTeller As System.Windows.Forms.TextBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnLock As System.Windows.Forms.Button
    Friend WithEvents btnSetupVenue As System.Windows.Forms.Button
    Friend WithEvents labError As System.Windows.Forms.Label
End Class
