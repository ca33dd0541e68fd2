<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPots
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
        Me.dGrid = New System.Windows.Forms.DataGridView
        Me.lstTracks = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.moveImage = New System.Windows.Forms.PictureBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.btnDate = New System.Windows.Forms.Button
        Me.btnPut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.dGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dGrid
        '
        Me.dGrid.AllowDrop = True
        Me.dGrid.AllowUserToResizeColumns = False
        Me.dGrid.AllowUserToResizeRows = False
        Me.dGrid.BackgroundColor = System.Drawing.Color.White
        Me.dGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dGrid.Location = New System.Drawing.Point(14, 84)
        Me.dGrid.MultiSelect = False
        Me.dGrid.Name = "dGrid"
        Me.dGrid.RowHeadersVisible = False
        Me.dGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dGrid.Size = New System.Drawing.Size(249, 332)
        Me.dGrid.TabIndex = 291
        '
        'lstTracks
        '
        Me.lstTracks.BackColor = System.Drawing.Color.White
        Me.lstTracks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTracks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lstTracks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTracks.ForeColor = System.Drawing.Color.Black
        Me.lstTracks.FullRowSelect = True
        Me.lstTracks.Location = New System.Drawing.Point(269, 84)
        Me.lstTracks.MultiSelect = False
        Me.lstTracks.Name = "lstTracks"
        Me.lstTracks.Size = New System.Drawing.Size(243, 332)
        Me.lstTracks.TabIndex = 292
        Me.lstTracks.UseCompatibleStateImageBehavior = False
        Me.lstTracks.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "TID"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Track"
        Me.ColumnHeader2.Width = 160
        '
        'moveImage
        '
        Me.moveImage.Image = Global.DraviNia.My.Resources.Resources.Close
        Me.moveImage.Location = New System.Drawing.Point(575, 1)
        Me.moveImage.Name = "moveImage"
        Me.moveImage.Size = New System.Drawing.Size(31, 27)
        Me.moveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moveImage.TabIndex = 400
        Me.moveImage.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.LightGray
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Black
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(580, 27)
        Me.lblHeader.TabIndex = 399
        Me.lblHeader.Text = "SET POTS TRACKS / RACES"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDate
        '
        Me.btnDate.BackColor = System.Drawing.Color.LightGray
        Me.btnDate.FlatAppearance.BorderSize = 0
        Me.btnDate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDate.ForeColor = System.Drawing.Color.Black
        Me.btnDate.Location = New System.Drawing.Point(518, 84)
        Me.btnDate.Name = "btnDate"
        Me.btnDate.Size = New System.Drawing.Size(77, 150)
        Me.btnDate.TabIndex = 401
        Me.btnDate.Text = "DATE"
        Me.btnDate.UseVisualStyleBackColor = False
        '
        'btnPut
        '
        Me.btnPut.BackColor = System.Drawing.Color.LightGray
        Me.btnPut.FlatAppearance.BorderSize = 0
        Me.btnPut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnPut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPut.ForeColor = System.Drawing.Color.Black
        Me.btnPut.Location = New System.Drawing.Point(518, 240)
        Me.btnPut.Name = "btnPut"
        Me.btnPut.Size = New System.Drawing.Size(77, 176)
        Me.btnPut.TabIndex = 402
        Me.btnPut.Text = "PUT"
        Me.btnPut.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(14, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(581, 31)
        Me.Label1.TabIndex = 403
        Me.Label1.Text = "SET DATE  -  SET TID  -  SET RACES  -  DRAG TID TO RACES"
        '
        'SetPots
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(607, 431)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPut)
        Me.Controls.Add(Me.btnDate)
        Me.Controls.Add(Me.moveImage)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lstTracks)
        Me.Controls.Add(Me.dGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SetPots"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.dGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dGrid As System.Windows.Forms.DataGridView
    Friend WithEvents lstTracks As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents moveImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents btnDate As System.Windows.Forms.Button
    Friend WithEvents btnPut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
