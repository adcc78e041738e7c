Partial Class D35892
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.CommandStoreCurrent = New System.Windows.Forms.Button
        Me.commandLoadStored = New System.Windows.Forms.Button
        Me.CheckPGSTATLDO1 = New System.Windows.Forms.CheckBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.VinActualBox = New System.Windows.Forms.TextBox
        Me.LDO3ActualBox = New System.Windows.Forms.TextBox
        Me.LDO2ActualBox = New System.Windows.Forms.TextBox
        Me.LDO1ActualBox = New System.Windows.Forms.TextBox
        Me.BuckBoostActualBox = New System.Windows.Forms.TextBox
        Me.Buck3ActualBox = New System.Windows.Forms.TextBox
        Me.Buck2ActualBox = New System.Windows.Forms.TextBox
        Me.Buck1ActualBox = New System.Windows.Forms.TextBox
        Me.CommandSequencing = New System.Windows.Forms.Button
        Me.LDO1VrefBox = New System.Windows.Forms.TextBox
        Me.LDO4ActualBox = New System.Windows.Forms.TextBox
        Me.LDO3SetBox = New System.Windows.Forms.TextBox
        Me.CommandResistorNetwork = New System.Windows.Forms.Button
        Me.LDO1SetBox = New System.Windows.Forms.TextBox
        Me.BuckBoostVrefBox = New System.Windows.Forms.TextBox
        Me.BuckBoostSetBox = New System.Windows.Forms.TextBox
        Me.CheckIRQTSD = New System.Windows.Forms.CheckBox
        Me.CheckIRQHOT = New System.Windows.Forms.CheckBox
        Me.CheckRSTPGood1 = New System.Windows.Forms.CheckBox
        Me.CheckRSTPGood2 = New System.Windows.Forms.CheckBox
        Me.CheckIRQUV = New System.Windows.Forms.CheckBox
        Me.CheckIRQPGOODSD = New System.Windows.Forms.CheckBox
        Me.CheckIRQUVLO = New System.Windows.Forms.CheckBox
        Me.CheckPGSTATLDO3 = New System.Windows.Forms.CheckBox
        Me.CheckPGSTATLDO2 = New System.Windows.Forms.CheckBox
        Me.commandLoadDefaults = New System.Windows.Forms.Button
        Me.comClearInterrupt = New System.Windows.Forms.Button
        Me.CheckPGSTATBB = New System.Windows.Forms.CheckBox
        Me.CheckPGSTATB2 = New System.Windows.Forms.CheckBox
        Me.CheckPGSTATB1 = New System.Windows.Forms.CheckBox
        Me.CheckPGSTATB3 = New System.Windows.Forms.CheckBox
        Me.CheckPGSTATLDO4 = New System.Windows.Forms.CheckBox
        Me.CommandAdvanced = New System.Windows.Forms.Button
        Me.Buck1NORMSetBox = New System.Windows.Forms.TextBox
        Me.Buck1NORMVrefBox = New System.Windows.Forms.TextBox
        Me.Buck1STBYVrefBox = New System.Windows.Forms.TextBox
        Me.Buck1STBYSetBox = New System.Windows.Forms.TextBox
        Me.Buck2NORMSetBox = New System.Windows.Forms.TextBox
        Me.Buck2NORMVrefBox = New System.Windows.Forms.TextBox
        Me.Buck2STBYVrefBox = New System.Windows.Forms.TextBox
        Me.Buck2STBYSetBox = New System.Windows.Forms.TextBox
        Me.Buck3NORMSetBox = New System.Windows.Forms.TextBox
        Me.Buck3NORMVrefBox = New System.Windows.Forms.TextBox
        Me.Buck3STBYVrefBox = New System.Windows.Forms.TextBox
        Me.Buck3STBYSetBox = New System.Windows.Forms.TextBox
        Me.LDO2NORMSetBox = New System.Windows.Forms.TextBox
        Me.LDO2NormVrefBox = New System.Windows.Forms.TextBox
        Me.LDO2STBYVrefBox = New System.Windows.Forms.TextBox
        Me.LDO2STBYSetBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.OptShutdownStoreNone = New System.Windows.Forms.RadioButton
        Me.OptShutdownStoreCurrent = New System.Windows.Forms.RadioButton
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.OptStartupLoadDefault = New System.Windows.Forms.RadioButton
        Me.OptStartupLoadStored = New System.Windows.Forms.RadioButton
        Me.FrameLDO2Go = New System.Windows.Forms.Panel
        Me.OptLDO2Stby = New System.Windows.Forms.RadioButton
        Me.OptLDO2Norm = New System.Windows.Forms.RadioButton
        Me.CommandLDO2Go = New System.Windows.Forms.Button
        Me.FrameBuck3Go = New System.Windows.Forms.Panel
        Me.OptBuck3Stby = New System.Windows.Forms.RadioButton
        Me.OptBuck3Norm = New System.Windows.Forms.RadioButton
        Me.CommandBuck3Go = New System.Windows.Forms.Button
        Me.FrameBuck2Go = New System.Windows.Forms.Panel
        Me.OptBuck2Stby = New System.Windows.Forms.RadioButton
        Me.OptBuck2Norm = New System.Windows.Forms.RadioButton
        Me.CommandBuck2Go = New System.Windows.Forms.Button
        Me.CommandBuck1Go = New System.Windows.Forms.Button
        Me.frameBuck1Go = New System.Windows.Forms.Panel
        Me.OptBuck1Norm = New System.Windows.Forms.RadioButton
        Me.OptBuck1Stby = New System.Windows.Forms.RadioButton
        Me.ComboBoxBuck3Phase = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck3Freq = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck2Phase = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck2Freq = New System.Windows.Forms.ComboBox
        Me.ComboboxBuck1Phase = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck1Freq = New System.Windows.Forms.ComboBox
        Me.ComboBoxLDO2Slew = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck3Slew = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck2Slew = New System.Windows.Forms.ComboBox
        Me.ComboBoxBuck1Slew = New System.Windows.Forms.ComboBox
        Me.BBMode = New System.Windows.Forms.GroupBox
        Me.optBBBurst = New System.Windows.Forms.RadioButton
        Me.optBBContinuous = New System.Windows.Forms.RadioButton
        Me.Buck3Mode = New System.Windows.Forms.GroupBox
        Me.optBuck3Skip = New System.Windows.Forms.RadioButton
        Me.optBuck3Burst = New System.Windows.Forms.RadioButton
        Me.optBuck3Forced = New System.Windows.Forms.RadioButton
        Me.Buck2Mode = New System.Windows.Forms.GroupBox
        Me.optBuck2Skip = New System.Windows.Forms.RadioButton
        Me.optBuck2Burst = New System.Windows.Forms.RadioButton
        Me.optBuck2Forced = New System.Windows.Forms.RadioButton
        Me.Buck1Mode = New System.Windows.Forms.GroupBox
        Me.optBuck1Forced = New System.Windows.Forms.RadioButton
        Me.optBuck1Burst = New System.Windows.Forms.RadioButton
        Me.optBuck1skip = New System.Windows.Forms.RadioButton
        Me.L2DTV2readBox = New System.Windows.Forms.TextBox
        Me.L2DTV2writeBox = New System.Windows.Forms.TextBox
        Me.L2DTV1readBox = New System.Windows.Forms.TextBox
        Me.L2DTV1writeBox = New System.Windows.Forms.TextBox
        Me.B3DTV2readBox = New System.Windows.Forms.TextBox
        Me.B3DTV2writeBox = New System.Windows.Forms.TextBox
        Me.B3DTV1readBox = New System.Windows.Forms.TextBox
        Me.B3DTV1writeBox = New System.Windows.Forms.TextBox
        Me.B2DTV2readBox = New System.Windows.Forms.TextBox
        Me.B2DTV2writeBox = New System.Windows.Forms.TextBox
        Me.ComboxLDO4 = New System.Windows.Forms.ComboBox
        Me.B2DTV1writeBox = New System.Windows.Forms.TextBox
        Me.B2DTV1readBox = New System.Windows.Forms.TextBox
        Me.VRRCRwriteBox = New System.Windows.Forms.TextBox
        Me.VRRCRreadBox = New System.Windows.Forms.TextBox
        Me.OVENreadBox = New System.Windows.Forms.TextBox
        Me.SCR1readBox = New System.Windows.Forms.TextBox
        Me.SCR2readBox = New System.Windows.Forms.TextBox
        Me.B1DTV1readBox = New System.Windows.Forms.TextBox
        Me.VCCRreadBox = New System.Windows.Forms.TextBox
        Me.B1DTV2readBox = New System.Windows.Forms.TextBox
        Me.PGSTATbox = New System.Windows.Forms.TextBox
        Me.IRQSTATbox = New System.Windows.Forms.TextBox
        Me.B1DTV2writeBox = New System.Windows.Forms.TextBox
        Me.B1DTV1writeBox = New System.Windows.Forms.TextBox
        Me.VCCRwriteBox = New System.Windows.Forms.TextBox
        Me.checkAutoUpdateCommand = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.commandStatusReadback = New System.Windows.Forms.Button
        Me.SCR2writeBox = New System.Windows.Forms.TextBox
        Me.checkAutoUpdateStatus = New System.Windows.Forms.CheckBox
        Me.SCR1writeBox = New System.Windows.Forms.TextBox
        Me.OVENwriteBox = New System.Windows.Forms.TextBox
        Me.commandUpdatecommand = New System.Windows.Forms.Button
        Me.cmdQSView = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.RegulatorLabelB1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.regREADlabel = New System.Windows.Forms.Label
        Me.L2DTV2reglabel = New System.Windows.Forms.Label
        Me.regWRITElabel = New System.Windows.Forms.Label
        Me.L2DTV1reglabel = New System.Windows.Forms.Label
        Me.B3DTV2reglabel = New System.Windows.Forms.Label
        Me.B3DTV1reglabel = New System.Windows.Forms.Label
        Me.B2DTV2reglabel = New System.Windows.Forms.Label
        Me.RegulatorLabelLDO4 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.B2DTV1reglabel = New System.Windows.Forms.Label
        Me.RegulatorLabelLDO3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.VRRCRreglabel = New System.Windows.Forms.Label
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.PGSTATlabel = New System.Windows.Forms.Label
        Me.IRQSTATlabel = New System.Windows.Forms.Label
        Me.B1DTV2reglabel = New System.Windows.Forms.Label
        Me.B1DTV1reglabel = New System.Windows.Forms.Label
        Me.VCCRreglabel = New System.Windows.Forms.Label
        Me.SCR2reglabel = New System.Windows.Forms.Label
        Me.OVENreglabel = New System.Windows.Forms.Label
        Me.SCR1reglabel = New System.Windows.Forms.Label
        Me.StatusRegLabel = New System.Windows.Forms.Label
        Me.CommandRegLabel = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.RegulatorLabelLDO2 = New System.Windows.Forms.Label
        Me.RegulatorLabelLDO1 = New System.Windows.Forms.Label
        Me.InterruptFlag = New System.Windows.Forms.Label
        Me.RegulatorLabelB3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.RegulatorLabelB2 = New System.Windows.Forms.Label
        Me.RegulatorLabelBB = New System.Windows.Forms.Label
        Me.ModeTextBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Buck1NormDACslider = New System.Windows.Forms.VScrollBar
        Me.B1NormVrefLabel = New System.Windows.Forms.Label
        Me.B1NormNomLabel = New System.Windows.Forms.Label
        Me.B1NormVLabel = New System.Windows.Forms.Label
        Me.B1NormVrefVLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Buck1STBYDACslider = New System.Windows.Forms.VScrollBar
        Me.B1STBYVrefVLabel = New System.Windows.Forms.Label
        Me.B1STBYVLabel = New System.Windows.Forms.Label
        Me.B1STBYNomLabel = New System.Windows.Forms.Label
        Me.B1STBYVrefLabel = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Buck2NormDACslider = New System.Windows.Forms.VScrollBar
        Me.B2NormVrefLabel = New System.Windows.Forms.Label
        Me.B2NormNomLabel = New System.Windows.Forms.Label
        Me.B2NormVLabel = New System.Windows.Forms.Label
        Me.B2NormVrefVLabel = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Buck2STBYDACslider = New System.Windows.Forms.VScrollBar
        Me.B2STBYVrefVLabel = New System.Windows.Forms.Label
        Me.B2STBYVLabel = New System.Windows.Forms.Label
        Me.B2STBYNomLabel = New System.Windows.Forms.Label
        Me.B2STBYVrefLabel = New System.Windows.Forms.Label
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Buck3NormDACslider = New System.Windows.Forms.VScrollBar
        Me.B3NormVrefLabel = New System.Windows.Forms.Label
        Me.B3NormNomLabel = New System.Windows.Forms.Label
        Me.B3NormVLabel = New System.Windows.Forms.Label
        Me.B3NormVrefVLabel = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Buck3STBYDACslider = New System.Windows.Forms.VScrollBar
        Me.B3STBYVrefVLabel = New System.Windows.Forms.Label
        Me.B3STBYVLabel = New System.Windows.Forms.Label
        Me.B3STBYNomLabel = New System.Windows.Forms.Label
        Me.B3STBYVrefLabel = New System.Windows.Forms.Label
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.LDO2NormDACslider = New System.Windows.Forms.VScrollBar
        Me.LDO2NormVrefLabel = New System.Windows.Forms.Label
        Me.LDO2NormNomLabel = New System.Windows.Forms.Label
        Me.LDO2NormVLabel = New System.Windows.Forms.Label
        Me.LDO2NormVrefVLabel = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.LDO2STBYDACslider = New System.Windows.Forms.VScrollBar
        Me.LDO2STBYVrefVLabel = New System.Windows.Forms.Label
        Me.LDO2STBYVLabel = New System.Windows.Forms.Label
        Me.LDO2STBYNomLabel = New System.Windows.Forms.Label
        Me.LDO2STBYVrefLabel = New System.Windows.Forms.Label
        Me.CheckLDO4OnOff = New System.Windows.Forms.CheckBox
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.FrameLDO2Go.SuspendLayout()
        Me.FrameBuck3Go.SuspendLayout()
        Me.FrameBuck2Go.SuspendLayout()
        Me.frameBuck1Go.SuspendLayout()
        Me.BBMode.SuspendLayout()
        Me.Buck3Mode.SuspendLayout()
        Me.Buck2Mode.SuspendLayout()
        Me.Buck1Mode.SuspendLayout()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandStoreCurrent
        '
        Me.CommandStoreCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CommandStoreCurrent.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandStoreCurrent.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandStoreCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandStoreCurrent.Location = New System.Drawing.Point(300, 810)
        Me.CommandStoreCurrent.Name = "CommandStoreCurrent"
        Me.CommandStoreCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandStoreCurrent.Size = New System.Drawing.Size(132, 42)
        Me.CommandStoreCurrent.TabIndex = 252
        Me.CommandStoreCurrent.Text = "Save Current Values"
        Me.ToolTip1.SetToolTip(Me.CommandStoreCurrent, "Saves current settings to disk, immediately")
        Me.CommandStoreCurrent.UseVisualStyleBackColor = False
        '
        'commandLoadStored
        '
        Me.commandLoadStored.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.commandLoadStored.Cursor = System.Windows.Forms.Cursors.Default
        Me.commandLoadStored.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandLoadStored.ForeColor = System.Drawing.SystemColors.ControlText
        Me.commandLoadStored.Location = New System.Drawing.Point(160, 810)
        Me.commandLoadStored.Name = "commandLoadStored"
        Me.commandLoadStored.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.commandLoadStored.Size = New System.Drawing.Size(132, 42)
        Me.commandLoadStored.TabIndex = 251
        Me.commandLoadStored.Text = "Load Stored Values"
        Me.ToolTip1.SetToolTip(Me.commandLoadStored, "Loads saved settings from disk, immediately")
        Me.commandLoadStored.UseVisualStyleBackColor = False
        '
        'CheckPGSTATLDO1
        '
        Me.CheckPGSTATLDO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATLDO1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATLDO1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATLDO1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckPGSTATLDO1.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATLDO1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckPGSTATLDO1.Location = New System.Drawing.Point(1010, 310)
        Me.CheckPGSTATLDO1.Name = "CheckPGSTATLDO1"
        Me.CheckPGSTATLDO1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATLDO1.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATLDO1.TabIndex = 250
        Me.CheckPGSTATLDO1.Text = "LDO1 PG = 0"
        Me.CheckPGSTATLDO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATLDO1, "Indicates the state of the LDO1 PGOOD bit")
        Me.CheckPGSTATLDO1.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Check1.Checked = True
        Me.Check1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(900, 310)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(101, 28)
        Me.Check1.TabIndex = 249
        Me.Check1.Text = "Disused"
        Me.Check1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check1, "Disused")
        Me.Check1.UseVisualStyleBackColor = False
        '
        'VinActualBox
        '
        Me.VinActualBox.AcceptsReturn = True
        Me.VinActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.VinActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VinActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VinActualBox.ForeColor = System.Drawing.Color.Black
        Me.VinActualBox.Location = New System.Drawing.Point(970, 480)
        Me.VinActualBox.MaxLength = 0
        Me.VinActualBox.Name = "VinActualBox"
        Me.VinActualBox.ReadOnly = True
        Me.VinActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VinActualBox.Size = New System.Drawing.Size(42, 24)
        Me.VinActualBox.TabIndex = 210
        Me.VinActualBox.TabStop = False
        Me.VinActualBox.Text = "5.00"
        Me.VinActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.VinActualBox, "Indicates the current measured value of VIN")
        '
        'LDO3ActualBox
        '
        Me.LDO3ActualBox.AcceptsReturn = True
        Me.LDO3ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO3ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO3ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO3ActualBox.ForeColor = System.Drawing.Color.Black
        Me.LDO3ActualBox.Location = New System.Drawing.Point(700, 480)
        Me.LDO3ActualBox.MaxLength = 0
        Me.LDO3ActualBox.Name = "LDO3ActualBox"
        Me.LDO3ActualBox.ReadOnly = True
        Me.LDO3ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO3ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO3ActualBox.TabIndex = 204
        Me.LDO3ActualBox.TabStop = False
        Me.LDO3ActualBox.Text = "5.00"
        Me.LDO3ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO3ActualBox, "Indicates the current measured value of LDO3")
        '
        'LDO2ActualBox
        '
        Me.LDO2ActualBox.AcceptsReturn = True
        Me.LDO2ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO2ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2ActualBox.ForeColor = System.Drawing.Color.Black
        Me.LDO2ActualBox.Location = New System.Drawing.Point(590, 480)
        Me.LDO2ActualBox.MaxLength = 0
        Me.LDO2ActualBox.Name = "LDO2ActualBox"
        Me.LDO2ActualBox.ReadOnly = True
        Me.LDO2ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO2ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO2ActualBox.TabIndex = 201
        Me.LDO2ActualBox.TabStop = False
        Me.LDO2ActualBox.Text = "5.00"
        Me.LDO2ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO2ActualBox, "Indicates the current measured value of LDO2")
        '
        'LDO1ActualBox
        '
        Me.LDO1ActualBox.AcceptsReturn = True
        Me.LDO1ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO1ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO1ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1ActualBox.ForeColor = System.Drawing.Color.Black
        Me.LDO1ActualBox.Location = New System.Drawing.Point(480, 480)
        Me.LDO1ActualBox.MaxLength = 0
        Me.LDO1ActualBox.Name = "LDO1ActualBox"
        Me.LDO1ActualBox.ReadOnly = True
        Me.LDO1ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO1ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO1ActualBox.TabIndex = 198
        Me.LDO1ActualBox.TabStop = False
        Me.LDO1ActualBox.Text = "5.00"
        Me.LDO1ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO1ActualBox, "Indicates the current measured value of LDO1")
        '
        'BuckBoostActualBox
        '
        Me.BuckBoostActualBox.AcceptsReturn = True
        Me.BuckBoostActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.BuckBoostActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BuckBoostActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuckBoostActualBox.ForeColor = System.Drawing.Color.Black
        Me.BuckBoostActualBox.Location = New System.Drawing.Point(370, 480)
        Me.BuckBoostActualBox.MaxLength = 0
        Me.BuckBoostActualBox.Name = "BuckBoostActualBox"
        Me.BuckBoostActualBox.ReadOnly = True
        Me.BuckBoostActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuckBoostActualBox.Size = New System.Drawing.Size(42, 24)
        Me.BuckBoostActualBox.TabIndex = 195
        Me.BuckBoostActualBox.TabStop = False
        Me.BuckBoostActualBox.Text = "5.00"
        Me.BuckBoostActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.BuckBoostActualBox, "Indicates the current measured value of Buck-Boost")
        '
        'Buck3ActualBox
        '
        Me.Buck3ActualBox.AcceptsReturn = True
        Me.Buck3ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck3ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3ActualBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3ActualBox.Location = New System.Drawing.Point(260, 480)
        Me.Buck3ActualBox.MaxLength = 0
        Me.Buck3ActualBox.Name = "Buck3ActualBox"
        Me.Buck3ActualBox.ReadOnly = True
        Me.Buck3ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck3ActualBox.TabIndex = 192
        Me.Buck3ActualBox.TabStop = False
        Me.Buck3ActualBox.Text = "5.00"
        Me.Buck3ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck3ActualBox, "Indicates the current measured value of Buck 3")
        '
        'Buck2ActualBox
        '
        Me.Buck2ActualBox.AcceptsReturn = True
        Me.Buck2ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck2ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2ActualBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2ActualBox.Location = New System.Drawing.Point(150, 480)
        Me.Buck2ActualBox.MaxLength = 0
        Me.Buck2ActualBox.Name = "Buck2ActualBox"
        Me.Buck2ActualBox.ReadOnly = True
        Me.Buck2ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck2ActualBox.TabIndex = 189
        Me.Buck2ActualBox.TabStop = False
        Me.Buck2ActualBox.Text = "5.00"
        Me.Buck2ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck2ActualBox, "Indicates the current measured value of Buck 2")
        '
        'Buck1ActualBox
        '
        Me.Buck1ActualBox.AcceptsReturn = True
        Me.Buck1ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.Buck1ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1ActualBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1ActualBox.Location = New System.Drawing.Point(40, 480)
        Me.Buck1ActualBox.MaxLength = 0
        Me.Buck1ActualBox.Name = "Buck1ActualBox"
        Me.Buck1ActualBox.ReadOnly = True
        Me.Buck1ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.Buck1ActualBox.TabIndex = 186
        Me.Buck1ActualBox.TabStop = False
        Me.Buck1ActualBox.Text = "5.00"
        Me.Buck1ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Buck1ActualBox, "Indicates the current measured value of Buck 1")
        '
        'CommandSequencing
        '
        Me.CommandSequencing.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CommandSequencing.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandSequencing.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandSequencing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandSequencing.Location = New System.Drawing.Point(960, 810)
        Me.CommandSequencing.Name = "CommandSequencing"
        Me.CommandSequencing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandSequencing.Size = New System.Drawing.Size(132, 42)
        Me.CommandSequencing.TabIndex = 103
        Me.CommandSequencing.Text = "Change OBDEREN3589 sequencing"
        Me.ToolTip1.SetToolTip(Me.CommandSequencing, "Calls up form to manage regulators directly or through a sequence table")
        Me.CommandSequencing.UseVisualStyleBackColor = False
        '
        'LDO1VrefBox
        '
        Me.LDO1VrefBox.AcceptsReturn = True
        Me.LDO1VrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO1VrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO1VrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1VrefBox.ForeColor = System.Drawing.Color.Black
        Me.LDO1VrefBox.Location = New System.Drawing.Point(480, 360)
        Me.LDO1VrefBox.MaxLength = 0
        Me.LDO1VrefBox.Name = "LDO1VrefBox"
        Me.LDO1VrefBox.ReadOnly = True
        Me.LDO1VrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO1VrefBox.Size = New System.Drawing.Size(41, 24)
        Me.LDO1VrefBox.TabIndex = 99
        Me.LDO1VrefBox.TabStop = False
        Me.LDO1VrefBox.Text = "800"
        Me.LDO1VrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LDO1VrefBox, "Current value of LDO1 reference voltage")
        '
        'LDO4ActualBox
        '
        Me.LDO4ActualBox.AcceptsReturn = True
        Me.LDO4ActualBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO4ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO4ActualBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO4ActualBox.ForeColor = System.Drawing.Color.Black
        Me.LDO4ActualBox.Location = New System.Drawing.Point(810, 480)
        Me.LDO4ActualBox.MaxLength = 0
        Me.LDO4ActualBox.Name = "LDO4ActualBox"
        Me.LDO4ActualBox.ReadOnly = True
        Me.LDO4ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO4ActualBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO4ActualBox.TabIndex = 75
        Me.LDO4ActualBox.TabStop = False
        Me.LDO4ActualBox.Text = "5.00"
        Me.LDO4ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO4ActualBox, "Indicates the current measured value of LDO4")
        '
        'LDO3SetBox
        '
        Me.LDO3SetBox.AcceptsReturn = True
        Me.LDO3SetBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO3SetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO3SetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO3SetBox.ForeColor = System.Drawing.Color.Black
        Me.LDO3SetBox.Location = New System.Drawing.Point(700, 290)
        Me.LDO3SetBox.MaxLength = 0
        Me.LDO3SetBox.Name = "LDO3SetBox"
        Me.LDO3SetBox.ReadOnly = True
        Me.LDO3SetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO3SetBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO3SetBox.TabIndex = 68
        Me.LDO3SetBox.TabStop = False
        Me.LDO3SetBox.Text = "5.00"
        Me.LDO3SetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO3SetBox, "LDO3 output voltage")
        '
        'CommandResistorNetwork
        '
        Me.CommandResistorNetwork.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CommandResistorNetwork.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandResistorNetwork.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandResistorNetwork.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandResistorNetwork.Location = New System.Drawing.Point(810, 810)
        Me.CommandResistorNetwork.Name = "CommandResistorNetwork"
        Me.CommandResistorNetwork.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandResistorNetwork.Size = New System.Drawing.Size(132, 42)
        Me.CommandResistorNetwork.TabIndex = 52
        Me.CommandResistorNetwork.Text = "Change Resistor Divider Networks"
        Me.ToolTip1.SetToolTip(Me.CommandResistorNetwork, "Calls up form to manage regulator feedback resistor dividers")
        Me.CommandResistorNetwork.UseVisualStyleBackColor = False
        '
        'LDO1SetBox
        '
        Me.LDO1SetBox.AcceptsReturn = True
        Me.LDO1SetBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDO1SetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDO1SetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1SetBox.ForeColor = System.Drawing.Color.Black
        Me.LDO1SetBox.Location = New System.Drawing.Point(480, 290)
        Me.LDO1SetBox.MaxLength = 0
        Me.LDO1SetBox.Name = "LDO1SetBox"
        Me.LDO1SetBox.ReadOnly = True
        Me.LDO1SetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO1SetBox.Size = New System.Drawing.Size(42, 24)
        Me.LDO1SetBox.TabIndex = 43
        Me.LDO1SetBox.TabStop = False
        Me.LDO1SetBox.Text = "5.00"
        Me.LDO1SetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LDO1SetBox, "Currently set LDO1 output voltage")
        '
        'BuckBoostVrefBox
        '
        Me.BuckBoostVrefBox.AcceptsReturn = True
        Me.BuckBoostVrefBox.BackColor = System.Drawing.SystemColors.Control
        Me.BuckBoostVrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BuckBoostVrefBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuckBoostVrefBox.ForeColor = System.Drawing.Color.Black
        Me.BuckBoostVrefBox.Location = New System.Drawing.Point(375, 360)
        Me.BuckBoostVrefBox.MaxLength = 0
        Me.BuckBoostVrefBox.Name = "BuckBoostVrefBox"
        Me.BuckBoostVrefBox.ReadOnly = True
        Me.BuckBoostVrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuckBoostVrefBox.Size = New System.Drawing.Size(41, 24)
        Me.BuckBoostVrefBox.TabIndex = 40
        Me.BuckBoostVrefBox.TabStop = False
        Me.BuckBoostVrefBox.Text = "800"
        Me.BuckBoostVrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BuckBoostVrefBox, "Current value of Buck-Boost reference voltage")
        '
        'BuckBoostSetBox
        '
        Me.BuckBoostSetBox.AcceptsReturn = True
        Me.BuckBoostSetBox.BackColor = System.Drawing.SystemColors.Control
        Me.BuckBoostSetBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BuckBoostSetBox.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuckBoostSetBox.ForeColor = System.Drawing.Color.Black
        Me.BuckBoostSetBox.Location = New System.Drawing.Point(375, 290)
        Me.BuckBoostSetBox.MaxLength = 0
        Me.BuckBoostSetBox.Name = "BuckBoostSetBox"
        Me.BuckBoostSetBox.ReadOnly = True
        Me.BuckBoostSetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BuckBoostSetBox.Size = New System.Drawing.Size(42, 24)
        Me.BuckBoostSetBox.TabIndex = 39
        Me.BuckBoostSetBox.TabStop = False
        Me.BuckBoostSetBox.Text = "1.60"
        Me.BuckBoostSetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.BuckBoostSetBox, "Currently set Buck-Boost output voltage")
        '
        'CheckIRQTSD
        '
        Me.CheckIRQTSD.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQTSD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckIRQTSD.Checked = True
        Me.CheckIRQTSD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckIRQTSD.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIRQTSD.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQTSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIRQTSD.Location = New System.Drawing.Point(900, 100)
        Me.CheckIRQTSD.Name = "CheckIRQTSD"
        Me.CheckIRQTSD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIRQTSD.Size = New System.Drawing.Size(101, 28)
        Me.CheckIRQTSD.TabIndex = 38
        Me.CheckIRQTSD.Text = "TSD =  0"
        Me.CheckIRQTSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckIRQTSD, "State of the TSD /IRQ bit")
        Me.CheckIRQTSD.UseVisualStyleBackColor = False
        '
        'CheckIRQHOT
        '
        Me.CheckIRQHOT.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQHOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckIRQHOT.Checked = True
        Me.CheckIRQHOT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckIRQHOT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIRQHOT.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQHOT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIRQHOT.Location = New System.Drawing.Point(900, 130)
        Me.CheckIRQHOT.Name = "CheckIRQHOT"
        Me.CheckIRQHOT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIRQHOT.Size = New System.Drawing.Size(101, 28)
        Me.CheckIRQHOT.TabIndex = 37
        Me.CheckIRQHOT.Text = "HOT = 0"
        Me.CheckIRQHOT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckIRQHOT, "State of the HOT /IRQ bit")
        Me.CheckIRQHOT.UseVisualStyleBackColor = False
        '
        'CheckRSTPGood1
        '
        Me.CheckRSTPGood1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTPGood1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckRSTPGood1.Checked = True
        Me.CheckRSTPGood1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTPGood1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRSTPGood1.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTPGood1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRSTPGood1.Location = New System.Drawing.Point(900, 280)
        Me.CheckRSTPGood1.Name = "CheckRSTPGood1"
        Me.CheckRSTPGood1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckRSTPGood1.Size = New System.Drawing.Size(101, 28)
        Me.CheckRSTPGood1.TabIndex = 36
        Me.CheckRSTPGood1.Text = "Disused"
        Me.CheckRSTPGood1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckRSTPGood1, "Disused")
        Me.CheckRSTPGood1.UseVisualStyleBackColor = False
        '
        'CheckRSTPGood2
        '
        Me.CheckRSTPGood2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTPGood2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckRSTPGood2.Checked = True
        Me.CheckRSTPGood2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTPGood2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRSTPGood2.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTPGood2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRSTPGood2.Location = New System.Drawing.Point(900, 250)
        Me.CheckRSTPGood2.Name = "CheckRSTPGood2"
        Me.CheckRSTPGood2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckRSTPGood2.Size = New System.Drawing.Size(101, 28)
        Me.CheckRSTPGood2.TabIndex = 35
        Me.CheckRSTPGood2.Text = "Disused"
        Me.CheckRSTPGood2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckRSTPGood2, "Disused")
        Me.CheckRSTPGood2.UseVisualStyleBackColor = False
        '
        'CheckIRQUV
        '
        Me.CheckIRQUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQUV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckIRQUV.Checked = True
        Me.CheckIRQUV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckIRQUV.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIRQUV.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQUV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIRQUV.Location = New System.Drawing.Point(900, 190)
        Me.CheckIRQUV.Name = "CheckIRQUV"
        Me.CheckIRQUV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIRQUV.Size = New System.Drawing.Size(101, 28)
        Me.CheckIRQUV.TabIndex = 34
        Me.CheckIRQUV.Text = "Near UV = 0"
        Me.CheckIRQUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckIRQUV, "State of the UV /IRQ bit")
        Me.CheckIRQUV.UseVisualStyleBackColor = False
        '
        'CheckIRQPGOODSD
        '
        Me.CheckIRQPGOODSD.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQPGOODSD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckIRQPGOODSD.Checked = True
        Me.CheckIRQPGOODSD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckIRQPGOODSD.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIRQPGOODSD.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQPGOODSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIRQPGOODSD.Location = New System.Drawing.Point(900, 220)
        Me.CheckIRQPGOODSD.Name = "CheckIRQPGOODSD"
        Me.CheckIRQPGOODSD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIRQPGOODSD.Size = New System.Drawing.Size(101, 28)
        Me.CheckIRQPGOODSD.TabIndex = 33
        Me.CheckIRQPGOODSD.Text = "PGSD = 0"
        Me.CheckIRQPGOODSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckIRQPGOODSD, "State of the PGOOD SD /IRQ bit")
        Me.CheckIRQPGOODSD.UseVisualStyleBackColor = False
        '
        'CheckIRQUVLO
        '
        Me.CheckIRQUVLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQUVLO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckIRQUVLO.Checked = True
        Me.CheckIRQUVLO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckIRQUVLO.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIRQUVLO.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQUVLO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIRQUVLO.Location = New System.Drawing.Point(900, 160)
        Me.CheckIRQUVLO.Name = "CheckIRQUVLO"
        Me.CheckIRQUVLO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIRQUVLO.Size = New System.Drawing.Size(101, 28)
        Me.CheckIRQUVLO.TabIndex = 32
        Me.CheckIRQUVLO.Text = "UVLO = 0"
        Me.CheckIRQUVLO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckIRQUVLO, "State of the UVLO /IRQ bit")
        Me.CheckIRQUVLO.UseVisualStyleBackColor = False
        '
        'CheckPGSTATLDO3
        '
        Me.CheckPGSTATLDO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATLDO3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATLDO3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATLDO3.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATLDO3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPGSTATLDO3.Location = New System.Drawing.Point(1010, 130)
        Me.CheckPGSTATLDO3.Name = "CheckPGSTATLDO3"
        Me.CheckPGSTATLDO3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATLDO3.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATLDO3.TabIndex = 31
        Me.CheckPGSTATLDO3.Text = "LDO3 PG = 0"
        Me.CheckPGSTATLDO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATLDO3, "State of the LDO3 PGOOD bit")
        Me.CheckPGSTATLDO3.UseVisualStyleBackColor = False
        '
        'CheckPGSTATLDO2
        '
        Me.CheckPGSTATLDO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATLDO2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATLDO2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATLDO2.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATLDO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPGSTATLDO2.Location = New System.Drawing.Point(1010, 160)
        Me.CheckPGSTATLDO2.Name = "CheckPGSTATLDO2"
        Me.CheckPGSTATLDO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATLDO2.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATLDO2.TabIndex = 30
        Me.CheckPGSTATLDO2.Text = "LDO2 PG = 0"
        Me.CheckPGSTATLDO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATLDO2, "State of the LDO2 PGOOD bit")
        Me.CheckPGSTATLDO2.UseVisualStyleBackColor = False
        '
        'commandLoadDefaults
        '
        Me.commandLoadDefaults.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.commandLoadDefaults.Cursor = System.Windows.Forms.Cursors.Default
        Me.commandLoadDefaults.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandLoadDefaults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.commandLoadDefaults.Location = New System.Drawing.Point(20, 810)
        Me.commandLoadDefaults.Name = "commandLoadDefaults"
        Me.commandLoadDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.commandLoadDefaults.Size = New System.Drawing.Size(132, 42)
        Me.commandLoadDefaults.TabIndex = 19
        Me.commandLoadDefaults.Text = "Load Factory Defaults"
        Me.ToolTip1.SetToolTip(Me.commandLoadDefaults, "Load default values, immediately")
        Me.commandLoadDefaults.UseVisualStyleBackColor = False
        '
        'comClearInterrupt
        '
        Me.comClearInterrupt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.comClearInterrupt.Cursor = System.Windows.Forms.Cursors.Default
        Me.comClearInterrupt.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comClearInterrupt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.comClearInterrupt.Location = New System.Drawing.Point(900, 10)
        Me.comClearInterrupt.Name = "comClearInterrupt"
        Me.comClearInterrupt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comClearInterrupt.Size = New System.Drawing.Size(82, 42)
        Me.comClearInterrupt.TabIndex = 18
        Me.comClearInterrupt.Text = "Clear Interrupt"
        Me.ToolTip1.SetToolTip(Me.comClearInterrupt, "Clear /IRQ on the OBDEREN3589EUJ")
        Me.comClearInterrupt.UseVisualStyleBackColor = False
        '
        'CheckPGSTATBB
        '
        Me.CheckPGSTATBB.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATBB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATBB.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATBB.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATBB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPGSTATBB.Location = New System.Drawing.Point(1010, 190)
        Me.CheckPGSTATBB.Name = "CheckPGSTATBB"
        Me.CheckPGSTATBB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATBB.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATBB.TabIndex = 16
        Me.CheckPGSTATBB.Text = "B-B PG = 0"
        Me.CheckPGSTATBB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATBB, "State of the Buck-Boost PGOOD bit")
        Me.CheckPGSTATBB.UseVisualStyleBackColor = False
        '
        'CheckPGSTATB2
        '
        Me.CheckPGSTATB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPGSTATB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPGSTATB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPGSTATB2.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPGSTATB2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPGSTATB2.Location = New System.Drawing.Point(1010, 250)
        Me.CheckPGSTATB2.Name = "CheckPGSTATB2"
        Me.CheckPGSTATB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPGSTATB2.Size = New System.Drawing.Size(99, 28)
        Me.CheckPGSTATB2.TabIndex = 15
        Me.CheckPGSTATB2.Text = "Buck2 PG = 0"
        Me.CheckPGSTATB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckPGSTATB2, "State of the Buck 2 PGOOD bit")
        Me.CheckPGSTATB2.UseVisualStyleBackColor = False
        '
        'CheckPGSTATB1
        '
        Me.CheckPGSTATB1.Appearance = System.Windows.Forms.Appearance.Button
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region
End Class
