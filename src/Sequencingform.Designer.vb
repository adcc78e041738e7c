Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonDirectMode = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dipswitchCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonB1 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.B1DirectActual = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dipswitchCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonB2 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.B2DirectActual = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonB3 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.B3DirectActual = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dipswitchCheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonBB = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BBDirectActual = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dipswitchCheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonLDO2 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LDO2DirectActual = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dipswitchCheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonLDO3 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LDO3DirectActual = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonLDO4 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LDO4DirectActual = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ButtonSequenceMode = New System.Windows.Forms.CheckBox()
        Me.DownloadTableButton = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.B1InputComboBox = New System.Windows.Forms.ComboBox()
        Me.B1DelayComboBox = New System.Windows.Forms.ComboBox()
        Me.B1ThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.B1TableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.B2InputComboBox = New System.Windows.Forms.ComboBox()
        Me.B2DelayComboBox = New System.Windows.Forms.ComboBox()
        Me.B2ThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.B2TableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.B3InputComboBox = New System.Windows.Forms.ComboBox()
        Me.B3DelayComboBox = New System.Windows.Forms.ComboBox()
        Me.B3ThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.B3TableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.BBInputComboBox = New System.Windows.Forms.ComboBox()
        Me.BBDelayComboBox = New System.Windows.Forms.ComboBox()
        Me.BBThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.BBTableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LDO2InputComboBox = New System.Windows.Forms.ComboBox()
        Me.LDO2DelayComboBox = New System.Windows.Forms.ComboBox()
        Me.LDO2ThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LDO2TableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LDO3InputComboBox = New System.Windows.Forms.ComboBox()
        Me.LDO3DelayComboBox = New System.Windows.Forms.ComboBox()
        Me.LDO3ThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LDO3TableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LDO4InputComboBox = New System.Windows.Forms.ComboBox()
        Me.LDO4DelayComboBox = New System.Windows.Forms.ComboBox()
        Me.LDO4ThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LDO4TableActualTextBox = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PWRONInputComboBox = New System.Windows.Forms.ComboBox()
        Me.PWRONDelayComboBox = New System.Windows.Forms.ComboBox()
        Me.PWRONThresholdTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PWRONTableActualTextBox = New System.Windows.Forms.TextBox()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(600, 400)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ButtonDirectMode)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ButtonB1)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.B1DirectActual)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ButtonB2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.B2DirectActual)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.ButtonB3)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.B3DirectActual)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ButtonBB)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.BBDirectActual)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ButtonLDO2)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.LDO2DirectActual)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.ButtonLDO3)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.LDO3DirectActual)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.ButtonLDO4)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.LDO4DirectActual)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(592, 374)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Direct Mode"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonSequenceMode)
        Me.TabPage2.Controls.Add(Me.DownloadTableButton)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.B1InputComboBox)
        Me.TabPage2.Controls.Add(Me.B1DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B1ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.B1TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.B2InputComboBox)
        Me.TabPage2.Controls.Add(Me.B2DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B2ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.B2TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.B3InputComboBox)
        Me.TabPage2.Controls.Add(Me.B3DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B3ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.B3TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.BBInputComboBox)
        Me.TabPage2.Controls.Add(Me.BBDelayComboBox)
        Me.TabPage2.Controls.Add(Me.BBThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.BBTableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.LDO2InputComboBox)
        Me.TabPage2.Controls.Add(Me.LDO2DelayComboBox)
        Me.TabPage2.Controls.Add(Me.LDO2ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.LDO2TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.LDO3InputComboBox)
        Me.TabPage2.Controls.Add(Me.LDO3DelayComboBox)
        Me.TabPage2.Controls.Add(Me.LDO3ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.LDO3TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.LDO4InputComboBox)
        Me.TabPage2.Controls.Add(Me.LDO4DelayComboBox)
        Me.TabPage2.Controls.Add(Me.LDO4ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.LDO4TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.PWRONInputComboBox)
        Me.TabPage2.Controls.Add(Me.PWRONDelayComboBox)
        Me.TabPage2.Controls.Add(Me.PWRONThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.PWRONTableActualTextBox)
        Me.TabPage2.Controls.Add(Me.ShapeContainer2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(592, 374)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sequence Table"
        '
        'ButtonDirectMode
        '
        Me.ButtonDirectMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonDirectMode.BackColor = System.Drawing.Color.Red
        Me.ButtonDirectMode.Location = New System.Drawing.Point(20, 15)
        Me.ButtonDirectMode.Name = "ButtonDirectMode"
        Me.ButtonDirectMode.Size = New System.Drawing.Size(200, 30)
        Me.ButtonDirectMode.TabIndex = 0
        Me.ButtonDirectMode.Text = "Direct Mode is disabled"
        Me.ButtonDirectMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonDirectMode.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Dip switch"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(180, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Regulator"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(370, 65)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Measured output"
        '
        'dipswitchCheckBox1
        '
        Me.dipswitchCheckBox1.AutoSize = True
        Me.dipswitchCheckBox1.Enabled = False
        Me.dipswitchCheckBox1.Location = New System.Drawing.Point(20, 98)
        Me.dipswitchCheckBox1.Name = "dipswitchCheckBox1"
        Me.dipswitchCheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.dipswitchCheckBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Switch 1: Buck 1"
        '
        'ButtonB1
        '
        Me.ButtonB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB1.BackColor = System.Drawing.Color.Red
        Me.ButtonB1.Enabled = False
        Me.ButtonB1.Location = New System.Drawing.Point(180, 90)
        Me.ButtonB1.Name = "ButtonB1"
        Me.ButtonB1.Size = New System.Drawing.Size(160, 30)
        Me.ButtonB1.TabIndex = 2
        Me.ButtonB1.Text = "Buck 1 is disabled"
        Me.ButtonB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB1.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(370, 98)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Buck 1"
        '
        'B1DirectActual
        '
        Me.B1DirectActual.Location = New System.Drawing.Point(450, 95)
        Me.B1DirectActual.Name = "B1DirectActual"
        Me.B1DirectActual.ReadOnly = True
        Me.B1DirectActual.Size = New System.Drawing.Size(60, 20)
        Me.B1DirectActual.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(514, 98)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "V"
        '
        'dipswitchCheckBox2
        '
        Me.dipswitchCheckBox2.AutoSize = True
        Me.dipswitchCheckBox2.Enabled = False
        Me.dipswitchCheckBox2.Location = New System.Drawing.Point(20, 138)
        Me.dipswitchCheckBox2.Name = "dipswitchCheckBox2"
        Me.dipswitchCheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.dipswitchCheckBox2.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Switch 2: Buck 2"
        '
        'ButtonB2
        '
        Me.ButtonB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB2.BackColor = System.Drawing.Color.Red
        Me.ButtonB2.Enabled = False
        Me.ButtonB2.Location = New System.Drawing.Point(180, 130)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(160, 30)
        Me.ButtonB2.TabIndex = 5
        Me.ButtonB2.Text = "Buck 2 is disabled"
        Me.ButtonB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(370, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Buck 2"
        '
        'B2DirectActual
        '
        Me.B2DirectActual.Location = New System.Drawing.Point(450, 135)
        Me.B2DirectActual.Name = "B2DirectActual"
        Me.B2DirectActual.ReadOnly = True
        Me.B2DirectActual.Size = New System.Drawing.Size(60, 20)
        Me.B2DirectActual.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(514, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "V"
        '
        'ButtonB3
        '
        Me.ButtonB3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB3.BackColor = System.Drawing.Color.Red
        Me.ButtonB3.Enabled = False
        Me.ButtonB3.Location = New System.Drawing.Point(180, 170)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(160, 30)
        Me.ButtonB3.TabIndex = 7
        Me.ButtonB3.Text = "Buck 3 is disabled"
        Me.ButtonB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(370, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Buck 3"
        '
        'B3DirectActual
        '
        Me.B3DirectActual.Location = New System.Drawing.Point(450, 175)
        Me.B3DirectActual.Name = "B3DirectActual"
        Me.B3DirectActual.ReadOnly = True
        Me.B3DirectActual.Size = New System.Drawing.Size(60, 20)
        Me.B3DirectActual.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(514, 178)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "V"
        '
        'dipswitchCheckBox3
        '
        Me.dipswitchCheckBox3.AutoSize = True
        Me.dipswitchCheckBox3.Enabled = False
        Me.dipswitchCheckBox3.Location = New System.Drawing.Point(20, 218)
        Me.dipswitchCheckBox3.Name = "dipswitchCheckBox3"
        Me.dipswitchCheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.dipswitchCheckBox3.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Switch 3: BuckBoost"
        '
        'ButtonBB
        '
        Me.ButtonBB.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonBB.BackColor = System.Drawing.Color.Red
        Me.ButtonBB.Enabled = False
        Me.ButtonBB.Location = New System.Drawing.Point(180, 210)
        Me.ButtonBB.Name = "ButtonBB"
        Me.ButtonBB.Size = New System.Drawing.Size(160, 30)
        Me.ButtonBB.TabIndex = 10
        Me.ButtonBB.Text = "BuckBoost is disabled"
        Me.ButtonBB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonBB.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(370, 218)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "BuckBoost"
        '
        'BBDirectActual
        '
        Me.BBDirectActual.Location = New System.Drawing.Point(450, 215)
        Me.BBDirectActual.Name = "BBDirectActual"
        Me.BBDirectActual.ReadOnly = True
        Me.BBDirectActual.Size = New System.Drawing.Size(60, 20)
        Me.BBDirectActual.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(514, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "V"
        '
        'dipswitchCheckBox4
        '
        Me.dipswitchCheckBox4.AutoSize = True
        Me.dipswitchCheckBox4.Enabled = False
        Me.dipswitchCheckBox4.Location = New System.Drawing.Point(20, 258)
        Me.dipswitchCheckBox4.Name = "dipswitchCheckBox4"
        Me.dipswitchCheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.dipswitchCheckBox4.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Switch 4: LDO2"
        '
        'ButtonLDO2
        '
        Me.ButtonLDO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonLDO2.BackColor = System.Drawing.Color.Red
        Me.ButtonLDO2.Enabled = False
        Me.ButtonLDO2.Location = New System.Drawing.Point(180, 250)
        Me.ButtonLDO2.Name = "ButtonLDO2"
        Me.ButtonLDO2.Size = New System.Drawing.Size(160, 30)
        Me.ButtonLDO2.TabIndex = 13
        Me.ButtonLDO2.Text = "LDO2 is disabled"
        Me.ButtonLDO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonLDO2.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(370, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "LDO2"
        '
        'LDO2DirectActual
        '
        Me.LDO2DirectActual.Location = New System.Drawing.Point(450, 255)
        Me.LDO2DirectActual.Name = "LDO2DirectActual"
        Me.LDO2DirectActual.ReadOnly = True
        Me.LDO2DirectActual.Size = New System.Drawing.Size(60, 20)
        Me.LDO2DirectActual.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(514, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "V"
        '
        'dipswitchCheckBox5
        '
        Me.dipswitchCheckBox5.AutoSize = True
        Me.dipswitchCheckBox5.Enabled = False
        Me.dipswitchCheckBox5.Location = New System.Drawing.Point(20, 298)
        Me.dipswitchCheckBox5.Name = "dipswitchCheckBox5"
        Me.dipswitchCheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.dipswitchCheckBox5.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 298)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Switch 5: LDO3"
        '
        'ButtonLDO3
        '
        Me.ButtonLDO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonLDO3.BackColor = System.Drawing.Color.Red
        Me.ButtonLDO3.Enabled = False
        Me.ButtonLDO3.Location = New System.Drawing.Point(180, 290)
        Me.ButtonLDO3.Name = "ButtonLDO3"
        Me.ButtonLDO3.Size = New System.Drawing.Size(160, 30)
        Me.ButtonLDO3.TabIndex = 16
        Me.ButtonLDO3.Text = "LDO3 is disabled"
        Me.ButtonLDO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonLDO3.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(370, 298)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "LDO3"
        '
        'LDO3DirectActual
        '
        Me.LDO3DirectActual.Location = New System.Drawing.Point(450, 295)
        Me.LDO3DirectActual.Name = "LDO3DirectActual"
        Me.LDO3DirectActual.ReadOnly = True
        Me.LDO3DirectActual.Size = New System.Drawing.Size(60, 20)
        Me.LDO3DirectActual.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(514, 298)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "V"
        '
        'ButtonLDO4
        '
        Me.ButtonLDO4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonLDO4.BackColor = System.Drawing.Color.Red
        Me.ButtonLDO4.Enabled = False
        Me.ButtonLDO4.Location = New System.Drawing.Point(180, 330)
        Me.ButtonLDO4.Name = "ButtonLDO4"
        Me.ButtonLDO4.Size = New System.Drawing.Size(160, 30)
        Me.ButtonLDO4.TabIndex = 18
        Me.ButtonLDO4.Text = "LDO4 is disabled"
        Me.ButtonLDO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonLDO4.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(370, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "LDO4"
        '
        'LDO4DirectActual
        '
        Me.LDO4DirectActual.Location = New System.Drawing.Point(450, 335)
        Me.LDO4DirectActual.Name = "LDO4DirectActual"
        Me.LDO4DirectActual.ReadOnly = True
        Me.LDO4DirectActual.Size = New System.Drawing.Size(60, 20)
        Me.LDO4DirectActual.TabIndex = 19
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(514, 338)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "V"
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 15
        Me.LineShape1.X2 = 560
        Me.LineShape1.Y1 = 85
        Me.LineShape1.Y2 = 85
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 15
        Me.LineShape2.X2 = 560
        Me.LineShape2.Y1 = 125
        Me.LineShape2.Y2 = 125
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 15
        Me.LineShape3.X2 = 560
        Me.LineShape3.Y1 = 165
        Me.LineShape3.Y2 = 165
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 15
        Me.LineShape4.X2 = 560
        Me.LineShape4.Y1 = 205
        Me.LineShape4.Y2 = 205
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 15
        Me.LineShape5.X2 = 560
        Me.LineShape5.Y1 = 245
        Me.LineShape5.Y2 = 245
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 15
        Me.LineShape6.X2 = 560
        Me.LineShape6.Y1 = 285
        Me.LineShape6.Y2 = 285
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 15
        Me.LineShape7.X2 = 560
        Me.LineShape7.Y1 = 325
        Me.LineShape7.Y2 = 325
        '
        'ButtonSequenceMode
        '
        Me.ButtonSequenceMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonSequenceMode.BackColor = System.Drawing.Color.Red
        Me.ButtonSequenceMode.Location = New System.Drawing.Point(20, 12)
        Me.ButtonSequenceMode.Name = "ButtonSequenceMode"
        Me.ButtonSequenceMode.Size = New System.Drawing.Size(200, 30)
        Me.ButtonSequenceMode.TabIndex = 0
        Me.ButtonSequenceMode.Text = "Sequence Mode is disabled"
        Me.ButtonSequenceMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSequenceMode.UseVisualStyleBackColor = False
        '
        'DownloadTableButton
        '
        Me.DownloadTableButton.Location = New System.Drawing.Point(240, 12)
        Me.DownloadTableButton.Name = "DownloadTableButton"
        Me.DownloadTableButton.Size = New System.Drawing.Size(130, 30)
        Me.DownloadTableButton.TabIndex = 1
        Me.DownloadTableButton.Text = "Download Table"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(110, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Input"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(250, 58)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Delay"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(350, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Threshold"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(460, 58)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Measured"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(15, 84)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Buck 1"
        '
        'B1InputComboBox
        '
        Me.B1InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B1InputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO2", "LDO3", "LDO4", "Buck2", "Buck3", "Buck-Boost"})
        Me.B1InputComboBox.Location = New System.Drawing.Point(110, 80)
        Me.B1InputComboBox.Name = "B1InputComboBox"
        Me.B1InputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.B1InputComboBox.TabIndex = 2
        '
        'B1DelayComboBox
        '
        Me.B1DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B1DelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.B1DelayComboBox.Location = New System.Drawing.Point(250, 80)
        Me.B1DelayComboBox.Name = "B1DelayComboBox"
        Me.B1DelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.B1DelayComboBox.TabIndex = 3
        '
        'B1ThresholdTextBox
        '
        Me.B1ThresholdTextBox.Location = New System.Drawing.Point(350, 80)
        Me.B1ThresholdTextBox.Mask = "0.00"
        Me.B1ThresholdTextBox.Name = "B1ThresholdTextBox"
        Me.B1ThresholdTextBox.PromptChar = "#"c
        Me.B1ThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.B1ThresholdTextBox.TabIndex = 4
        Me.B1ThresholdTextBox.Text = "1.20"
        Me.B1ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(404, 83)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "V"
        '
        'B1TableActualTextBox
        '
        Me.B1TableActualTextBox.Location = New System.Drawing.Point(460, 80)
        Me.B1TableActualTextBox.Name = "B1TableActualTextBox"
        Me.B1TableActualTextBox.ReadOnly = True
        Me.B1TableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.B1TableActualTextBox.TabIndex = 5
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(524, 83)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "V"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(15, 118)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Buck 2"
        '
        'B2InputComboBox
        '
        Me.B2InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B2InputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO2", "LDO3", "LDO4", "Buck1", "Buck3", "Buck-Boost"})
        Me.B2InputComboBox.Location = New System.Drawing.Point(110, 114)
        Me.B2InputComboBox.Name = "B2InputComboBox"
        Me.B2InputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.B2InputComboBox.TabIndex = 6
        '
        'B2DelayComboBox
        '
        Me.B2DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B2DelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.B2DelayComboBox.Location = New System.Drawing.Point(250, 114)
        Me.B2DelayComboBox.Name = "B2DelayComboBox"
        Me.B2DelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.B2DelayComboBox.TabIndex = 7
        '
        'B2ThresholdTextBox
        '
        Me.B2ThresholdTextBox.Location = New System.Drawing.Point(350, 114)
        Me.B2ThresholdTextBox.Mask = "0.00"
        Me.B2ThresholdTextBox.Name = "B2ThresholdTextBox"
        Me.B2ThresholdTextBox.PromptChar = "#"c
        Me.B2ThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.B2ThresholdTextBox.TabIndex = 8
        Me.B2ThresholdTextBox.Text = "1.20"
        Me.B2ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(404, 117)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "V"
        '
        'B2TableActualTextBox
        '
        Me.B2TableActualTextBox.Location = New System.Drawing.Point(460, 114)
        Me.B2TableActualTextBox.Name = "B2TableActualTextBox"
        Me.B2TableActualTextBox.ReadOnly = True
        Me.B2TableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.B2TableActualTextBox.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(524, 117)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "V"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(15, 152)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Buck 3"
        '
        'B3InputComboBox
        '
        Me.B3InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B3InputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO2", "LDO3", "LDO4", "Buck1", "Buck2", "Buck-Boost"})
        Me.B3InputComboBox.Location = New System.Drawing.Point(110, 148)
        Me.B3InputComboBox.Name = "B3InputComboBox"
        Me.B3InputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.B3InputComboBox.TabIndex = 10
        '
        'B3DelayComboBox
        '
        Me.B3DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B3DelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.B3DelayComboBox.Location = New System.Drawing.Point(250, 148)
        Me.B3DelayComboBox.Name = "B3DelayComboBox"
        Me.B3DelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.B3DelayComboBox.TabIndex = 11
        '
        'B3ThresholdTextBox
        '
        Me.B3ThresholdTextBox.Location = New System.Drawing.Point(350, 148)
        Me.B3ThresholdTextBox.Mask = "0.00"
        Me.B3ThresholdTextBox.Name = "B3ThresholdTextBox"
        Me.B3ThresholdTextBox.PromptChar = "#"c
        Me.B3ThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.B3ThresholdTextBox.TabIndex = 12
        Me.B3ThresholdTextBox.Text = "1.20"
        Me.B3ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(404, 151)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "V"
        '
        'B3TableActualTextBox
        '
        Me.B3TableActualTextBox.Location = New System.Drawing.Point(460, 148)
        Me.B3TableActualTextBox.Name = "B3TableActualTextBox"
        Me.B3TableActualTextBox.ReadOnly = True
        Me.B3TableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.B3TableActualTextBox.TabIndex = 13
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(524, 151)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "V"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(15, 186)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "BuckBoost"
        '
        'BBInputComboBox
        '
        Me.BBInputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BBInputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO2", "LDO3", "LDO4", "Buck1", "Buck2", "Buck3"})
        Me.BBInputComboBox.Location = New System.Drawing.Point(110, 182)
        Me.BBInputComboBox.Name = "BBInputComboBox"
        Me.BBInputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BBInputComboBox.TabIndex = 14
        '
        'BBDelayComboBox
        '
        Me.BBDelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BBDelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.BBDelayComboBox.Location = New System.Drawing.Point(250, 182)
        Me.BBDelayComboBox.Name = "BBDelayComboBox"
        Me.BBDelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.BBDelayComboBox.TabIndex = 15
        '
        'BBThresholdTextBox
        '
        Me.BBThresholdTextBox.Location = New System.Drawing.Point(350, 182)
        Me.BBThresholdTextBox.Mask = "0.00"
        Me.BBThresholdTextBox.Name = "BBThresholdTextBox"
        Me.BBThresholdTextBox.PromptChar = "#"c
        Me.BBThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.BBThresholdTextBox.TabIndex = 16
        Me.BBThresholdTextBox.Text = "1.20"
        Me.BBThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(404, 185)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "V"
        '
        'BBTableActualTextBox
        '
        Me.BBTableActualTextBox.Location = New System.Drawing.Point(460, 182)
        Me.BBTableActualTextBox.Name = "BBTableActualTextBox"
        Me.BBTableActualTextBox.ReadOnly = True
        Me.BBTableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.BBTableActualTextBox.TabIndex = 17
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(524, 185)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "V"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(15, 220)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "LDO2"
        '
        'LDO2InputComboBox
        '
        Me.LDO2InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO2InputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO3", "LDO4", "Buck1", "Buck2", "Buck3", "Buck-Boost"})
        Me.LDO2InputComboBox.Location = New System.Drawing.Point(110, 216)
        Me.LDO2InputComboBox.Name = "LDO2InputComboBox"
        Me.LDO2InputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.LDO2InputComboBox.TabIndex = 18
        '
        'LDO2DelayComboBox
        '
        Me.LDO2DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO2DelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.LDO2DelayComboBox.Location = New System.Drawing.Point(250, 216)
        Me.LDO2DelayComboBox.Name = "LDO2DelayComboBox"
        Me.LDO2DelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.LDO2DelayComboBox.TabIndex = 19
        '
        'LDO2ThresholdTextBox
        '
        Me.LDO2ThresholdTextBox.Location = New System.Drawing.Point(350, 216)
        Me.LDO2ThresholdTextBox.Mask = "0.00"
        Me.LDO2ThresholdTextBox.Name = "LDO2ThresholdTextBox"
        Me.LDO2ThresholdTextBox.PromptChar = "#"c
        Me.LDO2ThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LDO2ThresholdTextBox.TabIndex = 20
        Me.LDO2ThresholdTextBox.Text = "1.20"
        Me.LDO2ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(404, 219)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "V"
        '
        'LDO2TableActualTextBox
        '
        Me.LDO2TableActualTextBox.Location = New System.Drawing.Point(460, 216)
        Me.LDO2TableActualTextBox.Name = "LDO2TableActualTextBox"
        Me.LDO2TableActualTextBox.ReadOnly = True
        Me.LDO2TableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.LDO2TableActualTextBox.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(524, 219)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "V"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(15, 254)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "LDO3"
        '
        'LDO3InputComboBox
        '
        Me.LDO3InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO3InputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO2", "LDO4", "Buck1", "Buck2", "Buck3", "Buck-Boost"})
        Me.LDO3InputComboBox.Location = New System.Drawing.Point(110, 250)
        Me.LDO3InputComboBox.Name = "LDO3InputComboBox"
        Me.LDO3InputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.LDO3InputComboBox.TabIndex = 22
        '
        'LDO3DelayComboBox
        '
        Me.LDO3DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO3DelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.LDO3DelayComboBox.Location = New System.Drawing.Point(250, 250)
        Me.LDO3DelayComboBox.Name = "LDO3DelayComboBox"
        Me.LDO3DelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.LDO3DelayComboBox.TabIndex = 23
        '
        'LDO3ThresholdTextBox
        '
        Me.LDO3ThresholdTextBox.Location = New System.Drawing.Point(350, 250)
        Me.LDO3ThresholdTextBox.Mask = "0.00"
        Me.LDO3ThresholdTextBox.Name = "LDO3ThresholdTextBox"
        Me.LDO3ThresholdTextBox.PromptChar = "#"c
        Me.LDO3ThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LDO3ThresholdTextBox.TabIndex = 24
        Me.LDO3ThresholdTextBox.Text = "1.20"
        Me.LDO3ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(404, 253)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "V"
        '
        'LDO3TableActualTextBox
        '
        Me.LDO3TableActualTextBox.Location = New System.Drawing.Point(460, 250)
        Me.LDO3TableActualTextBox.Name = "LDO3TableActualTextBox"
        Me.LDO3TableActualTextBox.ReadOnly = True
        Me.LDO3TableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.LDO3TableActualTextBox.TabIndex = 25
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(524, 253)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "V"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 288)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "LDO4"
        '
        'LDO4InputComboBox
        '
        Me.LDO4InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO4InputComboBox.Items.AddRange(New Object() {"VIN", "WAKE", "LDO2", "LDO3", "Buck1", "Buck2", "Buck3", "Buck-Boost"})
        Me.LDO4InputComboBox.Location = New System.Drawing.Point(110, 284)
        Me.LDO4InputComboBox.Name = "LDO4InputComboBox"
        Me.LDO4InputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.LDO4InputComboBox.TabIndex = 26
        '
        'LDO4DelayComboBox
        '
        Me.LDO4DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO4DelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.LDO4DelayComboBox.Location = New System.Drawing.Point(250, 284)
        Me.LDO4DelayComboBox.Name = "LDO4DelayComboBox"
        Me.LDO4DelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.LDO4DelayComboBox.TabIndex = 27
        '
        'LDO4ThresholdTextBox
        '
        Me.LDO4ThresholdTextBox.Location = New System.Drawing.Point(350, 284)
        Me.LDO4ThresholdTextBox.Mask = "0.00"
        Me.LDO4ThresholdTextBox.Name = "LDO4ThresholdTextBox"
        Me.LDO4ThresholdTextBox.PromptChar = "#"c
        Me.LDO4ThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LDO4ThresholdTextBox.TabIndex = 28
        Me.LDO4ThresholdTextBox.Text = "1.20"
        Me.LDO4ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(404, 287)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "V"
        '
        'LDO4TableActualTextBox
        '
        Me.LDO4TableActualTextBox.Location = New System.Drawing.Point(460, 284)
        Me.LDO4TableActualTextBox.Name = "LDO4TableActualTextBox"
        Me.LDO4TableActualTextBox.ReadOnly = True
        Me.LDO4TableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.LDO4TableActualTextBox.TabIndex = 29
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(524, 287)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "V"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 322)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "PWRON"
        '
        'PWRONInputComboBox
        '
        Me.PWRONInputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PWRONInputComboBox.Items.AddRange(New Object() {"VIN", "LDO2", "LDO3", "LDO4", "Buck1", "Buck2", "Buck3", "Buck-Boost"})
        Me.PWRONInputComboBox.Location = New System.Drawing.Point(110, 318)
        Me.PWRONInputComboBox.Name = "PWRONInputComboBox"
        Me.PWRONInputComboBox.Size = New System.Drawing.Size(130, 21)
        Me.PWRONInputComboBox.TabIndex = 30
        '
        'PWRONDelayComboBox
        '
        Me.PWRONDelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PWRONDelayComboBox.Items.AddRange(New Object() {"0 ms", "1 ms", "2 ms", "3 ms", "4 ms", "5 ms", "6 ms", "7 ms"})
        Me.PWRONDelayComboBox.Location = New System.Drawing.Point(250, 318)
        Me.PWRONDelayComboBox.Name = "PWRONDelayComboBox"
        Me.PWRONDelayComboBox.Size = New System.Drawing.Size(90, 21)
        Me.PWRONDelayComboBox.TabIndex = 31
        '
        'PWRONThresholdTextBox
        '
        Me.PWRONThresholdTextBox.Location = New System.Drawing.Point(350, 318)
        Me.PWRONThresholdTextBox.Mask = "0.00"
        Me.PWRONThresholdTextBox.Name = "PWRONThresholdTextBox"
        Me.PWRONThresholdTextBox.PromptChar = "#"c
        Me.PWRONThresholdTextBox.Size = New System.Drawing.Size(50, 20)
        Me.PWRONThresholdTextBox.TabIndex = 32
        Me.PWRONThresholdTextBox.Text = "1.20"
        Me.PWRONThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(404, 321)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "V"
        '
        'PWRONTableActualTextBox
        '
        Me.PWRONTableActualTextBox.Location = New System.Drawing.Point(460, 318)
        Me.PWRONTableActualTextBox.Name = "PWRONTableActualTextBox"
        Me.PWRONTableActualTextBox.ReadOnly = True
        Me.PWRONTableActualTextBox.Size = New System.Drawing.Size(60, 20)
        Me.PWRONTableActualTextBox.TabIndex = 33
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 10
        Me.LineShape8.X2 = 560
        Me.LineShape8.Y1 = 76
        Me.LineShape8.Y2 = 76
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 10
        Me.LineShape9.X2 = 560
        Me.LineShape9.Y1 = 110
        Me.LineShape9.Y2 = 110
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 10
        Me.LineShape10.X2 = 560
        Me.LineShape10.Y1 = 144
        Me.LineShape10.Y2 = 144
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 10
        Me.LineShape11.X2 = 560
        Me.LineShape11.Y1 = 178
        Me.LineShape11.Y2 = 178
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 10
        Me.LineShape12.X2 = 560
        Me.LineShape12.Y1 = 212
        Me.LineShape12.Y2 = 212
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 10
        Me.LineShape13.X2 = 560
        Me.LineShape13.Y1 = 246
        Me.LineShape13.Y2 = 246
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 10
        Me.LineShape14.X2 = 560
        Me.LineShape14.Y1 = 280
        Me.LineShape14.Y2 = 280
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 10
        Me.LineShape15.X2 = 560
        Me.LineShape15.Y1 = 314
        Me.LineShape15.Y2 = 314
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 104
        Me.LineShape16.X2 = 104
        Me.LineShape16.Y1 = 55
        Me.LineShape16.Y2 = 346
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 245
        Me.LineShape17.X2 = 245
        Me.LineShape17.Y1 = 55
        Me.LineShape17.Y2 = 346
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 345
        Me.LineShape18.X2 = 345
        Me.LineShape18.Y1 = 55
        Me.LineShape18.Y2 = 346
        '
        'LineShape19
        '
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 455
        Me.LineShape19.X2 = 455
        Me.LineShape19.Y1 = 55
        Me.LineShape19.Y2 = 346
        '
        'LineShape20
        '
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 10
        Me.LineShape20.X2 = 560
        Me.LineShape20.Y1 = 346
        Me.LineShape20.Y2 = 346
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(592, 374)
        Me.ShapeContainer1.TabStop = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8})
        Me.ShapeContainer2.Size = New System.Drawing.Size(592, 374)
        Me.ShapeContainer2.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(520, 422)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(92, 28)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        '
        'Sequencingform
        '
        Me.ClientSize = New System.Drawing.Size(624, 462)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Sequencingform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sequencing"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
