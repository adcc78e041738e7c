Partial Class D35892
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Label9.Location = New System.Drawing.Point(1020, 80)
        Label9.Name = "Label9"
        Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label9.Size = New System.Drawing.Size(80, 21)
        Label9.TabIndex = 27
        Label9.Text = "PGSTAT"
        Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        RegulatorLabelLDO2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RegulatorLabelLDO2.Cursor = System.Windows.Forms.Cursors.Default
        RegulatorLabelLDO2.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegulatorLabelLDO2.ForeColor = System.Drawing.SystemColors.ControlText
        RegulatorLabelLDO2.Location = New System.Drawing.Point(583, 90)
        RegulatorLabelLDO2.Name = "RegulatorLabelLDO2"
        RegulatorLabelLDO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        RegulatorLabelLDO2.Size = New System.Drawing.Size(61, 21)
        RegulatorLabelLDO2.TabIndex = 25
        RegulatorLabelLDO2.Text = "LDO2"
        RegulatorLabelLDO2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        RegulatorLabelLDO1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RegulatorLabelLDO1.Cursor = System.Windows.Forms.Cursors.Default
        RegulatorLabelLDO1.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegulatorLabelLDO1.ForeColor = System.Drawing.SystemColors.ControlText
        RegulatorLabelLDO1.Location = New System.Drawing.Point(470, 90)
        RegulatorLabelLDO1.Name = "RegulatorLabelLDO1"
        RegulatorLabelLDO1.RightToLeft = System.Windows.Forms.RightToLeft.No
        RegulatorLabelLDO1.Size = New System.Drawing.Size(71, 21)
        RegulatorLabelLDO1.TabIndex = 23
        RegulatorLabelLDO1.Text = "LDO1"
        RegulatorLabelLDO1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        InterruptFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        InterruptFlag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InterruptFlag.Cursor = System.Windows.Forms.Cursors.Default
        InterruptFlag.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InterruptFlag.ForeColor = System.Drawing.SystemColors.ControlText
        InterruptFlag.Location = New System.Drawing.Point(790, 10)
        InterruptFlag.Name = "InterruptFlag"
        InterruptFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
        InterruptFlag.Size = New System.Drawing.Size(102, 42)
        InterruptFlag.TabIndex = 11
        InterruptFlag.Text = "No Interrupt Pending"
        InterruptFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        RegulatorLabelB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RegulatorLabelB3.Cursor = System.Windows.Forms.Cursors.Default
        RegulatorLabelB3.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegulatorLabelB3.ForeColor = System.Drawing.SystemColors.ControlText
        RegulatorLabelB3.Location = New System.Drawing.Point(253, 90)
        RegulatorLabelB3.Name = "RegulatorLabelB3"
        RegulatorLabelB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        RegulatorLabelB3.Size = New System.Drawing.Size(64, 21)
        RegulatorLabelB3.TabIndex = 9
        RegulatorLabelB3.Text = "Buck3"
        RegulatorLabelB3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Label15.Location = New System.Drawing.Point(256, 20)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(535, 21)
        Label15.TabIndex = 7
        Label15.Text = "VIEW OBDEREN3589/OBDEREN3589-1/OBDEREN3589-2 PRODUCT PAGE"
        RegulatorLabelB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RegulatorLabelB2.Cursor = System.Windows.Forms.Cursors.Default
        RegulatorLabelB2.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegulatorLabelB2.ForeColor = System.Drawing.SystemColors.ControlText
        RegulatorLabelB2.Location = New System.Drawing.Point(142, 90)
        RegulatorLabelB2.Name = "RegulatorLabelB2"
        RegulatorLabelB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        RegulatorLabelB2.Size = New System.Drawing.Size(67, 21)
        RegulatorLabelB2.TabIndex = 5
        RegulatorLabelB2.Text = "Buck2"
        RegulatorLabelB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        RegulatorLabelBB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RegulatorLabelBB.Cursor = System.Windows.Forms.Cursors.Default
        RegulatorLabelBB.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegulatorLabelBB.ForeColor = System.Drawing.SystemColors.ControlText
        RegulatorLabelBB.Location = New System.Drawing.Point(356, 72)
        RegulatorLabelBB.Name = "RegulatorLabelBB"
        RegulatorLabelBB.RightToLeft = System.Windows.Forms.RightToLeft.No
        RegulatorLabelBB.Size = New System.Drawing.Size(78, 41)
        RegulatorLabelBB.TabIndex = 21
        RegulatorLabelBB.Text = "Buck Boost"
        RegulatorLabelBB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ModeTextBox.AcceptsReturn = True
        ModeTextBox.BackColor = System.Drawing.SystemColors.Control
        ModeTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        ModeTextBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModeTextBox.ForeColor = System.Drawing.Color.Black
        ModeTextBox.Location = New System.Drawing.Point(960, 784)
        ModeTextBox.MaxLength = 13
        ModeTextBox.Name = "ModeTextBox"
        ModeTextBox.ReadOnly = True
        ModeTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        ModeTextBox.Size = New System.Drawing.Size(128, 22)
        ModeTextBox.TabIndex = 258
        ModeTextBox.TabStop = False
        ModeTextBox.Text = "Normal Mode"
        ModeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabControl1.Location = New System.Drawing.Point(14, 210)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(104, 181)
        TabControl1.TabIndex = 259
        TabPage1.Controls.Add(Buck1NORMSetBox)
        TabPage1.Controls.Add(Buck1NORMVrefBox)
        TabPage1.Controls.Add(Buck1NormDACslider)
        TabPage1.Controls.Add(B1NormVrefLabel)
        TabPage1.Controls.Add(B1NormNomLabel)
        TabPage1.Controls.Add(B1NormVLabel)
        TabPage1.Controls.Add(B1NormVrefVLabel)
        TabPage1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage1.Location = New System.Drawing.Point(4, 25)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(96, 152)
        TabPage1.TabIndex = 0
        TabPage1.Text = "NORM"
        TabPage1.UseVisualStyleBackColor = True
        Buck1NormDACslider.Cursor = System.Windows.Forms.Cursors.Default
        Buck1NormDACslider.LargeChange = 4
        Buck1NormDACslider.Location = New System.Drawing.Point(4, 7)
        Buck1NormDACslider.Maximum = 34
        Buck1NormDACslider.Name = "Buck1NormDACslider"
        Buck1NormDACslider.Size = New System.Drawing.Size(22, 141)
        Buck1NormDACslider.TabIndex = 112
        Buck1NormDACslider.TabStop = True
        Buck1NormDACslider.Value = 6
        B1NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        B1NormVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1NormVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1NormVrefLabel.Location = New System.Drawing.Point(29, 87)
        B1NormVrefLabel.Name = "B1NormVrefLabel"
        B1NormVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1NormVrefLabel.Size = New System.Drawing.Size(61, 31)
        B1NormVrefLabel.TabIndex = 118
        B1NormVrefLabel.Text = "Normal Vref"
        B1NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B1NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        B1NormNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1NormNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1NormNomLabel.Location = New System.Drawing.Point(26, 4)
        B1NormNomLabel.Name = "B1NormNomLabel"
        B1NormNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1NormNomLabel.Size = New System.Drawing.Size(71, 51)
        B1NormNomLabel.TabIndex = 117
        B1NormNomLabel.Text = "Normal Nominal Voltage"
        B1NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B1NormVLabel.BackColor = System.Drawing.SystemColors.Control
        B1NormVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1NormVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1NormVLabel.Location = New System.Drawing.Point(70, 57)
        B1NormVLabel.Name = "B1NormVLabel"
        B1NormVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1NormVLabel.Size = New System.Drawing.Size(21, 21)
        B1NormVLabel.TabIndex = 116
        B1NormVLabel.Text = "V"
        B1NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B1NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        B1NormVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1NormVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1NormVrefVLabel.Location = New System.Drawing.Point(68, 124)
        B1NormVrefVLabel.Name = "B1NormVrefVLabel"
        B1NormVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1NormVrefVLabel.Size = New System.Drawing.Size(31, 21)
        B1NormVrefVLabel.TabIndex = 115
        B1NormVrefVLabel.Text = "mV"
        B1NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabPage2.Controls.Add(Buck1STBYDACslider)
        TabPage2.Controls.Add(Buck1STBYVrefBox)
        TabPage2.Controls.Add(Buck1STBYSetBox)
        TabPage2.Controls.Add(B1STBYVrefVLabel)
        TabPage2.Controls.Add(B1STBYVLabel)
        TabPage2.Controls.Add(B1STBYNomLabel)
        TabPage2.Controls.Add(B1STBYVrefLabel)
        TabPage2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage2.Location = New System.Drawing.Point(4, 25)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(96, 152)
        TabPage2.TabIndex = 1
        TabPage2.Text = "STBY"
        TabPage2.UseVisualStyleBackColor = True
        Buck1STBYDACslider.Cursor = System.Windows.Forms.Cursors.Default
        Buck1STBYDACslider.LargeChange = 4
        Buck1STBYDACslider.Location = New System.Drawing.Point(72, 7)
        Buck1STBYDACslider.Maximum = 34
        Buck1STBYDACslider.Name = "Buck1STBYDACslider"
        Buck1STBYDACslider.Size = New System.Drawing.Size(22, 141)
        Buck1STBYDACslider.TabIndex = 122
        Buck1STBYDACslider.TabStop = True
        Buck1STBYDACslider.Value = 6
        B1STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        B1STBYVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1STBYVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1STBYVrefVLabel.Location = New System.Drawing.Point(41, 124)
        B1STBYVrefVLabel.Name = "B1STBYVrefVLabel"
        B1STBYVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1STBYVrefVLabel.Size = New System.Drawing.Size(31, 21)
        B1STBYVrefVLabel.TabIndex = 126
        B1STBYVrefVLabel.Text = "mV"
        B1STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B1STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        B1STBYVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1STBYVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1STBYVLabel.Location = New System.Drawing.Point(41, 57)
        B1STBYVLabel.Name = "B1STBYVLabel"
        B1STBYVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1STBYVLabel.Size = New System.Drawing.Size(21, 21)
        B1STBYVLabel.TabIndex = 125
        B1STBYVLabel.Text = "V"
        B1STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B1STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        B1STBYNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1STBYNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1STBYNomLabel.Location = New System.Drawing.Point(-3, 7)
        B1STBYNomLabel.Name = "B1STBYNomLabel"
        B1STBYNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        B1STBYNomLabel.TabIndex = 124
        B1STBYNomLabel.Text = "Standby Nominal Voltage"
        B1STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B1STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        B1STBYVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        B1STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B1STBYVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B1STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        B1STBYVrefLabel.Name = "B1STBYVrefLabel"
        B1STBYVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B1STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        B1STBYVrefLabel.TabIndex = 123
        B1STBYVrefLabel.Text = "Standby Vref"
        B1STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabControl2.Controls.Add(TabPage3)
        TabControl2.Controls.Add(TabPage4)
        TabControl2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabControl2.Location = New System.Drawing.Point(124, 210)
        TabControl2.Name = "TabControl2"
        TabControl2.SelectedIndex = 0
        TabControl2.Size = New System.Drawing.Size(104, 181)
        TabControl2.TabIndex = 260
        TabPage3.Controls.Add(Buck2NORMSetBox)
        TabPage3.Controls.Add(Buck2NORMVrefBox)
        TabPage3.Controls.Add(Buck2NormDACslider)
        TabPage3.Controls.Add(B2NormVrefLabel)
        TabPage3.Controls.Add(B2NormNomLabel)
        TabPage3.Controls.Add(B2NormVLabel)
        TabPage3.Controls.Add(B2NormVrefVLabel)
        TabPage3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage3.Location = New System.Drawing.Point(4, 25)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New System.Windows.Forms.Padding(3)
        TabPage3.Size = New System.Drawing.Size(96, 152)
        TabPage3.TabIndex = 0
        TabPage3.Text = "NORM"
        TabPage3.UseVisualStyleBackColor = True
        Buck2NormDACslider.Cursor = System.Windows.Forms.Cursors.Default
        Buck2NormDACslider.LargeChange = 4
        Buck2NormDACslider.Location = New System.Drawing.Point(4, 7)
        Buck2NormDACslider.Maximum = 34
        Buck2NormDACslider.Name = "Buck2NormDACslider"
        Buck2NormDACslider.Size = New System.Drawing.Size(22, 141)
        Buck2NormDACslider.TabIndex = 112
        Buck2NormDACslider.TabStop = True
        Buck2NormDACslider.Value = 6
        B2NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        B2NormVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2NormVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2NormVrefLabel.Location = New System.Drawing.Point(29, 87)
        B2NormVrefLabel.Name = "B2NormVrefLabel"
        B2NormVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2NormVrefLabel.Size = New System.Drawing.Size(61, 31)
        B2NormVrefLabel.TabIndex = 118
        B2NormVrefLabel.Text = "Normal Vref"
        B2NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B2NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        B2NormNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2NormNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2NormNomLabel.Location = New System.Drawing.Point(26, 4)
        B2NormNomLabel.Name = "B2NormNomLabel"
        B2NormNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2NormNomLabel.Size = New System.Drawing.Size(71, 51)
        B2NormNomLabel.TabIndex = 117
        B2NormNomLabel.Text = "Normal Nominal Voltage"
        B2NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B2NormVLabel.BackColor = System.Drawing.SystemColors.Control
        B2NormVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2NormVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2NormVLabel.Location = New System.Drawing.Point(70, 57)
        B2NormVLabel.Name = "B2NormVLabel"
        B2NormVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2NormVLabel.Size = New System.Drawing.Size(21, 21)
        B2NormVLabel.TabIndex = 116
        B2NormVLabel.Text = "V"
        B2NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B2NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        B2NormVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2NormVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2NormVrefVLabel.Location = New System.Drawing.Point(68, 124)
        B2NormVrefVLabel.Name = "B2NormVrefVLabel"
        B2NormVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2NormVrefVLabel.Size = New System.Drawing.Size(31, 21)
        B2NormVrefVLabel.TabIndex = 115
        B2NormVrefVLabel.Text = "mV"
        B2NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabPage4.Controls.Add(Buck2STBYDACslider)
        TabPage4.Controls.Add(Buck2STBYVrefBox)
        TabPage4.Controls.Add(Buck2STBYSetBox)
        TabPage4.Controls.Add(B2STBYVrefVLabel)
        TabPage4.Controls.Add(B2STBYVLabel)
        TabPage4.Controls.Add(B2STBYNomLabel)
        TabPage4.Controls.Add(B2STBYVrefLabel)
        TabPage4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage4.Location = New System.Drawing.Point(4, 25)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(96, 152)
        TabPage4.TabIndex = 1
        TabPage4.Text = "STBY"
        TabPage4.UseVisualStyleBackColor = True
        Buck2STBYDACslider.Cursor = System.Windows.Forms.Cursors.Default
        Buck2STBYDACslider.LargeChange = 4
        Buck2STBYDACslider.Location = New System.Drawing.Point(72, 7)
        Buck2STBYDACslider.Maximum = 34
        Buck2STBYDACslider.Name = "Buck2STBYDACslider"
        Buck2STBYDACslider.Size = New System.Drawing.Size(22, 141)
        Buck2STBYDACslider.TabIndex = 122
        Buck2STBYDACslider.TabStop = True
        Buck2STBYDACslider.Value = 6
        B2STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        B2STBYVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2STBYVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2STBYVrefVLabel.Location = New System.Drawing.Point(41, 124)
        B2STBYVrefVLabel.Name = "B2STBYVrefVLabel"
        B2STBYVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2STBYVrefVLabel.Size = New System.Drawing.Size(31, 21)
        B2STBYVrefVLabel.TabIndex = 126
        B2STBYVrefVLabel.Text = "mV"
        B2STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B2STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        B2STBYVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2STBYVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2STBYVLabel.Location = New System.Drawing.Point(41, 57)
        B2STBYVLabel.Name = "B2STBYVLabel"
        B2STBYVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2STBYVLabel.Size = New System.Drawing.Size(21, 21)
        B2STBYVLabel.TabIndex = 125
        B2STBYVLabel.Text = "V"
        B2STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B2STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        B2STBYNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2STBYNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2STBYNomLabel.Location = New System.Drawing.Point(-3, 7)
        B2STBYNomLabel.Name = "B2STBYNomLabel"
        B2STBYNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        B2STBYNomLabel.TabIndex = 124
        B2STBYNomLabel.Text = "Standby Nominal Voltage"
        B2STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B2STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        B2STBYVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        B2STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B2STBYVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B2STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        B2STBYVrefLabel.Name = "B2STBYVrefLabel"
        B2STBYVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B2STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        B2STBYVrefLabel.TabIndex = 123
        B2STBYVrefLabel.Text = "Standby Vref"
        B2STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabControl3.Controls.Add(TabPage5)
        TabControl3.Controls.Add(TabPage6)
        TabControl3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabControl3.Location = New System.Drawing.Point(234, 210)
        TabControl3.Name = "TabControl3"
        TabControl3.SelectedIndex = 0
        TabControl3.Size = New System.Drawing.Size(104, 181)
        TabControl3.TabIndex = 261
        TabPage5.Controls.Add(Buck3NORMSetBox)
        TabPage5.Controls.Add(Buck3NORMVrefBox)
        TabPage5.Controls.Add(Buck3NormDACslider)
        TabPage5.Controls.Add(B3NormVrefLabel)
        TabPage5.Controls.Add(B3NormNomLabel)
        TabPage5.Controls.Add(B3NormVLabel)
        TabPage5.Controls.Add(B3NormVrefVLabel)
        TabPage5.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage5.Location = New System.Drawing.Point(4, 25)
        TabPage5.Name = "TabPage5"
        TabPage5.Padding = New System.Windows.Forms.Padding(3)
        TabPage5.Size = New System.Drawing.Size(96, 152)
        TabPage5.TabIndex = 0
        TabPage5.Text = "NORM"
        TabPage5.UseVisualStyleBackColor = True
        Buck3NormDACslider.Cursor = System.Windows.Forms.Cursors.Default
        Buck3NormDACslider.LargeChange = 4
        Buck3NormDACslider.Location = New System.Drawing.Point(4, 7)
        Buck3NormDACslider.Maximum = 34
        Buck3NormDACslider.Name = "Buck3NormDACslider"
        Buck3NormDACslider.Size = New System.Drawing.Size(22, 141)
        Buck3NormDACslider.TabIndex = 112
        Buck3NormDACslider.TabStop = True
        Buck3NormDACslider.Value = 6
        B3NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        B3NormVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3NormVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3NormVrefLabel.Location = New System.Drawing.Point(29, 87)
        B3NormVrefLabel.Name = "B3NormVrefLabel"
        B3NormVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3NormVrefLabel.Size = New System.Drawing.Size(61, 31)
        B3NormVrefLabel.TabIndex = 118
        B3NormVrefLabel.Text = "Normal Vref"
        B3NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B3NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        B3NormNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3NormNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3NormNomLabel.Location = New System.Drawing.Point(26, 4)
        B3NormNomLabel.Name = "B3NormNomLabel"
        B3NormNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3NormNomLabel.Size = New System.Drawing.Size(71, 51)
        B3NormNomLabel.TabIndex = 117
        B3NormNomLabel.Text = "Normal Nominal Voltage"
        B3NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B3NormVLabel.BackColor = System.Drawing.SystemColors.Control
        B3NormVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3NormVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3NormVLabel.Location = New System.Drawing.Point(70, 57)
        B3NormVLabel.Name = "B3NormVLabel"
        B3NormVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3NormVLabel.Size = New System.Drawing.Size(21, 21)
        B3NormVLabel.TabIndex = 116
        B3NormVLabel.Text = "V"
        B3NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B3NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        B3NormVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3NormVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3NormVrefVLabel.Location = New System.Drawing.Point(68, 124)
        B3NormVrefVLabel.Name = "B3NormVrefVLabel"
        B3NormVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3NormVrefVLabel.Size = New System.Drawing.Size(31, 21)
        B3NormVrefVLabel.TabIndex = 115
        B3NormVrefVLabel.Text = "mV"
        B3NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabPage6.Controls.Add(Buck3STBYDACslider)
        TabPage6.Controls.Add(Buck3STBYVrefBox)
        TabPage6.Controls.Add(Buck3STBYSetBox)
        TabPage6.Controls.Add(B3STBYVrefVLabel)
        TabPage6.Controls.Add(B3STBYVLabel)
        TabPage6.Controls.Add(B3STBYNomLabel)
        TabPage6.Controls.Add(B3STBYVrefLabel)
        TabPage6.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage6.Location = New System.Drawing.Point(4, 25)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(3)
        TabPage6.Size = New System.Drawing.Size(96, 152)
        TabPage6.TabIndex = 1
        TabPage6.Text = "STBY"
        TabPage6.UseVisualStyleBackColor = True
        Buck3STBYDACslider.Cursor = System.Windows.Forms.Cursors.Default
        Buck3STBYDACslider.LargeChange = 4
        Buck3STBYDACslider.Location = New System.Drawing.Point(72, 7)
        Buck3STBYDACslider.Maximum = 34
        Buck3STBYDACslider.Name = "Buck3STBYDACslider"
        Buck3STBYDACslider.Size = New System.Drawing.Size(22, 141)
        Buck3STBYDACslider.TabIndex = 122
        Buck3STBYDACslider.TabStop = True
        Buck3STBYDACslider.Value = 6
        B3STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        B3STBYVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3STBYVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3STBYVrefVLabel.Location = New System.Drawing.Point(41, 124)
        B3STBYVrefVLabel.Name = "B3STBYVrefVLabel"
        B3STBYVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3STBYVrefVLabel.Size = New System.Drawing.Size(31, 21)
        B3STBYVrefVLabel.TabIndex = 126
        B3STBYVrefVLabel.Text = "mV"
        B3STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B3STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        B3STBYVLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3STBYVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3STBYVLabel.Location = New System.Drawing.Point(41, 57)
        B3STBYVLabel.Name = "B3STBYVLabel"
        B3STBYVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3STBYVLabel.Size = New System.Drawing.Size(21, 21)
        B3STBYVLabel.TabIndex = 125
        B3STBYVLabel.Text = "V"
        B3STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B3STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        B3STBYNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3STBYNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3STBYNomLabel.Location = New System.Drawing.Point(-3, 7)
        B3STBYNomLabel.Name = "B3STBYNomLabel"
        B3STBYNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        B3STBYNomLabel.TabIndex = 124
        B3STBYNomLabel.Text = "Standby Nominal Voltage"
        B3STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        B3STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        B3STBYVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        B3STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B3STBYVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        B3STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        B3STBYVrefLabel.Name = "B3STBYVrefLabel"
        B3STBYVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        B3STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        B3STBYVrefLabel.TabIndex = 123
        B3STBYVrefLabel.Text = "Standby Vref"
        B3STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabControl4.Controls.Add(TabPage7)
        TabControl4.Controls.Add(TabPage8)
        TabControl4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabControl4.Location = New System.Drawing.Point(564, 210)
        TabControl4.Name = "TabControl4"
        TabControl4.SelectedIndex = 0
        TabControl4.Size = New System.Drawing.Size(104, 181)
        TabControl4.TabIndex = 262
        TabPage7.Controls.Add(LDO2NORMSetBox)
        TabPage7.Controls.Add(LDO2NormVrefBox)
        TabPage7.Controls.Add(LDO2NormDACslider)
        TabPage7.Controls.Add(LDO2NormVrefLabel)
        TabPage7.Controls.Add(LDO2NormNomLabel)
        TabPage7.Controls.Add(LDO2NormVLabel)
        TabPage7.Controls.Add(LDO2NormVrefVLabel)
        TabPage7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage7.Location = New System.Drawing.Point(4, 25)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(96, 152)
        TabPage7.TabIndex = 0
        TabPage7.Text = "NORM"
        TabPage7.UseVisualStyleBackColor = True
        LDO2NormDACslider.Cursor = System.Windows.Forms.Cursors.Default
        LDO2NormDACslider.LargeChange = 4
        LDO2NormDACslider.Location = New System.Drawing.Point(4, 7)
        LDO2NormDACslider.Maximum = 34
        LDO2NormDACslider.Name = "LDO2NormDACslider"
        LDO2NormDACslider.Size = New System.Drawing.Size(22, 141)
        LDO2NormDACslider.TabIndex = 112
        LDO2NormDACslider.TabStop = True
        LDO2NormDACslider.Value = 6
        LDO2NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2NormVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2NormVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2NormVrefLabel.Location = New System.Drawing.Point(29, 87)
        LDO2NormVrefLabel.Name = "LDO2NormVrefLabel"
        LDO2NormVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2NormVrefLabel.Size = New System.Drawing.Size(61, 31)
        LDO2NormVrefLabel.TabIndex = 118
        LDO2NormVrefLabel.Text = "Normal Vref"
        LDO2NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        LDO2NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2NormNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2NormNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2NormNomLabel.Location = New System.Drawing.Point(26, 4)
        LDO2NormNomLabel.Name = "LDO2NormNomLabel"
        LDO2NormNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2NormNomLabel.Size = New System.Drawing.Size(71, 51)
        LDO2NormNomLabel.TabIndex = 117
        LDO2NormNomLabel.Text = "Normal Nominal Voltage"
        LDO2NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        LDO2NormVLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2NormVLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2NormVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2NormVLabel.Location = New System.Drawing.Point(70, 57)
        LDO2NormVLabel.Name = "LDO2NormVLabel"
        LDO2NormVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2NormVLabel.Size = New System.Drawing.Size(21, 21)
        LDO2NormVLabel.TabIndex = 116
        LDO2NormVLabel.Text = "V"
        LDO2NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        LDO2NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2NormVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2NormVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2NormVrefVLabel.Location = New System.Drawing.Point(68, 124)
        LDO2NormVrefVLabel.Name = "LDO2NormVrefVLabel"
        LDO2NormVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2NormVrefVLabel.Size = New System.Drawing.Size(31, 21)
        LDO2NormVrefVLabel.TabIndex = 115
        LDO2NormVrefVLabel.Text = "mV"
        LDO2NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TabPage8.Controls.Add(LDO2STBYDACslider)
        TabPage8.Controls.Add(LDO2STBYVrefBox)
        TabPage8.Controls.Add(LDO2STBYSetBox)
        TabPage8.Controls.Add(LDO2STBYVrefVLabel)
        TabPage8.Controls.Add(LDO2STBYVLabel)
        TabPage8.Controls.Add(LDO2STBYNomLabel)
        TabPage8.Controls.Add(LDO2STBYVrefLabel)
        TabPage8.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage8.Location = New System.Drawing.Point(4, 25)
        TabPage8.Name = "TabPage8"
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(96, 152)
        TabPage8.TabIndex = 1
        TabPage8.Text = "STBY"
        TabPage8.UseVisualStyleBackColor = True
        LDO2STBYDACslider.Cursor = System.Windows.Forms.Cursors.Default
        LDO2STBYDACslider.LargeChange = 4
        LDO2STBYDACslider.Location = New System.Drawing.Point(72, 7)
        LDO2STBYDACslider.Maximum = 34
        LDO2STBYDACslider.Name = "LDO2STBYDACslider"
        LDO2STBYDACslider.Size = New System.Drawing.Size(22, 141)
        LDO2STBYDACslider.TabIndex = 122
        LDO2STBYDACslider.TabStop = True
        LDO2STBYDACslider.Value = 6
        LDO2STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2STBYVrefVLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2STBYVrefVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2STBYVrefVLabel.Location = New System.Drawing.Point(41, 124)
        LDO2STBYVrefVLabel.Name = "LDO2STBYVrefVLabel"
        LDO2STBYVrefVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2STBYVrefVLabel.Size = New System.Drawing.Size(31, 21)
        LDO2STBYVrefVLabel.TabIndex = 126
        LDO2STBYVrefVLabel.Text = "mV"
        LDO2STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        LDO2STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2STBYVLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2STBYVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2STBYVLabel.Location = New System.Drawing.Point(41, 57)
        LDO2STBYVLabel.Name = "LDO2STBYVLabel"
        LDO2STBYVLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2STBYVLabel.Size = New System.Drawing.Size(21, 21)
        LDO2STBYVLabel.TabIndex = 125
        LDO2STBYVLabel.Text = "V"
        LDO2STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        LDO2STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2STBYNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2STBYNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2STBYNomLabel.Location = New System.Drawing.Point(-3, 7)
        LDO2STBYNomLabel.Name = "LDO2STBYNomLabel"
        LDO2STBYNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        LDO2STBYNomLabel.TabIndex = 124
        LDO2STBYNomLabel.Text = "Standby Nominal Voltage"
        LDO2STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        LDO2STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        LDO2STBYVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO2STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO2STBYVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO2STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        LDO2STBYVrefLabel.Name = "LDO2STBYVrefLabel"
        LDO2STBYVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO2STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        LDO2STBYVrefLabel.TabIndex = 123
        LDO2STBYVrefLabel.Text = "Standby Vref"
        LDO2STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        CheckLDO4OnOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(195, Byte), Integer))
        CheckLDO4OnOff.Cursor = System.Windows.Forms.Cursors.Default
        CheckLDO4OnOff.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckLDO4OnOff.ForeColor = System.Drawing.SystemColors.ControlText
        CheckLDO4OnOff.Location = New System.Drawing.Point(785, 398)
        CheckLDO4OnOff.Name = "CheckLDO4OnOff"
        CheckLDO4OnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckLDO4OnOff.Size = New System.Drawing.Size(102, 31)
        CheckLDO4OnOff.TabIndex = 265
        CheckLDO4OnOff.Text = "Sequence"
        CheckLDO4OnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckLDO4OnOff.UseVisualStyleBackColor = False
        '
        'D35892
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub
#End Region
End Class
