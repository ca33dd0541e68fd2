<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResetTerminals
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
        Me.lstTerminals = New System.Windows.Forms.ListView
        Me.colLid = New System.Windows.Forms.ColumnHeader
        Me.colVen = New System.Windows.Forms.ColumnHeader
        Me.colFlg = New System.Windows.Forms.ColumnHeader
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFlag = New System.Windows.Forms.TextBox
        Me.btnSetFlag = New System.Windows.Forms.Button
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
        Me.Label1.Text = "TERMINALS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstTerminals
        '
        Me.lstTerminals.BackColor = System.Drawing.Color.White
        Me.lstTerminals.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colLid, Me.colVen, Me.colFlg})
        Me.lstTerminals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstTerminals.FullRowSelect = True
        Me.lstTerminals.HideSelection = False
        Me.lstTerminals.Location = New System.Drawing.Point(12, 30)
        Me.lstTerminals.MultiSelect = False
        Me.lstTerminals.Name = "lstTerminals"
        Me.lstTerminals.Size = New System.Drawing.Size(396, 200)
        Me.lstTerminals.TabIndex = 1
        Me.lstTerminals.UseCompatibleStateImageBehavior = False
        Me.lstTerminals.View = System.Windows.Forms.View.Details
        '
        'colLid
        '
        Me.colLid.Text = "LID"
        Me.colLid.Width = 80
        '
        'colVen
        '
        Me.colVen.Text = "VENUE"
        Me.colVen.Width = 220
        '
        'colFlg
        '
        Me.colFlg.Text = "FLAG"
        Me.colFlg.Width = 80
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "FLAG"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFlag
        '
        Me.txtFlag.Location = New System.Drawing.Point(12, 256)
        Me.txtFlag.Name = "txtFlag"
        Me.txtFlag.Size = New System.Drawing.Size(100, 20)
        Me.txtFlag.TabIndex = 3
        '
        'btnSetFlag
        '
        Me.btnSetFlag.BackColor = System.Drawing.Color.LightGray
        Me.btnSetFlag.FlatAppearance.BorderSize = 0
        Me.btnSetFlag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetFlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSetFlag.ForeColor = System.Drawing.Color.Black
        Me.btnSetFlag.Location = New System.Drawing.Point(258, 246)
        Me.btnSetFlag.Name = "btnSetFlag"
        Me.btnSetFlag.Size = New System.Drawing.Size(150, 32)
        Me.btnSetFlag.TabIndex = 4
        Me.btnSetFlag.Text = "SET FLAG"
        Me.btnSetFlag.UseVisualStyleBackColor = False
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labError.Location = New System.Drawing.Point(12, 300)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(396, 16)
        Me.labError.TabIndex = 5
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResetTerminals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 330)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.btnSetFlag)
        Me.Controls.Add(Me.txtFlag)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstTerminals)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ResetTerminals"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TERMINALS FLAG"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstTerminals As System.Windows.Forms.ListView
    Friend WithEvents colLid As System.Windows.Forms.ColumnHeader
    Friend WithEvents colVen As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFlg As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFlag As System.Windows.Forms.TextBox
    Friend WithEvents btnSetFlag As System.Windows.Forms.Button
    Friend WithEvents labError As System.Windows.Forms.Label
End Class
