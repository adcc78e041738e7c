Partial Class D35892
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        Initing = True
        DC590B = New FTDIinterface()
        ResistorValues35892 = New ResistorValuesform()
        Sequencing35892 = New Sequencingform()
        AdvancedSettings35892 = New AdvancedSettingsForm()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents OptShutdownStoreNone As System.Windows.Forms.RadioButton
    Public WithEvents OptShutdownStoreCurrent As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents OptStartupLoadDefault As System.Windows.Forms.RadioButton
    Public WithEvents OptStartupLoadStored As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents CommandStoreCurrent As System.Windows.Forms.Button
    Public WithEvents commandLoadStored As System.Windows.Forms.Button
    Public WithEvents CheckPGSTATLDO1 As System.Windows.Forms.CheckBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents OptLDO2Stby As System.Windows.Forms.RadioButton
    Public WithEvents OptLDO2Norm As System.Windows.Forms.RadioButton
    Public WithEvents FrameLDO2Go As System.Windows.Forms.Panel
    Public WithEvents CommandLDO2Go As System.Windows.Forms.Button
    Public WithEvents OptBuck3Stby As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck3Norm As System.Windows.Forms.RadioButton
    Public WithEvents FrameBuck3Go As System.Windows.Forms.Panel
    Public WithEvents CommandBuck3Go As System.Windows.Forms.Button
    Public WithEvents OptBuck2Stby As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck2Norm As System.Windows.Forms.RadioButton
    Public WithEvents FrameBuck2Go As System.Windows.Forms.Panel
    Public WithEvents CommandBuck2Go As System.Windows.Forms.Button
    Public WithEvents CommandBuck1Go As System.Windows.Forms.Button
    Public WithEvents OptBuck1Norm As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck1Stby As System.Windows.Forms.RadioButton
    Public WithEvents frameBuck1Go As System.Windows.Forms.Panel
    Public WithEvents ComboBoxBuck3Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck3Freq As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck2Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck2Freq As System.Windows.Forms.ComboBox
    Public WithEvents ComboboxBuck1Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck1Freq As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxLDO2Slew As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck3Slew As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck2Slew As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck1Slew As System.Windows.Forms.ComboBox
    Public WithEvents VinActualBox As System.Windows.Forms.TextBox
    Public WithEvents optBBBurst As System.Windows.Forms.RadioButton
    Public WithEvents optBBContinuous As System.Windows.Forms.RadioButton
    Public WithEvents BBMode As System.Windows.Forms.GroupBox
    Public WithEvents LDO3ActualBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2ActualBox As System.Windows.Forms.TextBox
    Public WithEvents LDO1ActualBox As System.Windows.Forms.TextBox
    Public WithEvents BuckBoostActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck3ActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck2ActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck1ActualBox As System.Windows.Forms.TextBox
    Public WithEvents optBuck3Skip As System.Windows.Forms.RadioButton
    Public WithEvents optBuck3Burst As System.Windows.Forms.RadioButton
    Public WithEvents optBuck3Forced As System.Windows.Forms.RadioButton
    Public WithEvents Buck3Mode As System.Windows.Forms.GroupBox
    Public WithEvents optBuck2Skip As System.Windows.Forms.RadioButton
    Public WithEvents optBuck2Burst As System.Windows.Forms.RadioButton
    Public WithEvents optBuck2Forced As System.Windows.Forms.RadioButton
    Public WithEvents Buck2Mode As System.Windows.Forms.GroupBox
    Public WithEvents optBuck1Forced As System.Windows.Forms.RadioButton
    Public WithEvents optBuck1Burst As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.ComboBoxBuck2Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck2Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck2Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck2Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboBoxBuck2Phase.Location = New System.Drawing.Point(135, 650)
        Me.ComboBoxBuck2Phase.Name = "ComboBoxBuck2Phase"
        Me.ComboBoxBuck2Phase.Size = New System.Drawing.Size(81, 24)
        Me.ComboBoxBuck2Phase.TabIndex = 227
        '
        'ComboBoxBuck2Freq
        '
        Me.ComboBoxBuck2Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck2Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck2Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck2Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck2Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck2Freq.Location = New System.Drawing.Point(130, 600)
        Me.ComboBoxBuck2Freq.Name = "ComboBoxBuck2Freq"
        Me.ComboBoxBuck2Freq.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxBuck2Freq.TabIndex = 225
        '
        'ComboboxBuck1Phase
        '
        Me.ComboboxBuck1Phase.BackColor = System.Drawing.SystemColors.Window
        Me.ComboboxBuck1Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboboxBuck1Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboboxBuck1Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboboxBuck1Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboboxBuck1Phase.Location = New System.Drawing.Point(25, 650)
        Me.ComboboxBuck1Phase.Name = "ComboboxBuck1Phase"
        Me.ComboboxBuck1Phase.Size = New System.Drawing.Size(81, 24)
        Me.ComboboxBuck1Phase.TabIndex = 223
        '
        'ComboBoxBuck1Freq
        '
        Me.ComboBoxBuck1Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck1Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck1Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck1Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck1Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck1Freq.Location = New System.Drawing.Point(20, 600)
        Me.ComboBoxBuck1Freq.Name = "ComboBoxBuck1Freq"
        Me.ComboBoxBuck1Freq.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxBuck1Freq.TabIndex = 221
        '
        'ComboBoxLDO2Slew
        '
        Me.ComboBoxLDO2Slew.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxLDO2Slew.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLDO2Slew.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLDO2Slew.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxLDO2Slew.Items.AddRange(New Object() {"0.875V/µs", "1.75V/µs", "3.5V/µs", "7V/µs"})
        Me.ComboBoxLDO2Slew.Location = New System.Drawing.Point(570, 553)
        Me.ComboBoxLDO2Slew.Name = "ComboBoxLDO2Slew"
        Me.ComboBoxLDO2Slew.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxLDO2Slew.TabIndex = 219
        '
        'ComboBoxBuck3Slew
        '
        Me.ComboBoxBuck3Slew.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck3Slew.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck3Slew.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck3Slew.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck3Slew.Items.AddRange(New Object() {"0.875V/µs", "1.75V/µs", "3.5V/µs", "7V/µs"})
        Me.ComboBoxBuck3Slew.Location = New System.Drawing.Point(240, 553)
        Me.ComboBoxBuck3Slew.Name = "ComboBoxBuck3Slew"
        Me.ComboBoxBuck3Slew.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxBuck3Slew.TabIndex = 215
        '
        'ComboBoxBuck2Slew
        '
        Me.ComboBoxBuck2Slew.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck2Slew.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck2Slew.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck2Slew.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck2Slew.Items.AddRange(New Object() {"0.875V/µs", "1.75V/µs", "3.5V/µs", "7V/µs"})
        Me.ComboBoxBuck2Slew.Location = New System.Drawing.Point(130, 553)
        Me.ComboBoxBuck2Slew.Name = "ComboBoxBuck2Slew"
        Me.ComboBoxBuck2Slew.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxBuck2Slew.TabIndex = 214
        '
        'ComboBoxBuck1Slew
        '
        Me.ComboBoxBuck1Slew.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck1Slew.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck1Slew.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck1Slew.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck1Slew.Items.AddRange(New Object() {"0.875V/µs", "1.75V/µs", "3.5V/µs", "7V/µs"})
        Me.ComboBoxBuck1Slew.Location = New System.Drawing.Point(20, 553)
        Me.ComboBoxBuck1Slew.Name = "ComboBoxBuck1Slew"
        Me.ComboBoxBuck1Slew.Size = New System.Drawing.Size(91, 24)
        Me.ComboBoxBuck1Slew.TabIndex = 213
        '
        'BBMode
        '
        Me.BBMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BBMode.Controls.Add(Me.optBBBurst)
        Me.BBMode.Controls.Add(Me.optBBContinuous)
        Me.BBMode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BBMode.Location = New System.Drawing.Point(345, 120)
        Me.BBMode.Name = "BBMode"
        Me.BBMode.Padding = New System.Windows.Forms.Padding(0)
        Me.BBMode.Size = New System.Drawing.Size(100, 70)
        Me.BBMode.TabIndex = 209
        Me.BBMode.TabStop = False
        Me.BBMode.Text = "Mode"
        '
        'optBBBurst
        '
        Me.optBBBurst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBBBurst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBBBurst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBBBurst.Location = New System.Drawing.Point(6, 20)
        Me.optBBBurst.Name = "optBBBurst"
        Me.optBBBurst.Size = New System.Drawing.Size(88, 22)
        Me.optBBBurst.TabIndex = 208
        Me.optBBBurst.Text = "Burst"
        Me.optBBBurst.UseVisualStyleBackColor = False
        '
        'optBBContinuous
        '
        Me.optBBContinuous.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBBContinuous.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBBContinuous.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBBContinuous.Location = New System.Drawing.Point(6, 42)
        Me.optBBContinuous.Name = "optBBContinuous"
        Me.optBBContinuous.Size = New System.Drawing.Size(88, 22)
        Me.optBBContinuous.TabIndex = 207
        Me.optBBContinuous.Text = "Continuous"
        Me.optBBContinuous.UseVisualStyleBackColor = False
        '
        'Buck3Mode
        '
        Me.Buck3Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck3Mode.Controls.Add(Me.optBuck3Skip)
        Me.Buck3Mode.Controls.Add(Me.optBuck3Burst)
        Me.Buck3Mode.Controls.Add(Me.optBuck3Forced)
        Me.Buck3Mode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck3Mode.Location = New System.Drawing.Point(235, 120)
        Me.Buck3Mode.Name = "Buck3Mode"
        Me.Buck3Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck3Mode.Size = New System.Drawing.Size(100, 90)
        Me.Buck3Mode.TabIndex = 184
        Me.Buck3Mode.TabStop = False
        Me.Buck3Mode.Text = "Mode"
        '
        'optBuck3Skip
        '
        Me.optBuck3Skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck3Skip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck3Skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck3Skip.Location = New System.Drawing.Point(6, 20)
        Me.optBuck3Skip.Name = "optBuck3Skip"
        Me.optBuck3Skip.Size = New System.Drawing.Size(88, 22)
        Me.optBuck3Skip.TabIndex = 183
        Me.optBuck3Skip.Text = "Skip"
        Me.optBuck3Skip.UseVisualStyleBackColor = False
        '
        'optBuck3Burst
        '
        Me.optBuck3Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck3Burst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck3Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck3Burst.Location = New System.Drawing.Point(6, 42)
        Me.optBuck3Burst.Name = "optBuck3Burst"
        Me.optBuck3Burst.Size = New System.Drawing.Size(88, 22)
        Me.optBuck3Burst.TabIndex = 182
        Me.optBuck3Burst.Text = "Burst"
        Me.optBuck3Burst.UseVisualStyleBackColor = False
        '
        'optBuck3Forced
        '
        Me.optBuck3Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck3Forced.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck3Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck3Forced.Location = New System.Drawing.Point(6, 64)
        Me.optBuck3Forced.Name = "optBuck3Forced"
        Me.optBuck3Forced.Size = New System.Drawing.Size(88, 22)
        Me.optBuck3Forced.TabIndex = 181
        Me.optBuck3Forced.Text = "Forced"
        Me.optBuck3Forced.UseVisualStyleBackColor = False
        '
        'Buck2Mode
        '
        Me.Buck2Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck2Mode.Controls.Add(Me.optBuck2Skip)
        Me.Buck2Mode.Controls.Add(Me.optBuck2Burst)
        Me.Buck2Mode.Controls.Add(Me.optBuck2Forced)
        Me.Buck2Mode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck2Mode.Location = New System.Drawing.Point(125, 120)
        Me.Buck2Mode.Name = "Buck2Mode"
        Me.Buck2Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck2Mode.Size = New System.Drawing.Size(100, 90)
        Me.Buck2Mode.TabIndex = 180
        Me.Buck2Mode.TabStop = False
        Me.Buck2Mode.Text = "Mode"
        '
        'optBuck2Skip
        '
        Me.optBuck2Skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck2Skip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck2Skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck2Skip.Location = New System.Drawing.Point(6, 20)
        Me.optBuck2Skip.Name = "optBuck2Skip"
        Me.optBuck2Skip.Size = New System.Drawing.Size(88, 22)
        Me.optBuck2Skip.TabIndex = 179
        Me.optBuck2Skip.Text = "Skip"
        Me.optBuck2Skip.UseVisualStyleBackColor = False
        '
        'optBuck2Burst
        '
        Me.optBuck2Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck2Burst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck2Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck2Burst.Location = New System.Drawing.Point(6, 42)
        Me.optBuck2Burst.Name = "optBuck2Burst"
        Me.optBuck2Burst.Size = New System.Drawing.Size(88, 22)
        Me.optBuck2Burst.TabIndex = 178
        Me.optBuck2Burst.Text = "Burst"
        Me.optBuck2Burst.UseVisualStyleBackColor = False
        '
        'optBuck2Forced
        '
        Me.optBuck2Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck2Forced.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck2Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck2Forced.Location = New System.Drawing.Point(6, 64)
        Me.optBuck2Forced.Name = "optBuck2Forced"
        Me.optBuck2Forced.Size = New System.Drawing.Size(88, 22)
        Me.optBuck2Forced.TabIndex = 177
        Me.optBuck2Forced.Text = "Forced"
        Me.optBuck2Forced.UseVisualStyleBackColor = False
        '
        'Buck1Mode
        '
        Me.Buck1Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck1Mode.Controls.Add(Me.optBuck1Forced)
        Me.Buck1Mode.Controls.Add(Me.optBuck1Burst)
        Me.Buck1Mode.Controls.Add(Me.optBuck1skip)
        Me.Buck1Mode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck1Mode.Location = New System.Drawing.Point(15, 120)
        Me.Buck1Mode.Name = "Buck1Mode"
        Me.Buck1Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck1Mode.Size = New System.Drawing.Size(100, 90)
        Me.Buck1Mode.TabIndex = 176
        Me.Buck1Mode.TabStop = False
        Me.Buck1Mode.Text = "Mode"
        '
        'optBuck1Forced
        '
        Me.optBuck1Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck1Forced.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck1Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck1Forced.Location = New System.Drawing.Point(6, 64)
        Me.optBuck1Forced.Name = "optBuck1Forced"
        Me.optBuck1Forced.Size = New System.Drawing.Size(88, 22)
        Me.optBuck1Forced.TabIndex = 175
        Me.optBuck1Forced.Text = "Forced"
        Me.optBuck1Forced.UseVisualStyleBackColor = False
        '
        'optBuck1Burst
        '
        Me.optBuck1Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck1Burst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck1Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck1Burst.Location = New System.Drawing.Point(6, 42)
        Me.optBuck1Burst.Name = "optBuck1Burst"
        Me.optBuck1Burst.Size = New System.Drawing.Size(88, 22)
        Me.optBuck1Burst.TabIndex = 174
        Me.optBuck1Burst.Text = "Burst"
        Me.optBuck1Burst.UseVisualStyleBackColor = False
        '
        'optBuck1skip
        '
        Me.optBuck1skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck1skip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck1skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck1skip.Location = New System.Drawing.Point(6, 20)
        Me.optBuck1skip.Name = "optBuck1skip"
        Me.optBuck1skip.Size = New System.Drawing.Size(88, 22)
        Me.optBuck1skip.TabIndex = 173
        Me.optBuck1skip.Text = "Skip"
        Me.optBuck1skip.UseVisualStyleBackColor = False
        '
        'L2DTV2readBox
        '
        Me.L2DTV2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.L2DTV2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2DTV2readBox.ForeColor = System.Drawing.Color.Black
        Me.L2DTV2readBox.Location = New System.Drawing.Point(900, 755)
        Me.L2DTV2readBox.MaxLength = 0
        Me.L2DTV2readBox.Name = "L2DTV2readBox"
        Me.L2DTV2readBox.ReadOnly = True
        Me.L2DTV2readBox.Size = New System.Drawing.Size(52, 22)
        Me.L2DTV2readBox.TabIndex = 96
        Me.L2DTV2readBox.TabStop = False
        Me.L2DTV2readBox.Text = "00"
        Me.L2DTV2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L2DTV2writeBox
        '
        Me.L2DTV2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.L2DTV2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.L2DTV2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2DTV2writeBox.ForeColor = System.Drawing.Color.Black
        Me.L2DTV2writeBox.Location = New System.Drawing.Point(900, 720)
        Me.L2DTV2writeBox.MaxLength = 2
        Me.L2DTV2writeBox.Name = "L2DTV2writeBox"
        Me.L2DTV2writeBox.ReadOnly = True
        Me.L2DTV2writeBox.Size = New System.Drawing.Size(52, 22)
        Me.L2DTV2writeBox.TabIndex = 95
        Me.L2DTV2writeBox.TabStop = False
        Me.L2DTV2writeBox.Text = "19"
        Me.L2DTV2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L2DTV1readBox
        '
        Me.L2DTV1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.L2DTV1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2DTV1readBox.ForeColor = System.Drawing.Color.Black
        Me.L2DTV1readBox.Location = New System.Drawing.Point(830, 755)
        Me.L2DTV1readBox.MaxLength = 0
        Me.L2DTV1readBox.Name = "L2DTV1readBox"
        Me.L2DTV1readBox.ReadOnly = True
        Me.L2DTV1readBox.Size = New System.Drawing.Size(52, 22)
        Me.L2DTV1readBox.TabIndex = 92
        Me.L2DTV1readBox.TabStop = False
        Me.L2DTV1readBox.Text = "00"
        Me.L2DTV1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L2DTV1writeBox
        '
        Me.L2DTV1writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.L2DTV1writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.L2DTV1writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2DTV1writeBox.ForeColor = System.Drawing.Color.Black
        Me.L2DTV1writeBox.Location = New System.Drawing.Point(830, 720)
        Me.L2DTV1writeBox.MaxLength = 2
        Me.L2DTV1writeBox.Name = "L2DTV1writeBox"
        Me.L2DTV1writeBox.ReadOnly = True
        Me.L2DTV1writeBox.Size = New System.Drawing.Size(52, 22)
        Me.L2DTV1writeBox.TabIndex = 91
        Me.L2DTV1writeBox.TabStop = False
        Me.L2DTV1writeBox.Text = "19"
        Me.L2DTV1writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B3DTV2readBox
        '
        Me.B3DTV2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.B3DTV2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3DTV2readBox.ForeColor = System.Drawing.Color.Black
        Me.B3DTV2readBox.Location = New System.Drawing.Point(760, 755)
        Me.B3DTV2readBox.MaxLength = 0
        Me.B3DTV2readBox.Name = "B3DTV2readBox"
        Me.B3DTV2readBox.ReadOnly = True
        Me.B3DTV2readBox.Size = New System.Drawing.Size(52, 22)
        Me.B3DTV2readBox.TabIndex = 89
        Me.B3DTV2readBox.TabStop = False
        Me.B3DTV2readBox.Text = "00"
        Me.B3DTV2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B3DTV2writeBox
        '
        Me.B3DTV2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.B3DTV2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.B3DTV2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3DTV2writeBox.ForeColor = System.Drawing.Color.Black
        Me.B3DTV2writeBox.Location = New System.Drawing.Point(760, 720)
        Me.B3DTV2writeBox.MaxLength = 2
        Me.B3DTV2writeBox.Name = "B3DTV2writeBox"
        Me.B3DTV2writeBox.ReadOnly = True
        Me.B3DTV2writeBox.Size = New System.Drawing.Size(52, 22)
        Me.B3DTV2writeBox.TabIndex = 88
        Me.B3DTV2writeBox.TabStop = False
        Me.B3DTV2writeBox.Text = "19"
        Me.B3DTV2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B3DTV1readBox
        '
        Me.B3DTV1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.B3DTV1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3DTV1readBox.ForeColor = System.Drawing.Color.Black
        Me.B3DTV1readBox.Location = New System.Drawing.Point(690, 755)
        Me.B3DTV1readBox.MaxLength = 0
        Me.B3DTV1readBox.Name = "B3DTV1readBox"
        Me.B3DTV1readBox.ReadOnly = True
        Me.B3DTV1readBox.Size = New System.Drawing.Size(52, 22)
        Me.B3DTV1readBox.TabIndex = 86
        Me.B3DTV1readBox.TabStop = False
        Me.B3DTV1readBox.Text = "00"
        Me.B3DTV1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B3DTV1writeBox
        '
        Me.B3DTV1writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.B3DTV1writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.B3DTV1writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3DTV1writeBox.ForeColor = System.Drawing.Color.Black
        Me.B3DTV1writeBox.Location = New System.Drawing.Point(690, 720)
        Me.B3DTV1writeBox.MaxLength = 2
        Me.B3DTV1writeBox.Name = "B3DTV1writeBox"
        Me.B3DTV1writeBox.ReadOnly = True
        Me.B3DTV1writeBox.Size = New System.Drawing.Size(52, 22)
        Me.B3DTV1writeBox.TabIndex = 85
        Me.B3DTV1writeBox.TabStop = False
        Me.B3DTV1writeBox.Text = "19"
        Me.B3DTV1writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B2DTV2readBox
        '
        Me.B2DTV2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.B2DTV2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2DTV2readBox.ForeColor = System.Drawing.Color.Black
        Me.B2DTV2readBox.Location = New System.Drawing.Point(620, 755)
        Me.B2DTV2readBox.MaxLength = 0
        Me.B2DTV2readBox.Name = "B2DTV2readBox"
        Me.B2DTV2readBox.ReadOnly = True
        Me.B2DTV2readBox.Size = New System.Drawing.Size(52, 22)
        Me.B2DTV2readBox.TabIndex = 83
        Me.B2DTV2readBox.TabStop = False
        Me.B2DTV2readBox.Text = "00"
        Me.B2DTV2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B2DTV2writeBox
        '
        Me.B2DTV2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.B2DTV2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.B2DTV2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2DTV2writeBox.ForeColor = System.Drawing.Color.Black
        Me.B2DTV2writeBox.Location = New System.Drawing.Point(620, 720)
        Me.B2DTV2writeBox.MaxLength = 2
        Me.B2DTV2writeBox.Name = "B2DTV2writeBox"
        Me.B2DTV2writeBox.ReadOnly = True
        Me.B2DTV2writeBox.Size = New System.Drawing.Size(52, 22)
        Me.B2DTV2writeBox.TabIndex = 82
        Me.B2DTV2writeBox.TabStop = False
        Me.B2DTV2writeBox.Text = "19"
        Me.B2DTV2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboxLDO4
        '
        Me.ComboxLDO4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboxLDO4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboxLDO4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboxLDO4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboxLDO4.Items.AddRange(New Object() {"1.8V", "2.5V", "2.8V", "3.3V"})
        Me.ComboxLDO4.Location = New System.Drawing.Point(795, 290)
        Me.ComboxLDO4.Name = "ComboxLDO4"
        Me.ComboxLDO4.Size = New System.Drawing.Size(81, 24)
        Me.ComboxLDO4.TabIndex = 81
        '
        'B2DTV1writeBox
        '
        Me.B2DTV1writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.B2DTV1writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.B2DTV1writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2DTV1writeBox.ForeColor = System.Drawing.Color.Black
        Me.B2DTV1writeBox.Location = New System.Drawing.Point(550, 720)
        Me.B2DTV1writeBox.MaxLength = 2
        Me.B2DTV1writeBox.Name = "B2DTV1writeBox"
        Me.B2DTV1writeBox.ReadOnly = True
        Me.B2DTV1writeBox.Size = New System.Drawing.Size(52, 22)
        Me.B2DTV1writeBox.TabIndex = 76
        Me.B2DTV1writeBox.TabStop = False
        Me.B2DTV1writeBox.Text = "19"
        Me.B2DTV1writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B2DTV1readBox
        '
        Me.B2DTV1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.B2DTV1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2DTV1readBox.ForeColor = System.Drawing.Color.Black
        Me.B2DTV1readBox.Location = New System.Drawing.Point(550, 755)
        Me.B2DTV1readBox.MaxLength = 0
        Me.B2DTV1readBox.Name = "B2DTV1readBox"
        Me.B2DTV1readBox.ReadOnly = True
        Me.B2DTV1readBox.Size = New System.Drawing.Size(52, 22)
        Me.B2DTV1readBox.TabIndex = 74
        Me.B2DTV1readBox.TabStop = False
        Me.B2DTV1readBox.Text = "00"
        Me.B2DTV1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VRRCRwriteBox
        '
        Me.VRRCRwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.VRRCRwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VRRCRwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRRCRwriteBox.ForeColor = System.Drawing.Color.Black
        Me.VRRCRwriteBox.Location = New System.Drawing.Point(480, 720)
        Me.VRRCRwriteBox.MaxLength = 2
        Me.VRRCRwriteBox.Name = "VRRCRwriteBox"
        Me.VRRCRwriteBox.ReadOnly = True
        Me.VRRCRwriteBox.Size = New System.Drawing.Size(52, 22)
        Me.VRRCRwriteBox.TabIndex = 69
        Me.VRRCRwriteBox.TabStop = False
        Me.VRRCRwriteBox.Text = "FF"
        Me.VRRCRwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VRRCRreadBox
        '
        Me.VRRCRreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.VRRCRreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRRCRreadBox.ForeColor = System.Drawing.Color.Black
        Me.VRRCRreadBox.Location = New System.Drawing.Point(480, 755)
        Me.VRRCRreadBox.MaxLength = 0
        Me.VRRCRreadBox.Name = "VRRCRreadBox"
        Me.VRRCRreadBox.ReadOnly = True
        Me.VRRCRreadBox.Size = New System.Drawing.Size(52, 22)
        Me.VRRCRreadBox.TabIndex = 67
        Me.VRRCRreadBox.TabStop = False
        Me.VRRCRreadBox.Text = "00"
        Me.VRRCRreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OVENreadBox
        '
        Me.OVENreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.OVENreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OVENreadBox.ForeColor = System.Drawing.Color.Black
        Me.OVENreadBox.Location = New System.Drawing.Point(130, 755)
        Me.OVENreadBox.MaxLength = 0
        Me.OVENreadBox.Name = "OVENreadBox"
        Me.OVENreadBox.ReadOnly = True
        Me.OVENreadBox.Size = New System.Drawing.Size(52, 22)
        Me.OVENreadBox.TabIndex = 66
        Me.OVENreadBox.TabStop = False
        Me.OVENreadBox.Text = "00"
        Me.OVENreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SCR1readBox
        '
        Me.SCR1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.SCR1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCR1readBox.ForeColor = System.Drawing.Color.Black
        Me.SCR1readBox.Location = New System.Drawing.Point(60, 755)
        Me.SCR1readBox.MaxLength = 0
        Me.SCR1readBox.Name = "SCR1readBox"
        Me.SCR1readBox.ReadOnly = True
        Me.SCR1readBox.Size = New System.Drawing.Size(52, 22)
        Me.SCR1readBox.TabIndex = 65
        Me.SCR1readBox.TabStop = False
        Me.SCR1readBox.Text = "00"
        Me.SCR1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SCR2readBox
        '
        Me.SCR2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.SCR2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCR2readBox.ForeColor = System.Drawing.Color.Black
        Me.SCR2readBox.Location = New System.Drawing.Point(200, 755)
        Me.SCR2readBox.MaxLength = 0
        Me.SCR2readBox.Name = "SCR2readBox"
        Me.SCR2readBox.ReadOnly = True
        Me.SCR2readBox.Size = New System.Drawing.Size(52, 22)
        Me.SCR2readBox.TabIndex = 64
        Me.SCR2readBox.TabStop = False
        Me.SCR2readBox.Text = "00"
        Me.SCR2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B1DTV1readBox
        '
        Me.B1DTV1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.B1DTV1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1DTV1readBox.ForeColor = System.Drawing.Color.Black
        Me.B1DTV1readBox.Location = New System.Drawing.Point(340, 755)
        Me.B1DTV1readBox.MaxLength = 0
        Me.B1DTV1readBox.Name = "B1DTV1readBox"
        Me.B1DTV1readBox.ReadOnly = True
        Me.B1DTV1readBox.Size = New System.Drawing.Size(52, 22)
        Me.B1DTV1readBox.TabIndex = 63
        Me.B1DTV1readBox.TabStop = False
        Me.B1DTV1readBox.Text = "00"
        Me.B1DTV1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCCRreadBox
        '
        Me.VCCRreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.VCCRreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCCRreadBox.ForeColor = System.Drawing.Color.Black
        Me.VCCRreadBox.Location = New System.Drawing.Point(270, 755)
        Me.VCCRreadBox.MaxLength = 0
        Me.VCCRreadBox.Name = "VCCRreadBox"
        Me.VCCRreadBox.ReadOnly = True
        Me.VCCRreadBox.Size = New System.Drawing.Size(52, 22)
        Me.VCCRreadBox.TabIndex = 62
        Me.VCCRreadBox.TabStop = False
        Me.VCCRreadBox.Text = "00"
        Me.VCCRreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B1DTV2readBox
        '
        Me.B1DTV2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.B1DTV2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1DTV2readBox.ForeColor = System.Drawing.Color.Black
        Me.B1DTV2readBox.Location = New System.Drawing.Point(410, 755)
        Me.B1DTV2readBox.MaxLength = 0
        Me.B1DTV2readBox.Name = "B1DTV2readBox"
        Me.B1DTV2readBox.ReadOnly = True
        Me.B1DTV2readBox.Size = New System.Drawing.Size(52, 22)
        Me.B1DTV2readBox.TabIndex = 61
        Me.B1DTV2readBox.TabStop = False
        Me.B1DTV2readBox.Text = "00"
        Me.B1DTV2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PGSTATbox
        '
        Me.PGSTATbox.BackColor = System.Drawing.SystemColors.Control
        Me.PGSTATbox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGSTATbox.ForeColor = System.Drawing.Color.Black
        Me.PGSTATbox.Location = New System.Drawing.Point(1034, 345)
        Me.PGSTATbox.MaxLength = 0
        Me.PGSTATbox.Name = "PGSTATbox"
        Me.PGSTATbox.ReadOnly = True
        Me.PGSTATbox.Size = New System.Drawing.Size(52, 22)
        Me.PGSTATbox.TabIndex = 28
        Me.PGSTATbox.TabStop = False
        Me.PGSTATbox.Text = "00"
        Me.PGSTATbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IRQSTATbox
        '
        Me.IRQSTATbox.BackColor = System.Drawing.SystemColors.Control
        Me.IRQSTATbox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRQSTATbox.ForeColor = System.Drawing.Color.Black
        Me.IRQSTATbox.Location = New System.Drawing.Point(924, 345)
        Me.IRQSTATbox.MaxLength = 0
        Me.IRQSTATbox.Name = "IRQSTATbox"
        Me.IRQSTATbox.ReadOnly = True
        Me.IRQSTATbox.Size = New System.Drawing.Size(52, 22)
        Me.IRQSTATbox.TabIndex = 26
        Me.IRQSTATbox.TabStop = False
        Me.IRQSTATbox.Text = "00"
        Me.IRQSTATbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B1DTV2writeBox
        '
        Me.B1DTV2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.B1DTV2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.B1DTV2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1DTV2writeBox.ForeColor = System.Drawing.Color.Black
        Me.B1DTV2writeBox.Location = New System.Drawing.Point(410, 720)
        Me.B1DTV2writeBox.MaxLength = 2
        Me.B1DTV2writeBox.Name = "B1DTV2writeBox"
        Me.B1DTV2writeBox.ReadOnly = True
        Me.B1DTV2writeBox.Size = New System.Drawing.Size(52, 22)
        Me.B1DTV2writeBox.TabIndex = 24
        Me.B1DTV2writeBox.TabStop = False
        Me.B1DTV2writeBox.Text = "19"
        Me.B1DTV2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B1DTV1writeBox
        '
        Me.B1DTV1writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.B1DTV1writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.B1DTV1writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1DTV1writeBox.ForeColor = System.Drawing.Color.Black
        Me.B1DTV1writeBox.Location = New System.Drawing.Point(340, 720)
        Me.B1DTV1writeBox.MaxLength = 2
        Me.B1DTV1writeBox.Name = "B1DTV1writeBox"
        Me.B1DTV1writeBox.ReadOnly = True
        Me.B1DTV1writeBox.Size = New System.Drawing.Size(52, 22)
        Me.B1DTV1writeBox.TabIndex = 22
        Me.B1DTV1writeBox.TabStop = False
        Me.B1DTV1writeBox.Text = "19"
        Me.B1DTV1writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCCRwriteBox
        '
        Me.VCCRwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.VCCRwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VCCRwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCCRwriteBox.ForeColor = System.Drawing.Color.Black
        Me.VCCRwriteBox.Location = New System.Drawing.Point(270, 720)
        Me.VCCRwriteBox.MaxLength = 2
        Me.VCCRwriteBox.Name = "VCCRwriteBox"
        Me.VCCRwriteBox.ReadOnly = True
        Me.VCCRwriteBox.Size = New System.Drawing.Size(52, 22)
        Me.VCCRwriteBox.TabIndex = 20
        Me.VCCRwriteBox.TabStop = False
        Me.VCCRwriteBox.Text = "00"
        Me.VCCRwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'checkAutoUpdateCommand
        '
        Me.checkAutoUpdateCommand.Appearance = System.Windows.Forms.Appearance.Button
        Me.checkAutoUpdateCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.checkAutoUpdateCommand.Checked = True
        Me.checkAutoUpdateCommand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkAutoUpdateCommand.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkAutoUpdateCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkAutoUpdateCommand.Location = New System.Drawing.Point(965, 728)
        Me.checkAutoUpdateCommand.Name = "checkAutoUpdateCommand"
        Me.checkAutoUpdateCommand.Size = New System.Drawing.Size(132, 42)
        Me.checkAutoUpdateCommand.TabIndex = 17
        Me.checkAutoUpdateCommand.Text = "Auto Update Enabled"
        Me.checkAutoUpdateCommand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkAutoUpdateCommand.UseVisualStyleBackColor = False
        '
        'commandStatusReadback
        '
        Me.commandStatusReadback.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.commandStatusReadback.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandStatusReadback.ForeColor = System.Drawing.SystemColors.ControlText
        Me.commandStatusReadback.Location = New System.Drawing.Point(965, 548)
        Me.commandStatusReadback.Name = "commandStatusReadback"
        Me.commandStatusReadback.Size = New System.Drawing.Size(132, 42)
        Me.commandStatusReadback.TabIndex = 10
        Me.commandStatusReadback.Text = "Status Readback"
        Me.commandStatusReadback.UseVisualStyleBackColor = False
        '
        'SCR2writeBox
        '
        Me.SCR2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.SCR2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SCR2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCR2writeBox.ForeColor = System.Drawing.Color.Black
        Me.SCR2writeBox.Location = New System.Drawing.Point(200, 720)
        Me.SCR2writeBox.MaxLength = 2
        Me.SCR2writeBox.Name = "SCR2writeBox"
        Me.SCR2writeBox.ReadOnly = True
        Me.SCR2writeBox.Size = New System.Drawing.Size(52, 22)
        Me.SCR2writeBox.TabIndex = 8
        Me.SCR2writeBox.TabStop = False
        Me.SCR2writeBox.Text = "00"
        Me.SCR2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'checkAutoUpdateStatus
        '
        Me.checkAutoUpdateStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.checkAutoUpdateStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.checkAutoUpdateStatus.Checked = True
        Me.checkAutoUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkAutoUpdateStatus.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkAutoUpdateStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkAutoUpdateStatus.Location = New System.Drawing.Point(965, 596)
        Me.checkAutoUpdateStatus.Name = "checkAutoUpdateStatus"
        Me.checkAutoUpdateStatus.Size = New System.Drawing.Size(132, 42)
        Me.checkAutoUpdateStatus.TabIndex = 6
        Me.checkAutoUpdateStatus.Text = "Auto Readback Enabled"
        Me.checkAutoUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
