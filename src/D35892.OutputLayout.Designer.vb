Partial Class D35892
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.CheckPGSTATB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATB1.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATB1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPGSTATB1.Location = New System.Drawing.Point(1010, 220)
        Me.CheckPGSTATB1.Name = "CheckPGSTATB1"
        Me.CheckPGSTATB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATB1.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATB1.TabIndex = 14
        Me.CheckPGSTATB1.Text = "Buck3 PG = 0"
        Me.CheckPGSTATB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATB1, "State of the Buck 1 PGOOD bit")
        Me.CheckPGSTATB1.UseVisualStyleBackColor = False
        '
        'CheckPGSTATB3
        '
        Me.CheckPGSTATB3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATB3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckPGSTATB3.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATB3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckPGSTATB3.Location = New System.Drawing.Point(1010, 280)
        Me.CheckPGSTATB3.Name = "CheckPGSTATB3"
        Me.CheckPGSTATB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATB3.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATB3.TabIndex = 13
        Me.CheckPGSTATB3.Text = "Buck1 PG = 0"
        Me.CheckPGSTATB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATB3, "State of the Buck 3 PGOOD bit")
        Me.CheckPGSTATB3.UseVisualStyleBackColor = False
        '
        'CheckPGSTATLDO4
        '
        Me.CheckPGSTATLDO4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATLDO4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATLDO4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATLDO4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckPGSTATLDO4.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATLDO4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckPGSTATLDO4.Location = New System.Drawing.Point(1010, 100)
        Me.CheckPGSTATLDO4.Name = "CheckPGSTATLDO4"
        Me.CheckPGSTATLDO4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATLDO4.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATLDO4.TabIndex = 12
        Me.CheckPGSTATLDO4.Text = "LDO4 PG = 0"
        Me.CheckPGSTATLDO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATLDO4, "State of the LDO4 PGOOD bit")
        Me.CheckPGSTATLDO4.UseVisualStyleBackColor = False
        '
        'CommandAdvanced
        '
        Me.CommandAdvanced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CommandAdvanced.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandAdvanced.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandAdvanced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandAdvanced.Location = New System.Drawing.Point(930, 375)
        Me.CommandAdvanced.Name = "CommandAdvanced"
        Me.CommandAdvanced.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandAdvanced.Size = New System.Drawing.Size(132, 42)
        Me.CommandAdvanced.TabIndex = 257
        Me.CommandAdvanced.Text = "Advanced Settings"
        Me.ToolTip1.SetToolTip(Me.CommandAdvanced, "Calls up the Advanced Settings form, to manage bits ")
        Me.CommandAdvanced.UseVisualStyleBackColor = False
        '
        'Buck1NORMSetBox
        '
        Me.Buck1NORMSetBox.AcceptsReturn = True
        Me.Buck1NORMSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck1NORMSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1NORMSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1NORMSetBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1NORMSetBox.Location = New System.Drawing.Point(31, 57)
        Me.Buck1NORMSetBox.MaxLength = 0
        Me.Buck1NORMSetBox.Name = "Buck1NORMSetBox"
        Me.Buck1NORMSetBox.ReadOnly = True
        Me.Buck1NORMSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1NORMSetBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck1NORMSetBox.TabIndex = 114
        Me.Buck1NORMSetBox.TabStop = False
        Me.Buck1NORMSetBox.Text = "1.20"
        Me.Buck1NORMSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck1NORMSetBox, "Buck 1 Normal mode set output voltage")
        '
        'Buck1NORMVrefBox
        '
        Me.Buck1NORMVrefBox.AcceptsReturn = True
        Me.Buck1NORMVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck1NORMVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1NORMVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1NORMVrefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1NORMVrefBox.Location = New System.Drawing.Point(31, 124)
        Me.Buck1NORMVrefBox.MaxLength = 0
        Me.Buck1NORMVrefBox.Name = "Buck1NORMVrefBox"
        Me.Buck1NORMVrefBox.ReadOnly = True
        Me.Buck1NORMVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1NORMVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.Buck1NORMVrefBox.TabIndex = 113
        Me.Buck1NORMVrefBox.TabStop = False
        Me.Buck1NORMVrefBox.Text = "675"
        Me.Buck1NORMVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck1NORMVrefBox, "Buck1 Normal FeedBack Voltage Setting.")
        '
        'Buck1STBYVrefBox
        '
        Me.Buck1STBYVrefBox.AcceptsReturn = True
        Me.Buck1STBYVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck1STBYVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1STBYVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1STBYVrefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1STBYVrefBox.Location = New System.Drawing.Point(2, 124)
        Me.Buck1STBYVrefBox.MaxLength = 0
        Me.Buck1STBYVrefBox.Name = "Buck1STBYVrefBox"
        Me.Buck1STBYVrefBox.ReadOnly = True
        Me.Buck1STBYVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1STBYVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.Buck1STBYVrefBox.TabIndex = 121
        Me.Buck1STBYVrefBox.TabStop = False
        Me.Buck1STBYVrefBox.Text = "675"
        Me.Buck1STBYVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck1STBYVrefBox, "Buck1 Standby FeedBack Voltage Setting.")
        '
        'Buck1STBYSetBox
        '
        Me.Buck1STBYSetBox.AcceptsReturn = True
        Me.Buck1STBYSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck1STBYSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1STBYSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1STBYSetBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1STBYSetBox.Location = New System.Drawing.Point(2, 57)
        Me.Buck1STBYSetBox.MaxLength = 0
        Me.Buck1STBYSetBox.Name = "Buck1STBYSetBox"
        Me.Buck1STBYSetBox.ReadOnly = True
        Me.Buck1STBYSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1STBYSetBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck1STBYSetBox.TabIndex = 120
        Me.Buck1STBYSetBox.TabStop = False
        Me.Buck1STBYSetBox.Text = "1.20"
        Me.Buck1STBYSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck1STBYSetBox, "Buck 1 Standby set output voltage.")
        '
        'Buck2NORMSetBox
        '
        Me.Buck2NORMSetBox.AcceptsReturn = True
        Me.Buck2NORMSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck2NORMSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2NORMSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2NORMSetBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2NORMSetBox.Location = New System.Drawing.Point(31, 57)
        Me.Buck2NORMSetBox.MaxLength = 0
        Me.Buck2NORMSetBox.Name = "Buck2NORMSetBox"
        Me.Buck2NORMSetBox.ReadOnly = True
        Me.Buck2NORMSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2NORMSetBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck2NORMSetBox.TabIndex = 114
        Me.Buck2NORMSetBox.TabStop = False
        Me.Buck2NORMSetBox.Text = "1.20"
        Me.Buck2NORMSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck2NORMSetBox, "Selected Buck1 Output Voltage.")
        '
        'Buck2NORMVrefBox
        '
        Me.Buck2NORMVrefBox.AcceptsReturn = True
        Me.Buck2NORMVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck2NORMVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2NORMVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2NORMVrefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2NORMVrefBox.Location = New System.Drawing.Point(31, 124)
        Me.Buck2NORMVrefBox.MaxLength = 0
        Me.Buck2NORMVrefBox.Name = "Buck2NORMVrefBox"
        Me.Buck2NORMVrefBox.ReadOnly = True
        Me.Buck2NORMVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2NORMVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.Buck2NORMVrefBox.TabIndex = 113
        Me.Buck2NORMVrefBox.TabStop = False
        Me.Buck2NORMVrefBox.Text = "675"
        Me.Buck2NORMVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck2NORMVrefBox, "Buck1 FeedBack Voltage Setting.")
        '
        'Buck2STBYVrefBox
        '
        Me.Buck2STBYVrefBox.AcceptsReturn = True
        Me.Buck2STBYVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck2STBYVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2STBYVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2STBYVrefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2STBYVrefBox.Location = New System.Drawing.Point(2, 124)
        Me.Buck2STBYVrefBox.MaxLength = 0
        Me.Buck2STBYVrefBox.Name = "Buck2STBYVrefBox"
        Me.Buck2STBYVrefBox.ReadOnly = True
        Me.Buck2STBYVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2STBYVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.Buck2STBYVrefBox.TabIndex = 121
        Me.Buck2STBYVrefBox.TabStop = False
        Me.Buck2STBYVrefBox.Text = "675"
        Me.Buck2STBYVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck2STBYVrefBox, "Buck 2 Standby feedBack voltage setting.")
        '
        'Buck2STBYSetBox
        '
        Me.Buck2STBYSetBox.AcceptsReturn = True
        Me.Buck2STBYSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck2STBYSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2STBYSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2STBYSetBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2STBYSetBox.Location = New System.Drawing.Point(2, 57)
        Me.Buck2STBYSetBox.MaxLength = 0
        Me.Buck2STBYSetBox.Name = "Buck2STBYSetBox"
        Me.Buck2STBYSetBox.ReadOnly = True
        Me.Buck2STBYSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2STBYSetBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck2STBYSetBox.TabIndex = 120
        Me.Buck2STBYSetBox.TabStop = False
        Me.Buck2STBYSetBox.Text = "1.20"
        Me.Buck2STBYSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck2STBYSetBox, "Buck 2 Normal set output voltage.")
        '
        'Buck3NORMSetBox
        '
        Me.Buck3NORMSetBox.AcceptsReturn = True
        Me.Buck3NORMSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck3NORMSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3NORMSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3NORMSetBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3NORMSetBox.Location = New System.Drawing.Point(31, 57)
        Me.Buck3NORMSetBox.MaxLength = 0
        Me.Buck3NORMSetBox.Name = "Buck3NORMSetBox"
        Me.Buck3NORMSetBox.ReadOnly = True
        Me.Buck3NORMSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3NORMSetBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck3NORMSetBox.TabIndex = 114
        Me.Buck3NORMSetBox.TabStop = False
        Me.Buck3NORMSetBox.Text = "1.20"
        Me.Buck3NORMSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck3NORMSetBox, "Buck 3 Normal set output voltage.")
        '
        'Buck3NORMVrefBox
        '
        Me.Buck3NORMVrefBox.AcceptsReturn = True
        Me.Buck3NORMVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck3NORMVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3NORMVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3NORMVrefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3NORMVrefBox.Location = New System.Drawing.Point(31, 124)
        Me.Buck3NORMVrefBox.MaxLength = 0
        Me.Buck3NORMVrefBox.Name = "Buck3NORMVrefBox"
        Me.Buck3NORMVrefBox.ReadOnly = True
        Me.Buck3NORMVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3NORMVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.Buck3NORMVrefBox.TabIndex = 113
        Me.Buck3NORMVrefBox.TabStop = False
        Me.Buck3NORMVrefBox.Text = "675"
        Me.Buck3NORMVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck3NORMVrefBox, "Buck 3 Normal feedBack voltage setting.")
        '
        'Buck3STBYVrefBox
        '
        Me.Buck3STBYVrefBox.AcceptsReturn = True
        Me.Buck3STBYVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck3STBYVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3STBYVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3STBYVrefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3STBYVrefBox.Location = New System.Drawing.Point(2, 124)
        Me.Buck3STBYVrefBox.MaxLength = 0
        Me.Buck3STBYVrefBox.Name = "Buck3STBYVrefBox"
        Me.Buck3STBYVrefBox.ReadOnly = True
        Me.Buck3STBYVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3STBYVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.Buck3STBYVrefBox.TabIndex = 121
        Me.Buck3STBYVrefBox.TabStop = False
        Me.Buck3STBYVrefBox.Text = "675"
        Me.Buck3STBYVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck3STBYVrefBox, "Buck 3 Stanby feedBack voltage setting.")
        '
        'Buck3STBYSetBox
        '
        Me.Buck3STBYSetBox.AcceptsReturn = True
        Me.Buck3STBYSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck3STBYSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3STBYSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3STBYSetBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3STBYSetBox.Location = New System.Drawing.Point(2, 57)
        Me.Buck3STBYSetBox.MaxLength = 0
        Me.Buck3STBYSetBox.Name = "Buck3STBYSetBox"
        Me.Buck3STBYSetBox.ReadOnly = True
        Me.Buck3STBYSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3STBYSetBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck3STBYSetBox.TabIndex = 120
        Me.Buck3STBYSetBox.TabStop = False
        Me.Buck3STBYSetBox.Text = "1.20"
        Me.Buck3STBYSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck3STBYSetBox, "Buck 3 Stanby set output voltage.")
        '
        'LDO2NORMSetBox
        '
        Me.LDO2NORMSetBox.AcceptsReturn = True
        Me.LDO2NORMSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2NORMSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO2NORMSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2NORMSetBox.ForeColor = System.Drawing.Color.Black
        Me.LDO2NORMSetBox.Location = New System.Drawing.Point(31, 57)
        Me.LDO2NORMSetBox.MaxLength = 0
        Me.LDO2NORMSetBox.Name = "LDO2NORMSetBox"
        Me.LDO2NORMSetBox.ReadOnly = True
        Me.LDO2NORMSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO2NORMSetBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO2NORMSetBox.TabIndex = 114
        Me.LDO2NORMSetBox.TabStop = False
        Me.LDO2NORMSetBox.Text = "1.20"
        Me.LDO2NORMSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO2NORMSetBox, "LDO2 Normal set output voltage.")
        '
        'LDO2NormVrefBox
        '
        Me.LDO2NormVrefBox.AcceptsReturn = True
        Me.LDO2NormVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2NormVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO2NormVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2NormVrefBox.ForeColor = System.Drawing.Color.Black
        Me.LDO2NormVrefBox.Location = New System.Drawing.Point(31, 124)
        Me.LDO2NormVrefBox.MaxLength = 0
        Me.LDO2NormVrefBox.Name = "LDO2NormVrefBox"
        Me.LDO2NormVrefBox.ReadOnly = True
        Me.LDO2NormVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO2NormVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.LDO2NormVrefBox.TabIndex = 113
        Me.LDO2NormVrefBox.TabStop = False
        Me.LDO2NormVrefBox.Text = "675"
        Me.LDO2NormVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LDO2NormVrefBox, "LDO2 feedBack voltage setting.")
        '
        'LDO2STBYVrefBox
        '
        Me.LDO2STBYVrefBox.AcceptsReturn = True
        Me.LDO2STBYVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2STBYVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO2STBYVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2STBYVrefBox.ForeColor = System.Drawing.Color.Black
        Me.LDO2STBYVrefBox.Location = New System.Drawing.Point(2, 124)
        Me.LDO2STBYVrefBox.MaxLength = 0
        Me.LDO2STBYVrefBox.Name = "LDO2STBYVrefBox"
        Me.LDO2STBYVrefBox.ReadOnly = True
        Me.LDO2STBYVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO2STBYVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.LDO2STBYVrefBox.TabIndex = 121
        Me.LDO2STBYVrefBox.TabStop = False
        Me.LDO2STBYVrefBox.Text = "675"
        Me.LDO2STBYVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LDO2STBYVrefBox, "LDO2 Standby feedback reference voltage")
        '
        'LDO2STBYSetBox
        '
        Me.LDO2STBYSetBox.AcceptsReturn = True
        Me.LDO2STBYSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2STBYSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO2STBYSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2STBYSetBox.ForeColor = System.Drawing.Color.Black
        Me.LDO2STBYSetBox.Location = New System.Drawing.Point(2, 57)
        Me.LDO2STBYSetBox.MaxLength = 0
        Me.LDO2STBYSetBox.Name = "LDO2STBYSetBox"
        Me.LDO2STBYSetBox.ReadOnly = True
        Me.LDO2STBYSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO2STBYSetBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO2STBYSetBox.TabIndex = 120
        Me.LDO2STBYSetBox.TabStop = False
        Me.LDO2STBYSetBox.Text = "1.20"
        Me.LDO2STBYSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO2STBYSetBox, "LDO2 Standby set output voltage.")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line1, Me.Line17, Me.Line15, Me.Line28, Me.Line31, Me.Line30, Me.Line29, Me.Line27, Me.Line26, Me.Line25, Me.Line24, Me.Line23, Me.Line22, Me.Line21, Me.Line13, Me.Line12, Me.Line6, Me.Line5, Me.Line20, Me.Line19, Me.Line18, Me.Line16, Me.Line10, Me.Line9, Me.Line11, Me.Line8, Me.Line7})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1119, 856)
        Me.ShapeContainer1.TabIndex = 256
        Me.ShapeContainer1.TabStop = False
        '
        'Line1
        '
        Me.Line1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.BorderWidth = 3
        Me.Line1.Name = "Line1"
        Me.Line1.X1 = 450
        Me.Line1.X2 = 450
        Me.Line1.Y1 = 70
        Me.Line1.Y2 = 680
        '
        'Line17
        '
        Me.Line17.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line17.BorderWidth = 3
        Me.Line17.Name = "Line17"
        Me.Line17.X1 = 10
        Me.Line17.X2 = 10
        Me.Line17.Y1 = 70
        Me.Line17.Y2 = 680
        '
        'Line15
        '
        Me.Line15.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line15.BorderWidth = 3
        Me.Line15.Name = "Line15"
        Me.Line15.X1 = 10
        Me.Line15.X2 = 890
        Me.Line15.Y1 = 70
        Me.Line15.Y2 = 70
        '
        'Line28
        '
        Me.Line28.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line28.Name = "Line28"
        Me.Line28.X1 = 890
        Me.Line28.X2 = 890
        Me.Line28.Y1 = 690
        Me.Line28.Y2 = 780
        '
        'Line31
        '
        Me.Line31.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line31.Name = "Line31"
        Me.Line31.X1 = 820
        Me.Line31.X2 = 820
        Me.Line31.Y1 = 690
        Me.Line31.Y2 = 780
        '
        'Line30
        '
        Me.Line30.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line30.Name = "Line30"
        Me.Line30.X1 = 10
        Me.Line30.X2 = 950
        Me.Line30.Y1 = 750
        Me.Line30.Y2 = 750
        '
        'Line29
        '
        Me.Line29.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line29.Name = "Line29"
        Me.Line29.X1 = 50
        Me.Line29.X2 = 50
        Me.Line29.Y1 = 690
        Me.Line29.Y2 = 780
        '
        'Line27
        '
        Me.Line27.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line27.Name = "Line27"
        Me.Line27.X1 = 750
        Me.Line27.X2 = 750
        Me.Line27.Y1 = 690
        Me.Line27.Y2 = 780
        '
        'Line26
        '
        Me.Line26.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line26.Name = "Line26"
        Me.Line26.X1 = 680
        Me.Line26.X2 = 680
        Me.Line26.Y1 = 690
        Me.Line26.Y2 = 780
        '
        'Line25
        '
        Me.Line25.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line25.Name = "Line25"
        Me.Line25.X1 = 610
        Me.Line25.X2 = 610
        Me.Line25.Y1 = 690
        Me.Line25.Y2 = 780
        '
        'Line24
        '
        Me.Line24.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line24.Name = "Line24"
        Me.Line24.X1 = 540
        Me.Line24.X2 = 540
        Me.Line24.Y1 = 690
        Me.Line24.Y2 = 780
        '
        'Line23
        '
        Me.Line23.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line23.Name = "Line23"
        Me.Line23.X1 = 470
        Me.Line23.X2 = 470
        Me.Line23.Y1 = 690
        Me.Line23.Y2 = 780
        '
        'Line22
        '
        Me.Line22.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line22.Name = "Line22"
        Me.Line22.X1 = 400
        Me.Line22.X2 = 400
        Me.Line22.Y1 = 690
        Me.Line22.Y2 = 780
        '
        'Line21
        '
        Me.Line21.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line21.Name = "Line21"
        Me.Line21.X1 = 330
        Me.Line21.X2 = 330
        Me.Line21.Y1 = 690
        Me.Line21.Y2 = 780
        '
        'Line13
        '
        Me.Line13.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Name = "Line13"
        Me.Line13.X1 = 260
        Me.Line13.X2 = 260
        Me.Line13.Y1 = 690
        Me.Line13.Y2 = 780
        '
        'Line12
        '
        Me.Line12.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Name = "Line12"
        Me.Line12.X1 = 190
        Me.Line12.X2 = 190
        Me.Line12.Y1 = 690
        Me.Line12.Y2 = 780
        '
        'Line6
        '
        Me.Line6.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Name = "Line6"
        Me.Line6.X1 = 120
        Me.Line6.X2 = 120
        Me.Line6.Y1 = 690
        Me.Line6.Y2 = 780
        '
        'Line5
        '
        Me.Line5.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Name = "Line5"
        Me.Line5.X1 = 10
        Me.Line5.X2 = 950
        Me.Line5.Y1 = 710
        Me.Line5.Y2 = 710
        '
        'Line20
        '
        Me.Line20.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line20.BorderWidth = 3
        Me.Line20.Name = "Line20"
        Me.Line20.X1 = 780
        Me.Line20.X2 = 780
        Me.Line20.Y1 = 70
        Me.Line20.Y2 = 680
        '
        'Line19
        '
        Me.Line19.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line19.BorderWidth = 3
        Me.Line19.Name = "Line19"
        Me.Line19.X1 = 670
        Me.Line19.X2 = 670
        Me.Line19.Y1 = 70
        Me.Line19.Y2 = 680
        '
        'Line18
        '
        Me.Line18.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line18.BorderWidth = 3
        Me.Line18.Name = "Line18"
        Me.Line18.X1 = 560
        Me.Line18.X2 = 560
        Me.Line18.Y1 = 70
        Me.Line18.Y2 = 680
        '
        'Line16
        '
        Me.Line16.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line16.BorderWidth = 3
        Me.Line16.Name = "Line16"
        Me.Line16.X1 = 340
        Me.Line16.X2 = 340
        Me.Line16.Y1 = 70
        Me.Line16.Y2 = 680
        '
        'Line10
        '
        Me.Line10.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line10.BorderWidth = 3
        Me.Line10.Name = "Line10"
        Me.Line10.X1 = 230
        Me.Line10.X2 = 230
        Me.Line10.Y1 = 70
        Me.Line10.Y2 = 680
        '
        'Line9
        '
        Me.Line9.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line9.BorderWidth = 3
        Me.Line9.Name = "Line9"
        Me.Line9.X1 = 120
        Me.Line9.X2 = 120
        Me.Line9.Y1 = 70
        Me.Line9.Y2 = 680
        '
        'Line11
        '
        Me.Line11.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line11.BorderWidth = 3
        Me.Line11.Name = "Line11"
        Me.Line11.X1 = 890
        Me.Line11.X2 = 890
        Me.Line11.Y1 = 70
        Me.Line11.Y2 = 680
        '
        'Line8
        '
        Me.Line8.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line8.BorderWidth = 3
        Me.Line8.Name = "Line8"
        Me.Line8.X1 = 10
        Me.Line8.X2 = 890
        Me.Line8.Y1 = 680
        Me.Line8.Y2 = 680
        '
        'Line7
        '
        Me.Line7.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line7.BorderWidth = 3
        Me.Line7.Name = "Line7"
        Me.Line7.X1 = 10
        Me.Line7.X2 = 10
        Me.Line7.Y1 = 70
        Me.Line7.Y2 = 680
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Controls.Add(Me.OptShutdownStoreNone)
        Me.Frame2.Controls.Add(Me.OptShutdownStoreCurrent)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(630, 784)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(161, 72)
        Me.Frame2.TabIndex = 254
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Shutdown"
        '
        'OptShutdownStoreNone
        '
        Me.OptShutdownStoreNone.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptShutdownStoreNone.Checked = True
        Me.OptShutdownStoreNone.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptShutdownStoreNone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptShutdownStoreNone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptShutdownStoreNone.Location = New System.Drawing.Point(6, 44)
        Me.OptShutdownStoreNone.Name = "OptShutdownStoreNone"
        Me.OptShutdownStoreNone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptShutdownStoreNone.Size = New System.Drawing.Size(141, 25)
        Me.OptShutdownStoreNone.TabIndex = 258
        Me.OptShutdownStoreNone.TabStop = True
        Me.OptShutdownStoreNone.Text = "Store None"
        Me.OptShutdownStoreNone.UseVisualStyleBackColor = False
        '
        'OptShutdownStoreCurrent
        '
        Me.OptShutdownStoreCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptShutdownStoreCurrent.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptShutdownStoreCurrent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptShutdownStoreCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptShutdownStoreCurrent.Location = New System.Drawing.Point(6, 24)
        Me.OptShutdownStoreCurrent.Name = "OptShutdownStoreCurrent"
        Me.OptShutdownStoreCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptShutdownStoreCurrent.Size = New System.Drawing.Size(151, 25)
        Me.OptShutdownStoreCurrent.TabIndex = 257
        Me.OptShutdownStoreCurrent.Text = "Store Current"
        Me.OptShutdownStoreCurrent.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.OptStartupLoadDefault)
        Me.Frame1.Controls.Add(Me.OptStartupLoadStored)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(450, 784)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(161, 72)
        Me.Frame1.TabIndex = 253
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Startup"
        '
        'OptStartupLoadDefault
        '
        Me.OptStartupLoadDefault.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptStartupLoadDefault.Checked = True
        Me.OptStartupLoadDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptStartupLoadDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptStartupLoadDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptStartupLoadDefault.Location = New System.Drawing.Point(6, 44)
        Me.OptStartupLoadDefault.Name = "OptStartupLoadDefault"
        Me.OptStartupLoadDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptStartupLoadDefault.Size = New System.Drawing.Size(141, 25)
        Me.OptStartupLoadDefault.TabIndex = 256
        Me.OptStartupLoadDefault.TabStop = True
        Me.OptStartupLoadDefault.Text = "Load Default"
        Me.OptStartupLoadDefault.UseVisualStyleBackColor = False
        '
        'OptStartupLoadStored
        '
        Me.OptStartupLoadStored.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptStartupLoadStored.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptStartupLoadStored.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptStartupLoadStored.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptStartupLoadStored.Location = New System.Drawing.Point(6, 24)
        Me.OptStartupLoadStored.Name = "OptStartupLoadStored"
        Me.OptStartupLoadStored.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptStartupLoadStored.Size = New System.Drawing.Size(141, 25)
        Me.OptStartupLoadStored.TabIndex = 255
        Me.OptStartupLoadStored.Text = "Load Stored"
        Me.OptStartupLoadStored.UseVisualStyleBackColor = False
        '
        'FrameLDO2Go
        '
        Me.FrameLDO2Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrameLDO2Go.Controls.Add(Me.OptLDO2Stby)
        Me.FrameLDO2Go.Controls.Add(Me.OptLDO2Norm)
        Me.FrameLDO2Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameLDO2Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameLDO2Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameLDO2Go.Location = New System.Drawing.Point(570, 392)
        Me.FrameLDO2Go.Name = "FrameLDO2Go"
        Me.FrameLDO2Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameLDO2Go.Size = New System.Drawing.Size(60, 50)
        Me.FrameLDO2Go.TabIndex = 246
        '
        'OptLDO2Stby
        '
        Me.OptLDO2Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptLDO2Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptLDO2Stby.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptLDO2Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptLDO2Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptLDO2Stby.Name = "OptLDO2Stby"
        Me.OptLDO2Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptLDO2Stby.Size = New System.Drawing.Size(58, 25)
        Me.OptLDO2Stby.TabIndex = 248
        Me.OptLDO2Stby.TabStop = True
        Me.OptLDO2Stby.Text = "Stby"
        Me.OptLDO2Stby.UseVisualStyleBackColor = False
        '
        'OptLDO2Norm
        '
        Me.OptLDO2Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptLDO2Norm.Checked = True
        Me.OptLDO2Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptLDO2Norm.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptLDO2Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptLDO2Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptLDO2Norm.Name = "OptLDO2Norm"
        Me.OptLDO2Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptLDO2Norm.Size = New System.Drawing.Size(63, 25)
        Me.OptLDO2Norm.TabIndex = 247
        Me.OptLDO2Norm.TabStop = True
        Me.OptLDO2Norm.Text = "Norm"
        Me.OptLDO2Norm.UseVisualStyleBackColor = False
        '
        'CommandLDO2Go
        '
        Me.CommandLDO2Go.BackColor = System.Drawing.SystemColors.Control
        Me.CommandLDO2Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandLDO2Go.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLDO2Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandLDO2Go.Location = New System.Drawing.Point(630, 398)
        Me.CommandLDO2Go.Name = "CommandLDO2Go"
        Me.CommandLDO2Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandLDO2Go.Size = New System.Drawing.Size(38, 31)
        Me.CommandLDO2Go.TabIndex = 245
        Me.CommandLDO2Go.Text = "Go"
        Me.CommandLDO2Go.UseVisualStyleBackColor = False
        '
        'FrameBuck3Go
        '
        Me.FrameBuck3Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrameBuck3Go.Controls.Add(Me.OptBuck3Stby)
        Me.FrameBuck3Go.Controls.Add(Me.OptBuck3Norm)
        Me.FrameBuck3Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameBuck3Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameBuck3Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameBuck3Go.Location = New System.Drawing.Point(240, 392)
        Me.FrameBuck3Go.Name = "FrameBuck3Go"
        Me.FrameBuck3Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameBuck3Go.Size = New System.Drawing.Size(60, 50)
        Me.FrameBuck3Go.TabIndex = 242
        '
        'OptBuck3Stby
        '
        Me.OptBuck3Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck3Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck3Stby.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck3Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck3Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck3Stby.Name = "OptBuck3Stby"
        Me.OptBuck3Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck3Stby.Size = New System.Drawing.Size(58, 25)
        Me.OptBuck3Stby.TabIndex = 244
        Me.OptBuck3Stby.TabStop = True
        Me.OptBuck3Stby.Text = "Stby"
        Me.OptBuck3Stby.UseVisualStyleBackColor = False
        '
        'OptBuck3Norm
        '
        Me.OptBuck3Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck3Norm.Checked = True
        Me.OptBuck3Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck3Norm.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck3Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck3Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck3Norm.Name = "OptBuck3Norm"
        Me.OptBuck3Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck3Norm.Size = New System.Drawing.Size(63, 25)
        Me.OptBuck3Norm.TabIndex = 243
        Me.OptBuck3Norm.TabStop = True
        Me.OptBuck3Norm.Text = "Norm"
        Me.OptBuck3Norm.UseVisualStyleBackColor = False
        '
        'CommandBuck3Go
        '
        Me.CommandBuck3Go.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBuck3Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBuck3Go.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandBuck3Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBuck3Go.Location = New System.Drawing.Point(300, 398)
        Me.CommandBuck3Go.Name = "CommandBuck3Go"
        Me.CommandBuck3Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBuck3Go.Size = New System.Drawing.Size(38, 31)
        Me.CommandBuck3Go.TabIndex = 241
        Me.CommandBuck3Go.Text = "Go"
        Me.CommandBuck3Go.UseVisualStyleBackColor = False
        '
        'FrameBuck2Go
        '
        Me.FrameBuck2Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrameBuck2Go.Controls.Add(Me.OptBuck2Stby)
        Me.FrameBuck2Go.Controls.Add(Me.OptBuck2Norm)
        Me.FrameBuck2Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameBuck2Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameBuck2Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameBuck2Go.Location = New System.Drawing.Point(130, 392)
        Me.FrameBuck2Go.Name = "FrameBuck2Go"
        Me.FrameBuck2Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameBuck2Go.Size = New System.Drawing.Size(60, 50)
        Me.FrameBuck2Go.TabIndex = 238
        '
        'OptBuck2Stby
        '
        Me.OptBuck2Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck2Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck2Stby.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck2Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck2Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck2Stby.Name = "OptBuck2Stby"
        Me.OptBuck2Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck2Stby.Size = New System.Drawing.Size(58, 25)
        Me.OptBuck2Stby.TabIndex = 240
        Me.OptBuck2Stby.TabStop = True
        Me.OptBuck2Stby.Text = "Stby"
        Me.OptBuck2Stby.UseVisualStyleBackColor = False
        '
        'OptBuck2Norm
        '
        Me.OptBuck2Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck2Norm.Checked = True
        Me.OptBuck2Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck2Norm.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck2Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck2Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck2Norm.Name = "OptBuck2Norm"
        Me.OptBuck2Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck2Norm.Size = New System.Drawing.Size(63, 25)
        Me.OptBuck2Norm.TabIndex = 239
        Me.OptBuck2Norm.TabStop = True
        Me.OptBuck2Norm.Text = "Norm"
        Me.OptBuck2Norm.UseVisualStyleBackColor = False
        '
        'CommandBuck2Go
        '
        Me.CommandBuck2Go.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBuck2Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBuck2Go.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandBuck2Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBuck2Go.Location = New System.Drawing.Point(190, 398)
        Me.CommandBuck2Go.Name = "CommandBuck2Go"
        Me.CommandBuck2Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBuck2Go.Size = New System.Drawing.Size(38, 31)
        Me.CommandBuck2Go.TabIndex = 237
        Me.CommandBuck2Go.Text = "Go"
        Me.CommandBuck2Go.UseVisualStyleBackColor = False
        '
        'CommandBuck1Go
        '
        Me.CommandBuck1Go.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBuck1Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBuck1Go.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandBuck1Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBuck1Go.Location = New System.Drawing.Point(80, 400)
        Me.CommandBuck1Go.Name = "CommandBuck1Go"
        Me.CommandBuck1Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBuck1Go.Size = New System.Drawing.Size(38, 31)
        Me.CommandBuck1Go.TabIndex = 236
        Me.CommandBuck1Go.Text = "Go"
        Me.CommandBuck1Go.UseVisualStyleBackColor = False
        '
        'frameBuck1Go
        '
        Me.frameBuck1Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frameBuck1Go.Controls.Add(Me.OptBuck1Norm)
        Me.frameBuck1Go.Controls.Add(Me.OptBuck1Stby)
        Me.frameBuck1Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.frameBuck1Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameBuck1Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameBuck1Go.Location = New System.Drawing.Point(20, 392)
        Me.frameBuck1Go.Name = "frameBuck1Go"
        Me.frameBuck1Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameBuck1Go.Size = New System.Drawing.Size(60, 50)
        Me.frameBuck1Go.TabIndex = 233
        '
        'OptBuck1Norm
        '
        Me.OptBuck1Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck1Norm.Checked = True
        Me.OptBuck1Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck1Norm.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck1Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck1Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck1Norm.Name = "OptBuck1Norm"
        Me.OptBuck1Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck1Norm.Size = New System.Drawing.Size(63, 25)
        Me.OptBuck1Norm.TabIndex = 235
        Me.OptBuck1Norm.TabStop = True
        Me.OptBuck1Norm.Text = "Norm"
        Me.OptBuck1Norm.UseVisualStyleBackColor = False
        '
        'OptBuck1Stby
        '
        Me.OptBuck1Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck1Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck1Stby.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck1Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck1Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck1Stby.Name = "OptBuck1Stby"
        Me.OptBuck1Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck1Stby.Size = New System.Drawing.Size(58, 23)
        Me.OptBuck1Stby.TabIndex = 234
        Me.OptBuck1Stby.Text = "Stby"
        Me.OptBuck1Stby.UseVisualStyleBackColor = False
        '
        'ComboBoxBuck3Phase
        '
        Me.ComboBoxBuck3Phase.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck3Phase.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck3Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck3Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck3Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck3Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboBoxBuck3Phase.Location = New System.Drawing.Point(245, 650)
        Me.ComboBoxBuck3Phase.Name = "ComboBoxBuck3Phase"
        Me.ComboBoxBuck3Phase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck3Phase.Size = New System.Drawing.Size(81, 24)
        Me.ComboBoxBuck3Phase.TabIndex = 231
        '
        'ComboBoxBuck3Freq
        '
        Me.ComboBoxBuck3Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck3Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck3Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck3Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck3Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck3Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck3Freq.Location = New System.Drawing.Point(240, 600)
        Me.ComboBoxBuck3Freq.Name = "ComboBoxBuck3Freq"
        Me.ComboBoxBuck3Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck3Freq.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxBuck3Freq.TabIndex = 229
        '
        'ComboBoxBuck2Phase
        '
        Me.ComboBoxBuck2Phase.BackColor = System.Drawing.SystemColors.Window
    End Sub

End Class
