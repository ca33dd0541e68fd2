<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class waitngForm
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
        Me.labMessage = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'labMessage
        '
        Me.labMessage.BackColor = System.Drawing.Color.LightGray
        Me.labMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labMessage.Location = New System.Drawing.Point(0, 0)
        Me.labMessage.Name = "labMessage"
        Me.labMessage.Size = New System.Drawing.Size(360, 80)
        Me.labMessage.TabIndex = 0
        Me.labMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'waitngForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ClientSize = New System.Drawing.Size(360, 80)
        Me.Controls.Add(Me.labMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "waitngForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PLEASE WAIT"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labMessage As System.Windows.Forms.Label
End Class
