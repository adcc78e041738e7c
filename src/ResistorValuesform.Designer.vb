Partial Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RestoreRdefaults As System.Windows.Forms.Button
    Public WithEvents SensumLDO1Label As System.Windows.Forms.Label
    Public WithEvents RloLDO1senslabel As System.Windows.Forms.Label
    Public WithEvents RupLDO1senslabel As System.Windows.Forms.Label
    Public WithEvents SensumBBLabel As System.Windows.Forms.Label
    Public WithEvents RloBBsenslabel As System.Windows.Forms.Label
    Public WithEvents RupBBsenslabel As System.Windows.Forms.Label
    Public WithEvents SensumB3Label As System.Windows.Forms.Label
    Public WithEvents RloB3senslabel As System.Windows.Forms.Label
    Public WithEvents RupB3senslabel As System.Windows.Forms.Label
    Public WithEvents SensumB2Label As System.Windows.Forms.Label
    Public WithEvents RloB2senslabel As System.Windows.Forms.Label
    Public WithEvents RupB2senslabel As System.Windows.Forms.Label
    Public WithEvents SensumB1Label As System.Windows.Forms.Label
    Public WithEvents RloB1senslabel As System.Windows.Forms.Label
    Public WithEvents RupB1senslabel As System.Windows.Forms.Label
    Public WithEvents RloB1tollabel As System.Windows.Forms.Label
    Public WithEvents RloB1vallabel As System.Windows.Forms.Label
    Public WithEvents RupB1tollabel As System.Windows.Forms.Label
    Public WithEvents RupB1vallabel As System.Windows.Forms.Label
    Public WithEvents RloB2tollabel As System.Windows.Forms.Label
    Public WithEvents RloB2vallabel As System.Windows.Forms.Label
    Public WithEvents RupB2tollabel As System.Windows.Forms.Label
    Public WithEvents RupB2vallabel As System.Windows.Forms.Label
    Public WithEvents RloB3tollabel As System.Windows.Forms.Label
    Public WithEvents RloB3vallabel As System.Windows.Forms.Label
    Public WithEvents RupB3tollabel As System.Windows.Forms.Label
    Public WithEvents RupB3vallabel As System.Windows.Forms.Label
    Public WithEvents RloBBtollabel As System.Windows.Forms.Label
    Public WithEvents RloBBvallabel As System.Windows.Forms.Label
    Public WithEvents RupBBtollabel As System.Windows.Forms.Label
    Public WithEvents RupBBvallabel As System.Windows.Forms.Label
    Public WithEvents RloLDO1tollabel As System.Windows.Forms.Label
    Public WithEvents RloLDO1vallabel As System.Windows.Forms.Label
    Public WithEvents RupLDO1tollabel As System.Windows.Forms.Label
    Public WithEvents RupLDO1vallabel As System.Windows.Forms.Label
    Public WithEvents RloLDO1tol As System.Windows.Forms.TextBox
    Public WithEvents RloLDO1val As System.Windows.Forms.TextBox
    Public WithEvents RupLDO1tol As System.Windows.Forms.TextBox
    Public WithEvents RupLDO1val As System.Windows.Forms.TextBox
    Public WithEvents RloLDO1sens As System.Windows.Forms.TextBox
    Public WithEvents SenssumLDO1 As System.Windows.Forms.TextBox
    Public WithEvents RupLDO1sens As System.Windows.Forms.TextBox
    Public WithEvents RloBBsens As System.Windows.Forms.TextBox
    Public WithEvents SenssumBB As System.Windows.Forms.TextBox
    Public WithEvents RupBBsens As System.Windows.Forms.TextBox
    Public WithEvents RloBBtol As System.Windows.Forms.TextBox
    Public WithEvents RloBBval As System.Windows.Forms.TextBox
    Public WithEvents RupBBtol As System.Windows.Forms.TextBox
    Public WithEvents RupBBval As System.Windows.Forms.TextBox
    Public WithEvents RloB3sens As System.Windows.Forms.TextBox
    Public WithEvents SenssumB3 As System.Windows.Forms.TextBox
    Public WithEvents RupB3sens As System.Windows.Forms.TextBox
    Public WithEvents RloB3tol As System.Windows.Forms.TextBox
    Public WithEvents RloB3val As System.Windows.Forms.TextBox
    Public WithEvents RupB3tol As System.Windows.Forms.TextBox
    Public WithEvents RupB3val As System.Windows.Forms.TextBox
    Public WithEvents RloB2sens As System.Windows.Forms.TextBox
    Public WithEvents SenssumB2 As System.Windows.Forms.TextBox
    Public WithEvents RupB2sens As System.Windows.Forms.TextBox
    Public WithEvents RloB2tol As System.Windows.Forms.TextBox
    Public WithEvents RloB2val As System.Windows.Forms.TextBox
    Public WithEvents RupB2tol As System.Windows.Forms.TextBox
    Public WithEvents RupB2val As System.Windows.Forms.TextBox
    Public WithEvents RloB1sens As System.Windows.Forms.TextBox
    Public WithEvents SenssumB1 As System.Windows.Forms.TextBox
    Public WithEvents RupB1sens As System.Windows.Forms.TextBox
    Public WithEvents RloB1tol As System.Windows.Forms.TextBox
    Public WithEvents RloB1val As System.Windows.Forms.TextBox
    Public WithEvents RupB1tol As System.Windows.Forms.TextBox
    Public WithEvents RupB1val As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Public WithEvents RloLDO2tol As System.Windows.Forms.TextBox
    Public WithEvents RupLDO2senslabel As System.Windows.Forms.Label
    Public WithEvents SensumLDO2Label As System.Windows.Forms.Label
    Public WithEvents RloLDO2vallabel As System.Windows.Forms.Label
    Public WithEvents RloLDO2val As System.Windows.Forms.TextBox
    Public WithEvents RupLDO2tollabel As System.Windows.Forms.Label
    Public WithEvents B1SenSumLabel As System.Windows.Forms.Label
    Public WithEvents RloLDO2tollabel As System.Windows.Forms.Label
    Public WithEvents RupLDO2tol As System.Windows.Forms.TextBox
    Public WithEvents RupLDO2vallabel As System.Windows.Forms.Label
    Public WithEvents B1RloTolLabel As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.RupB1vallabel = New System.Windows.Forms.Label()
        Me.RupB1tollabel = New System.Windows.Forms.Label()
        Me.RupB1senslabel = New System.Windows.Forms.Label()
        Me.RupB1val = New System.Windows.Forms.TextBox()
        Me.B1RupTolLabel = New System.Windows.Forms.Label()
        Me.RupB1tol = New System.Windows.Forms.TextBox()
        Me.RupB1sens = New System.Windows.Forms.TextBox()
        Me.RloB1vallabel = New System.Windows.Forms.Label()
        Me.RloB1tollabel = New System.Windows.Forms.Label()
        Me.RloB1senslabel = New System.Windows.Forms.Label()
        Me.RloB1val = New System.Windows.Forms.TextBox()
        Me.B1RloTolLabel = New System.Windows.Forms.Label()
        Me.RloB1tol = New System.Windows.Forms.TextBox()
        Me.RloB1sens = New System.Windows.Forms.TextBox()
        Me.SensumB1Label = New System.Windows.Forms.Label()
        Me.SenssumB1 = New System.Windows.Forms.TextBox()
        Me.B1SenSumLabel = New System.Windows.Forms.Label()
        Me.RupB2vallabel = New System.Windows.Forms.Label()
        Me.RupB2tollabel = New System.Windows.Forms.Label()
        Me.RupB2senslabel = New System.Windows.Forms.Label()
        Me.RupB2val = New System.Windows.Forms.TextBox()
        Me.B2RupTolLabel = New System.Windows.Forms.Label()
        Me.RupB2tol = New System.Windows.Forms.TextBox()
        Me.RupB2sens = New System.Windows.Forms.TextBox()
        Me.RloB2vallabel = New System.Windows.Forms.Label()
        Me.RloB2tollabel = New System.Windows.Forms.Label()
        Me.RloB2senslabel = New System.Windows.Forms.Label()
        Me.RloB2val = New System.Windows.Forms.TextBox()
        Me.B2RloTolLabel = New System.Windows.Forms.Label()
        Me.RloB2tol = New System.Windows.Forms.TextBox()
        Me.RloB2sens = New System.Windows.Forms.TextBox()
        Me.SensumB2Label = New System.Windows.Forms.Label()
        Me.SenssumB2 = New System.Windows.Forms.TextBox()
        Me.B2SenSumLabel = New System.Windows.Forms.Label()
        Me.RupB3vallabel = New System.Windows.Forms.Label()
        Me.RupB3tollabel = New System.Windows.Forms.Label()
        Me.RupB3senslabel = New System.Windows.Forms.Label()
        Me.RupB3val = New System.Windows.Forms.TextBox()
        Me.B3RupTolLabel = New System.Windows.Forms.Label()
        Me.RupB3tol = New System.Windows.Forms.TextBox()
        Me.RupB3sens = New System.Windows.Forms.TextBox()
        Me.RloB3vallabel = New System.Windows.Forms.Label()
        Me.RloB3tollabel = New System.Windows.Forms.Label()
        Me.RloB3senslabel = New System.Windows.Forms.Label()
        Me.RloB3val = New System.Windows.Forms.TextBox()
        Me.B3RloTolLabel = New System.Windows.Forms.Label()
        Me.RloB3tol = New System.Windows.Forms.TextBox()
        Me.RloB3sens = New System.Windows.Forms.TextBox()
        Me.SensumB3Label = New System.Windows.Forms.Label()
        Me.SenssumB3 = New System.Windows.Forms.TextBox()
        Me.B3SenSumLabel = New System.Windows.Forms.Label()
        Me.RupBBvallabel = New System.Windows.Forms.Label()
        Me.RupBBtollabel = New System.Windows.Forms.Label()
        Me.RupBBsenslabel = New System.Windows.Forms.Label()
        Me.RupBBval = New System.Windows.Forms.TextBox()
        Me.BBRupTolLabel = New System.Windows.Forms.Label()
        Me.RupBBtol = New System.Windows.Forms.TextBox()
        Me.RupBBsens = New System.Windows.Forms.TextBox()
        Me.RloBBvallabel = New System.Windows.Forms.Label()
        Me.RloBBtollabel = New System.Windows.Forms.Label()
        Me.RloBBsenslabel = New System.Windows.Forms.Label()
        Me.RloBBval = New System.Windows.Forms.TextBox()
        Me.BBRloTolLabel = New System.Windows.Forms.Label()
        Me.RloBBtol = New System.Windows.Forms.TextBox()
        Me.RloBBsens = New System.Windows.Forms.TextBox()
        Me.SensumBBLabel = New System.Windows.Forms.Label()
        Me.SenssumBB = New System.Windows.Forms.TextBox()
        Me.BBSenSumLabel = New System.Windows.Forms.Label()
        Me.RupLDO1vallabel = New System.Windows.Forms.Label()
        Me.RupLDO1tollabel = New System.Windows.Forms.Label()
        Me.RupLDO1senslabel = New System.Windows.Forms.Label()
        Me.RupLDO1val = New System.Windows.Forms.TextBox()
        Me.LDO1RupTolLabel = New System.Windows.Forms.Label()
        Me.RupLDO1tol = New System.Windows.Forms.TextBox()
        Me.RupLDO1sens = New System.Windows.Forms.TextBox()
        Me.RloLDO1vallabel = New System.Windows.Forms.Label()
        Me.RloLDO1tollabel = New System.Windows.Forms.Label()
        Me.RloLDO1senslabel = New System.Windows.Forms.Label()
        Me.RloLDO1val = New System.Windows.Forms.TextBox()
        Me.LDO1RloTolLabel = New System.Windows.Forms.Label()
        Me.RloLDO1tol = New System.Windows.Forms.TextBox()
        Me.RloLDO1sens = New System.Windows.Forms.TextBox()
        Me.SensumLDO1Label = New System.Windows.Forms.Label()
        Me.SenssumLDO1 = New System.Windows.Forms.TextBox()
        Me.LDO1SenSumLabel = New System.Windows.Forms.Label()
        Me.RupLDO2vallabel = New System.Windows.Forms.Label()
        Me.RupLDO2tollabel = New System.Windows.Forms.Label()
        Me.RupLDO2senslabel = New System.Windows.Forms.Label()
        Me.RupLDO2val = New System.Windows.Forms.TextBox()
        Me.LDO2RupTolLabel = New System.Windows.Forms.Label()
        Me.RupLDO2tol = New System.Windows.Forms.TextBox()
        Me.RupLDO2sens = New System.Windows.Forms.TextBox()
        Me.RloLDO2vallabel = New System.Windows.Forms.Label()
        Me.RloLDO2tollabel = New System.Windows.Forms.Label()
        Me.RloLDO2senslabel = New System.Windows.Forms.Label()
        Me.RloLDO2val = New System.Windows.Forms.TextBox()
        Me.LDO2RloTolLabel = New System.Windows.Forms.Label()
        Me.RloLDO2tol = New System.Windows.Forms.TextBox()
        Me.RloLDO2sens = New System.Windows.Forms.TextBox()
        Me.SensumLDO2Label = New System.Windows.Forms.Label()
        Me.SenssumLDO2 = New System.Windows.Forms.TextBox()
        Me.LDO2SenSumLabel = New System.Windows.Forms.Label()
        Me.TxtVOUTx = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RestoreRdefaults = New System.Windows.Forms.Button()
        Me.cmdApply = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(200, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(360, 200)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RupB1val)
        Me.TabPage1.Controls.Add(Me.B1RupTolLabel)
        Me.TabPage1.Controls.Add(Me.RupB1tol)
        Me.TabPage1.Controls.Add(Me.RupB1sens)
        Me.TabPage1.Controls.Add(Me.RupB1vallabel)
        Me.TabPage1.Controls.Add(Me.RupB1tollabel)
        Me.TabPage1.Controls.Add(Me.RupB1senslabel)
        Me.TabPage1.Controls.Add(Me.RloB1val)
        Me.TabPage1.Controls.Add(Me.B1RloTolLabel)
        Me.TabPage1.Controls.Add(Me.RloB1tol)
        Me.TabPage1.Controls.Add(Me.RloB1sens)
        Me.TabPage1.Controls.Add(Me.RloB1vallabel)
        Me.TabPage1.Controls.Add(Me.RloB1tollabel)
        Me.TabPage1.Controls.Add(Me.RloB1senslabel)
        Me.TabPage1.Controls.Add(Me.SensumB1Label)
        Me.TabPage1.Controls.Add(Me.SenssumB1)
        Me.TabPage1.Controls.Add(Me.B1SenSumLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(352, 171)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Buck 1"
        '
        'RupB1vallabel
        '
        Me.RupB1vallabel.Location = New System.Drawing.Point(8, 10)
        Me.RupB1vallabel.Name = "RupB1vallabel"
        Me.RupB1vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RupB1vallabel.Text = "Rup (kOhm)"
        '
        'RupB1tollabel
        '
        Me.RupB1tollabel.Location = New System.Drawing.Point(128, 10)
        Me.RupB1tollabel.Name = "RupB1tollabel"
        Me.RupB1tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RupB1tollabel.Text = "Tolerance (%)"
        '
        'RupB1senslabel
        '
        Me.RupB1senslabel.Location = New System.Drawing.Point(240, 10)
        Me.RupB1senslabel.Name = "RupB1senslabel"
        Me.RupB1senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RupB1senslabel.Text = "Sensitivity (%)"
        '
        'RupB1val
        '
        Me.RupB1val.Location = New System.Drawing.Point(8, 28)
        Me.RupB1val.Name = "RupB1val"
        Me.RupB1val.Size = New System.Drawing.Size(90, 20)
        Me.RupB1val.TabIndex = 0
        '
        'B1RupTolLabel
        '
        Me.B1RupTolLabel.Location = New System.Drawing.Point(100, 30)
        Me.B1RupTolLabel.Name = "B1RupTolLabel"
        Me.B1RupTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.B1RupTolLabel.Text = "+/-"
        '
        'RupB1tol
        '
        Me.RupB1tol.Location = New System.Drawing.Point(128, 28)
        Me.RupB1tol.Name = "RupB1tol"
        Me.RupB1tol.Size = New System.Drawing.Size(90, 20)
        Me.RupB1tol.TabIndex = 1
        '
        'RupB1sens
        '
        Me.RupB1sens.Location = New System.Drawing.Point(240, 28)
        Me.RupB1sens.Name = "RupB1sens"
        Me.RupB1sens.ReadOnly = True
        Me.RupB1sens.Size = New System.Drawing.Size(90, 20)
        Me.RupB1sens.TabIndex = 4
        '
        'RloB1vallabel
        '
        Me.RloB1vallabel.Location = New System.Drawing.Point(8, 62)
        Me.RloB1vallabel.Name = "RloB1vallabel"
        Me.RloB1vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RloB1vallabel.Text = "Rlo (kOhm)"
        '
        'RloB1tollabel
        '
        Me.RloB1tollabel.Location = New System.Drawing.Point(128, 62)
        Me.RloB1tollabel.Name = "RloB1tollabel"
        Me.RloB1tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RloB1tollabel.Text = "Tolerance (%)"
        '
        'RloB1senslabel
        '
        Me.RloB1senslabel.Location = New System.Drawing.Point(240, 62)
        Me.RloB1senslabel.Name = "RloB1senslabel"
        Me.RloB1senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RloB1senslabel.Text = "Sensitivity (%)"
        '
        'RloB1val
        '
        Me.RloB1val.Location = New System.Drawing.Point(8, 80)
        Me.RloB1val.Name = "RloB1val"
        Me.RloB1val.Size = New System.Drawing.Size(90, 20)
        Me.RloB1val.TabIndex = 2
        '
        'B1RloTolLabel
        '
        Me.B1RloTolLabel.Location = New System.Drawing.Point(100, 82)
        Me.B1RloTolLabel.Name = "B1RloTolLabel"
        Me.B1RloTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.B1RloTolLabel.Text = "+/-"
        '
        'RloB1tol
        '
        Me.RloB1tol.Location = New System.Drawing.Point(128, 80)
        Me.RloB1tol.Name = "RloB1tol"
        Me.RloB1tol.Size = New System.Drawing.Size(90, 20)
        Me.RloB1tol.TabIndex = 3
        '
        'RloB1sens
        '
        Me.RloB1sens.Location = New System.Drawing.Point(240, 80)
        Me.RloB1sens.Name = "RloB1sens"
        Me.RloB1sens.ReadOnly = True
        Me.RloB1sens.Size = New System.Drawing.Size(90, 20)
        Me.RloB1sens.TabIndex = 5
        '
        'SensumB1Label
        '
        Me.SensumB1Label.Location = New System.Drawing.Point(240, 114)
        Me.SensumB1Label.Name = "SensumB1Label"
        Me.SensumB1Label.Size = New System.Drawing.Size(90, 16)
        Me.SensumB1Label.Text = "Sum (%)"
        '
        'SenssumB1
        '
        Me.SenssumB1.Location = New System.Drawing.Point(240, 132)
        Me.SenssumB1.Name = "SenssumB1"
        Me.SenssumB1.ReadOnly = True
        Me.SenssumB1.Size = New System.Drawing.Size(90, 20)
        Me.SenssumB1.TabIndex = 6
        '
        'B1SenSumLabel
        '
        Me.B1SenSumLabel.Location = New System.Drawing.Point(8, 134)
        Me.B1SenSumLabel.Name = "B1SenSumLabel"
        Me.B1SenSumLabel.Size = New System.Drawing.Size(226, 16)
        Me.B1SenSumLabel.Text = "Worst-case output error:"
        Me.B1SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RupB2val)
        Me.TabPage2.Controls.Add(Me.B2RupTolLabel)
        Me.TabPage2.Controls.Add(Me.RupB2tol)
        Me.TabPage2.Controls.Add(Me.RupB2sens)
        Me.TabPage2.Controls.Add(Me.RupB2vallabel)
        Me.TabPage2.Controls.Add(Me.RupB2tollabel)
        Me.TabPage2.Controls.Add(Me.RupB2senslabel)
        Me.TabPage2.Controls.Add(Me.RloB2val)
        Me.TabPage2.Controls.Add(Me.B2RloTolLabel)
        Me.TabPage2.Controls.Add(Me.RloB2tol)
        Me.TabPage2.Controls.Add(Me.RloB2sens)
        Me.TabPage2.Controls.Add(Me.RloB2vallabel)
        Me.TabPage2.Controls.Add(Me.RloB2tollabel)
        Me.TabPage2.Controls.Add(Me.RloB2senslabel)
        Me.TabPage2.Controls.Add(Me.SensumB2Label)
        Me.TabPage2.Controls.Add(Me.SenssumB2)
        Me.TabPage2.Controls.Add(Me.B2SenSumLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(352, 171)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Buck 2"
        '
        'RupB2vallabel
        '
        Me.RupB2vallabel.Location = New System.Drawing.Point(8, 10)
        Me.RupB2vallabel.Name = "RupB2vallabel"
        Me.RupB2vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RupB2vallabel.Text = "Rup (kOhm)"
        '
        'RupB2tollabel
        '
        Me.RupB2tollabel.Location = New System.Drawing.Point(128, 10)
        Me.RupB2tollabel.Name = "RupB2tollabel"
        Me.RupB2tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RupB2tollabel.Text = "Tolerance (%)"
        '
        'RupB2senslabel
        '
        Me.RupB2senslabel.Location = New System.Drawing.Point(240, 10)
        Me.RupB2senslabel.Name = "RupB2senslabel"
        Me.RupB2senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RupB2senslabel.Text = "Sensitivity (%)"
        '
        'RupB2val
        '
        Me.RupB2val.Location = New System.Drawing.Point(8, 28)
        Me.RupB2val.Name = "RupB2val"
        Me.RupB2val.Size = New System.Drawing.Size(90, 20)
        Me.RupB2val.TabIndex = 0
        '
        'B2RupTolLabel
        '
        Me.B2RupTolLabel.Location = New System.Drawing.Point(100, 30)
        Me.B2RupTolLabel.Name = "B2RupTolLabel"
        Me.B2RupTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.B2RupTolLabel.Text = "+/-"
        '
        'RupB2tol
        '
        Me.RupB2tol.Location = New System.Drawing.Point(128, 28)
        Me.RupB2tol.Name = "RupB2tol"
        Me.RupB2tol.Size = New System.Drawing.Size(90, 20)
        Me.RupB2tol.TabIndex = 1
        '
        'RupB2sens
        '
        Me.RupB2sens.Location = New System.Drawing.Point(240, 28)
        Me.RupB2sens.Name = "RupB2sens"
        Me.RupB2sens.ReadOnly = True
        Me.RupB2sens.Size = New System.Drawing.Size(90, 20)
        Me.RupB2sens.TabIndex = 4
        '
        'RloB2vallabel
        '
        Me.RloB2vallabel.Location = New System.Drawing.Point(8, 62)
        Me.RloB2vallabel.Name = "RloB2vallabel"
        Me.RloB2vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RloB2vallabel.Text = "Rlo (kOhm)"
        '
        'RloB2tollabel
        '
        Me.RloB2tollabel.Location = New System.Drawing.Point(128, 62)
        Me.RloB2tollabel.Name = "RloB2tollabel"
        Me.RloB2tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RloB2tollabel.Text = "Tolerance (%)"
        '
        'RloB2senslabel
        '
        Me.RloB2senslabel.Location = New System.Drawing.Point(240, 62)
        Me.RloB2senslabel.Name = "RloB2senslabel"
        Me.RloB2senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RloB2senslabel.Text = "Sensitivity (%)"
        '
        'RloB2val
        '
        Me.RloB2val.Location = New System.Drawing.Point(8, 80)
        Me.RloB2val.Name = "RloB2val"
        Me.RloB2val.Size = New System.Drawing.Size(90, 20)
        Me.RloB2val.TabIndex = 2
        '
        'B2RloTolLabel
        '
        Me.B2RloTolLabel.Location = New System.Drawing.Point(100, 82)
        Me.B2RloTolLabel.Name = "B2RloTolLabel"
        Me.B2RloTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.B2RloTolLabel.Text = "+/-"
        '
        'RloB2tol
        '
        Me.RloB2tol.Location = New System.Drawing.Point(128, 80)
        Me.RloB2tol.Name = "RloB2tol"
        Me.RloB2tol.Size = New System.Drawing.Size(90, 20)
        Me.RloB2tol.TabIndex = 3
        '
        'RloB2sens
        '
        Me.RloB2sens.Location = New System.Drawing.Point(240, 80)
        Me.RloB2sens.Name = "RloB2sens"
        Me.RloB2sens.ReadOnly = True
        Me.RloB2sens.Size = New System.Drawing.Size(90, 20)
        Me.RloB2sens.TabIndex = 5
        '
        'SensumB2Label
        '
        Me.SensumB2Label.Location = New System.Drawing.Point(240, 114)
        Me.SensumB2Label.Name = "SensumB2Label"
        Me.SensumB2Label.Size = New System.Drawing.Size(90, 16)
        Me.SensumB2Label.Text = "Sum (%)"
        '
        'SenssumB2
        '
        Me.SenssumB2.Location = New System.Drawing.Point(240, 132)
        Me.SenssumB2.Name = "SenssumB2"
        Me.SenssumB2.ReadOnly = True
        Me.SenssumB2.Size = New System.Drawing.Size(90, 20)
        Me.SenssumB2.TabIndex = 6
        '
        'B2SenSumLabel
        '
        Me.B2SenSumLabel.Location = New System.Drawing.Point(8, 134)
        Me.B2SenSumLabel.Name = "B2SenSumLabel"
        Me.B2SenSumLabel.Size = New System.Drawing.Size(226, 16)
        Me.B2SenSumLabel.Text = "Worst-case output error:"
        Me.B2SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RupB3val)
        Me.TabPage3.Controls.Add(Me.B3RupTolLabel)
        Me.TabPage3.Controls.Add(Me.RupB3tol)
        Me.TabPage3.Controls.Add(Me.RupB3sens)
        Me.TabPage3.Controls.Add(Me.RupB3vallabel)
        Me.TabPage3.Controls.Add(Me.RupB3tollabel)
        Me.TabPage3.Controls.Add(Me.RupB3senslabel)
        Me.TabPage3.Controls.Add(Me.RloB3val)
        Me.TabPage3.Controls.Add(Me.B3RloTolLabel)
        Me.TabPage3.Controls.Add(Me.RloB3tol)
        Me.TabPage3.Controls.Add(Me.RloB3sens)
        Me.TabPage3.Controls.Add(Me.RloB3vallabel)
        Me.TabPage3.Controls.Add(Me.RloB3tollabel)
        Me.TabPage3.Controls.Add(Me.RloB3senslabel)
        Me.TabPage3.Controls.Add(Me.SensumB3Label)
        Me.TabPage3.Controls.Add(Me.SenssumB3)
        Me.TabPage3.Controls.Add(Me.B3SenSumLabel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(352, 171)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Buck 3"
        '
        'RupB3vallabel
        '
        Me.RupB3vallabel.Location = New System.Drawing.Point(8, 10)
        Me.RupB3vallabel.Name = "RupB3vallabel"
        Me.RupB3vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RupB3vallabel.Text = "Rup (kOhm)"
        '
        'RupB3tollabel
        '
        Me.RupB3tollabel.Location = New System.Drawing.Point(128, 10)
        Me.RupB3tollabel.Name = "RupB3tollabel"
        Me.RupB3tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RupB3tollabel.Text = "Tolerance (%)"
        '
        'RupB3senslabel
        '
        Me.RupB3senslabel.Location = New System.Drawing.Point(240, 10)
        Me.RupB3senslabel.Name = "RupB3senslabel"
        Me.RupB3senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RupB3senslabel.Text = "Sensitivity (%)"
        '
        'RupB3val
        '
        Me.RupB3val.Location = New System.Drawing.Point(8, 28)
        Me.RupB3val.Name = "RupB3val"
        Me.RupB3val.Size = New System.Drawing.Size(90, 20)
        Me.RupB3val.TabIndex = 0
        '
        'B3RupTolLabel
        '
        Me.B3RupTolLabel.Location = New System.Drawing.Point(100, 30)
        Me.B3RupTolLabel.Name = "B3RupTolLabel"
        Me.B3RupTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.B3RupTolLabel.Text = "+/-"
        '
        'RupB3tol
        '
        Me.RupB3tol.Location = New System.Drawing.Point(128, 28)
        Me.RupB3tol.Name = "RupB3tol"
        Me.RupB3tol.Size = New System.Drawing.Size(90, 20)
        Me.RupB3tol.TabIndex = 1
        '
        'RupB3sens
        '
        Me.RupB3sens.Location = New System.Drawing.Point(240, 28)
        Me.RupB3sens.Name = "RupB3sens"
        Me.RupB3sens.ReadOnly = True
        Me.RupB3sens.Size = New System.Drawing.Size(90, 20)
        Me.RupB3sens.TabIndex = 4
        '
        'RloB3vallabel
        '
        Me.RloB3vallabel.Location = New System.Drawing.Point(8, 62)
        Me.RloB3vallabel.Name = "RloB3vallabel"
        Me.RloB3vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RloB3vallabel.Text = "Rlo (kOhm)"
        '
        'RloB3tollabel
        '
        Me.RloB3tollabel.Location = New System.Drawing.Point(128, 62)
        Me.RloB3tollabel.Name = "RloB3tollabel"
        Me.RloB3tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RloB3tollabel.Text = "Tolerance (%)"
        '
        'RloB3senslabel
        '
        Me.RloB3senslabel.Location = New System.Drawing.Point(240, 62)
        Me.RloB3senslabel.Name = "RloB3senslabel"
        Me.RloB3senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RloB3senslabel.Text = "Sensitivity (%)"
        '
        'RloB3val
        '
        Me.RloB3val.Location = New System.Drawing.Point(8, 80)
        Me.RloB3val.Name = "RloB3val"
        Me.RloB3val.Size = New System.Drawing.Size(90, 20)
        Me.RloB3val.TabIndex = 2
        '
        'B3RloTolLabel
        '
        Me.B3RloTolLabel.Location = New System.Drawing.Point(100, 82)
        Me.B3RloTolLabel.Name = "B3RloTolLabel"
        Me.B3RloTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.B3RloTolLabel.Text = "+/-"
        '
        'RloB3tol
        '
        Me.RloB3tol.Location = New System.Drawing.Point(128, 80)
        Me.RloB3tol.Name = "RloB3tol"
        Me.RloB3tol.Size = New System.Drawing.Size(90, 20)
        Me.RloB3tol.TabIndex = 3
        '
        'RloB3sens
        '
        Me.RloB3sens.Location = New System.Drawing.Point(240, 80)
        Me.RloB3sens.Name = "RloB3sens"
        Me.RloB3sens.ReadOnly = True
        Me.RloB3sens.Size = New System.Drawing.Size(90, 20)
        Me.RloB3sens.TabIndex = 5
        '
        'SensumB3Label
        '
        Me.SensumB3Label.Location = New System.Drawing.Point(240, 114)
        Me.SensumB3Label.Name = "SensumB3Label"
        Me.SensumB3Label.Size = New System.Drawing.Size(90, 16)
        Me.SensumB3Label.Text = "Sum (%)"
        '
        'SenssumB3
        '
        Me.SenssumB3.Location = New System.Drawing.Point(240, 132)
        Me.SenssumB3.Name = "SenssumB3"
        Me.SenssumB3.ReadOnly = True
        Me.SenssumB3.Size = New System.Drawing.Size(90, 20)
        Me.SenssumB3.TabIndex = 6
        '
        'B3SenSumLabel
        '
        Me.B3SenSumLabel.Location = New System.Drawing.Point(8, 134)
        Me.B3SenSumLabel.Name = "B3SenSumLabel"
        Me.B3SenSumLabel.Size = New System.Drawing.Size(226, 16)
        Me.B3SenSumLabel.Text = "Worst-case output error:"
        Me.B3SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RupBBval)
        Me.TabPage4.Controls.Add(Me.BBRupTolLabel)
        Me.TabPage4.Controls.Add(Me.RupBBtol)
        Me.TabPage4.Controls.Add(Me.RupBBsens)
        Me.TabPage4.Controls.Add(Me.RupBBvallabel)
        Me.TabPage4.Controls.Add(Me.RupBBtollabel)
        Me.TabPage4.Controls.Add(Me.RupBBsenslabel)
        Me.TabPage4.Controls.Add(Me.RloBBval)
        Me.TabPage4.Controls.Add(Me.BBRloTolLabel)
        Me.TabPage4.Controls.Add(Me.RloBBtol)
        Me.TabPage4.Controls.Add(Me.RloBBsens)
        Me.TabPage4.Controls.Add(Me.RloBBvallabel)
        Me.TabPage4.Controls.Add(Me.RloBBtollabel)
        Me.TabPage4.Controls.Add(Me.RloBBsenslabel)
        Me.TabPage4.Controls.Add(Me.SensumBBLabel)
        Me.TabPage4.Controls.Add(Me.SenssumBB)
        Me.TabPage4.Controls.Add(Me.BBSenSumLabel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(352, 171)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Buck-Boost"
        '
        'RupBBvallabel
        '
        Me.RupBBvallabel.Location = New System.Drawing.Point(8, 10)
        Me.RupBBvallabel.Name = "RupBBvallabel"
        Me.RupBBvallabel.Size = New System.Drawing.Size(90, 16)
        Me.RupBBvallabel.Text = "Rup (kOhm)"
        '
        'RupBBtollabel
        '
        Me.RupBBtollabel.Location = New System.Drawing.Point(128, 10)
        Me.RupBBtollabel.Name = "RupBBtollabel"
        Me.RupBBtollabel.Size = New System.Drawing.Size(90, 16)
        Me.RupBBtollabel.Text = "Tolerance (%)"
        '
        'RupBBsenslabel
        '
        Me.RupBBsenslabel.Location = New System.Drawing.Point(240, 10)
        Me.RupBBsenslabel.Name = "RupBBsenslabel"
        Me.RupBBsenslabel.Size = New System.Drawing.Size(100, 16)
        Me.RupBBsenslabel.Text = "Sensitivity (%)"
        '
        'RupBBval
        '
        Me.RupBBval.Location = New System.Drawing.Point(8, 28)
        Me.RupBBval.Name = "RupBBval"
        Me.RupBBval.Size = New System.Drawing.Size(90, 20)
        Me.RupBBval.TabIndex = 0
        '
        'BBRupTolLabel
        '
        Me.BBRupTolLabel.Location = New System.Drawing.Point(100, 30)
        Me.BBRupTolLabel.Name = "BBRupTolLabel"
        Me.BBRupTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.BBRupTolLabel.Text = "+/-"
        '
        'RupBBtol
        '
        Me.RupBBtol.Location = New System.Drawing.Point(128, 28)
        Me.RupBBtol.Name = "RupBBtol"
        Me.RupBBtol.Size = New System.Drawing.Size(90, 20)
        Me.RupBBtol.TabIndex = 1
        '
        'RupBBsens
        '
        Me.RupBBsens.Location = New System.Drawing.Point(240, 28)
        Me.RupBBsens.Name = "RupBBsens"
        Me.RupBBsens.ReadOnly = True
        Me.RupBBsens.Size = New System.Drawing.Size(90, 20)
        Me.RupBBsens.TabIndex = 4
        '
        'RloBBvallabel
        '
        Me.RloBBvallabel.Location = New System.Drawing.Point(8, 62)
        Me.RloBBvallabel.Name = "RloBBvallabel"
        Me.RloBBvallabel.Size = New System.Drawing.Size(90, 16)
        Me.RloBBvallabel.Text = "Rlo (kOhm)"
        '
        'RloBBtollabel
        '
        Me.RloBBtollabel.Location = New System.Drawing.Point(128, 62)
        Me.RloBBtollabel.Name = "RloBBtollabel"
        Me.RloBBtollabel.Size = New System.Drawing.Size(90, 16)
        Me.RloBBtollabel.Text = "Tolerance (%)"
        '
        'RloBBsenslabel
        '
        Me.RloBBsenslabel.Location = New System.Drawing.Point(240, 62)
        Me.RloBBsenslabel.Name = "RloBBsenslabel"
        Me.RloBBsenslabel.Size = New System.Drawing.Size(100, 16)
        Me.RloBBsenslabel.Text = "Sensitivity (%)"
        '
        'RloBBval
        '
        Me.RloBBval.Location = New System.Drawing.Point(8, 80)
        Me.RloBBval.Name = "RloBBval"
        Me.RloBBval.Size = New System.Drawing.Size(90, 20)
        Me.RloBBval.TabIndex = 2
        '
        'BBRloTolLabel
        '
        Me.BBRloTolLabel.Location = New System.Drawing.Point(100, 82)
        Me.BBRloTolLabel.Name = "BBRloTolLabel"
        Me.BBRloTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.BBRloTolLabel.Text = "+/-"
        '
        'RloBBtol
        '
        Me.RloBBtol.Location = New System.Drawing.Point(128, 80)
        Me.RloBBtol.Name = "RloBBtol"
        Me.RloBBtol.Size = New System.Drawing.Size(90, 20)
        Me.RloBBtol.TabIndex = 3
        '
        'RloBBsens
        '
        Me.RloBBsens.Location = New System.Drawing.Point(240, 80)
        Me.RloBBsens.Name = "RloBBsens"
        Me.RloBBsens.ReadOnly = True
        Me.RloBBsens.Size = New System.Drawing.Size(90, 20)
        Me.RloBBsens.TabIndex = 5
        '
        'SensumBBLabel
        '
        Me.SensumBBLabel.Location = New System.Drawing.Point(240, 114)
        Me.SensumBBLabel.Name = "SensumBBLabel"
        Me.SensumBBLabel.Size = New System.Drawing.Size(90, 16)
        Me.SensumBBLabel.Text = "Sum (%)"
        '
        'SenssumBB
        '
        Me.SenssumBB.Location = New System.Drawing.Point(240, 132)
        Me.SenssumBB.Name = "SenssumBB"
        Me.SenssumBB.ReadOnly = True
        Me.SenssumBB.Size = New System.Drawing.Size(90, 20)
        Me.SenssumBB.TabIndex = 6
        '
        'BBSenSumLabel
        '
        Me.BBSenSumLabel.Location = New System.Drawing.Point(8, 134)
        Me.BBSenSumLabel.Name = "BBSenSumLabel"
        Me.BBSenSumLabel.Size = New System.Drawing.Size(226, 16)
        Me.BBSenSumLabel.Text = "Worst-case output error:"
        Me.BBSenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RupLDO1val)
        Me.TabPage5.Controls.Add(Me.LDO1RupTolLabel)
        Me.TabPage5.Controls.Add(Me.RupLDO1tol)
        Me.TabPage5.Controls.Add(Me.RupLDO1sens)
        Me.TabPage5.Controls.Add(Me.RupLDO1vallabel)
        Me.TabPage5.Controls.Add(Me.RupLDO1tollabel)
        Me.TabPage5.Controls.Add(Me.RupLDO1senslabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1val)
        Me.TabPage5.Controls.Add(Me.LDO1RloTolLabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1tol)
        Me.TabPage5.Controls.Add(Me.RloLDO1sens)
        Me.TabPage5.Controls.Add(Me.RloLDO1vallabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1tollabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1senslabel)
        Me.TabPage5.Controls.Add(Me.SensumLDO1Label)
        Me.TabPage5.Controls.Add(Me.SenssumLDO1)
        Me.TabPage5.Controls.Add(Me.LDO1SenSumLabel)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(352, 171)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "LDO1"
        '
        'RupLDO1vallabel
        '
        Me.RupLDO1vallabel.Location = New System.Drawing.Point(8, 10)
        Me.RupLDO1vallabel.Name = "RupLDO1vallabel"
        Me.RupLDO1vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RupLDO1vallabel.Text = "Rup (kOhm)"
        '
        'RupLDO1tollabel
        '
        Me.RupLDO1tollabel.Location = New System.Drawing.Point(128, 10)
        Me.RupLDO1tollabel.Name = "RupLDO1tollabel"
        Me.RupLDO1tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RupLDO1tollabel.Text = "Tolerance (%)"
        '
        'RupLDO1senslabel
        '
        Me.RupLDO1senslabel.Location = New System.Drawing.Point(240, 10)
        Me.RupLDO1senslabel.Name = "RupLDO1senslabel"
        Me.RupLDO1senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RupLDO1senslabel.Text = "Sensitivity (%)"
        '
        'RupLDO1val
        '
        Me.RupLDO1val.Location = New System.Drawing.Point(8, 28)
        Me.RupLDO1val.Name = "RupLDO1val"
        Me.RupLDO1val.Size = New System.Drawing.Size(90, 20)
        Me.RupLDO1val.TabIndex = 0
        '
        'LDO1RupTolLabel
        '
        Me.LDO1RupTolLabel.Location = New System.Drawing.Point(100, 30)
        Me.LDO1RupTolLabel.Name = "LDO1RupTolLabel"
        Me.LDO1RupTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.LDO1RupTolLabel.Text = "+/-"
        '
        'RupLDO1tol
        '
        Me.RupLDO1tol.Location = New System.Drawing.Point(128, 28)
        Me.RupLDO1tol.Name = "RupLDO1tol"
        Me.RupLDO1tol.Size = New System.Drawing.Size(90, 20)
        Me.RupLDO1tol.TabIndex = 1
        '
        'RupLDO1sens
        '
        Me.RupLDO1sens.Location = New System.Drawing.Point(240, 28)
        Me.RupLDO1sens.Name = "RupLDO1sens"
        Me.RupLDO1sens.ReadOnly = True
        Me.RupLDO1sens.Size = New System.Drawing.Size(90, 20)
        Me.RupLDO1sens.TabIndex = 4
        '
        'RloLDO1vallabel
        '
        Me.RloLDO1vallabel.Location = New System.Drawing.Point(8, 62)
        Me.RloLDO1vallabel.Name = "RloLDO1vallabel"
        Me.RloLDO1vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RloLDO1vallabel.Text = "Rlo (kOhm)"
        '
        'RloLDO1tollabel
        '
        Me.RloLDO1tollabel.Location = New System.Drawing.Point(128, 62)
        Me.RloLDO1tollabel.Name = "RloLDO1tollabel"
        Me.RloLDO1tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RloLDO1tollabel.Text = "Tolerance (%)"
        '
        'RloLDO1senslabel
        '
        Me.RloLDO1senslabel.Location = New System.Drawing.Point(240, 62)
        Me.RloLDO1senslabel.Name = "RloLDO1senslabel"
        Me.RloLDO1senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RloLDO1senslabel.Text = "Sensitivity (%)"
        '
        'RloLDO1val
        '
        Me.RloLDO1val.Location = New System.Drawing.Point(8, 80)
        Me.RloLDO1val.Name = "RloLDO1val"
        Me.RloLDO1val.Size = New System.Drawing.Size(90, 20)
        Me.RloLDO1val.TabIndex = 2
        '
        'LDO1RloTolLabel
        '
        Me.LDO1RloTolLabel.Location = New System.Drawing.Point(100, 82)
        Me.LDO1RloTolLabel.Name = "LDO1RloTolLabel"
        Me.LDO1RloTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.LDO1RloTolLabel.Text = "+/-"
        '
        'RloLDO1tol
        '
        Me.RloLDO1tol.Location = New System.Drawing.Point(128, 80)
        Me.RloLDO1tol.Name = "RloLDO1tol"
        Me.RloLDO1tol.Size = New System.Drawing.Size(90, 20)
        Me.RloLDO1tol.TabIndex = 3
        '
        'RloLDO1sens
        '
        Me.RloLDO1sens.Location = New System.Drawing.Point(240, 80)
        Me.RloLDO1sens.Name = "RloLDO1sens"
        Me.RloLDO1sens.ReadOnly = True
        Me.RloLDO1sens.Size = New System.Drawing.Size(90, 20)
        Me.RloLDO1sens.TabIndex = 5
        '
        'SensumLDO1Label
        '
        Me.SensumLDO1Label.Location = New System.Drawing.Point(240, 114)
        Me.SensumLDO1Label.Name = "SensumLDO1Label"
        Me.SensumLDO1Label.Size = New System.Drawing.Size(90, 16)
        Me.SensumLDO1Label.Text = "Sum (%)"
        '
        'SenssumLDO1
        '
        Me.SenssumLDO1.Location = New System.Drawing.Point(240, 132)
        Me.SenssumLDO1.Name = "SenssumLDO1"
        Me.SenssumLDO1.ReadOnly = True
        Me.SenssumLDO1.Size = New System.Drawing.Size(90, 20)
        Me.SenssumLDO1.TabIndex = 6
        '
        'LDO1SenSumLabel
        '
        Me.LDO1SenSumLabel.Location = New System.Drawing.Point(8, 134)
        Me.LDO1SenSumLabel.Name = "LDO1SenSumLabel"
        Me.LDO1SenSumLabel.Size = New System.Drawing.Size(226, 16)
        Me.LDO1SenSumLabel.Text = "Worst-case output error:"
        Me.LDO1SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RupLDO2val)
        Me.TabPage6.Controls.Add(Me.LDO2RupTolLabel)
        Me.TabPage6.Controls.Add(Me.RupLDO2tol)
        Me.TabPage6.Controls.Add(Me.RupLDO2sens)
        Me.TabPage6.Controls.Add(Me.RupLDO2vallabel)
        Me.TabPage6.Controls.Add(Me.RupLDO2tollabel)
        Me.TabPage6.Controls.Add(Me.RupLDO2senslabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2val)
        Me.TabPage6.Controls.Add(Me.LDO2RloTolLabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2tol)
        Me.TabPage6.Controls.Add(Me.RloLDO2sens)
        Me.TabPage6.Controls.Add(Me.RloLDO2vallabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2tollabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2senslabel)
        Me.TabPage6.Controls.Add(Me.SensumLDO2Label)
        Me.TabPage6.Controls.Add(Me.SenssumLDO2)
        Me.TabPage6.Controls.Add(Me.LDO2SenSumLabel)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(352, 171)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "LDO2"
        '
        'RupLDO2vallabel
        '
        Me.RupLDO2vallabel.Location = New System.Drawing.Point(8, 10)
        Me.RupLDO2vallabel.Name = "RupLDO2vallabel"
        Me.RupLDO2vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RupLDO2vallabel.Text = "Rup (kOhm)"
        '
        'RupLDO2tollabel
        '
        Me.RupLDO2tollabel.Location = New System.Drawing.Point(128, 10)
        Me.RupLDO2tollabel.Name = "RupLDO2tollabel"
        Me.RupLDO2tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RupLDO2tollabel.Text = "Tolerance (%)"
        '
        'RupLDO2senslabel
        '
        Me.RupLDO2senslabel.Location = New System.Drawing.Point(240, 10)
        Me.RupLDO2senslabel.Name = "RupLDO2senslabel"
        Me.RupLDO2senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RupLDO2senslabel.Text = "Sensitivity (%)"
        '
        'RupLDO2val
        '
        Me.RupLDO2val.Location = New System.Drawing.Point(8, 28)
        Me.RupLDO2val.Name = "RupLDO2val"
        Me.RupLDO2val.Size = New System.Drawing.Size(90, 20)
        Me.RupLDO2val.TabIndex = 0
        '
        'LDO2RupTolLabel
        '
        Me.LDO2RupTolLabel.Location = New System.Drawing.Point(100, 30)
        Me.LDO2RupTolLabel.Name = "LDO2RupTolLabel"
        Me.LDO2RupTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.LDO2RupTolLabel.Text = "+/-"
        '
        'RupLDO2tol
        '
        Me.RupLDO2tol.Location = New System.Drawing.Point(128, 28)
        Me.RupLDO2tol.Name = "RupLDO2tol"
        Me.RupLDO2tol.Size = New System.Drawing.Size(90, 20)
        Me.RupLDO2tol.TabIndex = 1
        '
        'RupLDO2sens
        '
        Me.RupLDO2sens.Location = New System.Drawing.Point(240, 28)
        Me.RupLDO2sens.Name = "RupLDO2sens"
        Me.RupLDO2sens.ReadOnly = True
        Me.RupLDO2sens.Size = New System.Drawing.Size(90, 20)
        Me.RupLDO2sens.TabIndex = 4
        '
        'RloLDO2vallabel
        '
        Me.RloLDO2vallabel.Location = New System.Drawing.Point(8, 62)
        Me.RloLDO2vallabel.Name = "RloLDO2vallabel"
        Me.RloLDO2vallabel.Size = New System.Drawing.Size(90, 16)
        Me.RloLDO2vallabel.Text = "Rlo (kOhm)"
        '
        'RloLDO2tollabel
        '
        Me.RloLDO2tollabel.Location = New System.Drawing.Point(128, 62)
        Me.RloLDO2tollabel.Name = "RloLDO2tollabel"
        Me.RloLDO2tollabel.Size = New System.Drawing.Size(90, 16)
        Me.RloLDO2tollabel.Text = "Tolerance (%)"
        '
        'RloLDO2senslabel
        '
        Me.RloLDO2senslabel.Location = New System.Drawing.Point(240, 62)
        Me.RloLDO2senslabel.Name = "RloLDO2senslabel"
        Me.RloLDO2senslabel.Size = New System.Drawing.Size(100, 16)
        Me.RloLDO2senslabel.Text = "Sensitivity (%)"
        '
        'RloLDO2val
        '
        Me.RloLDO2val.Location = New System.Drawing.Point(8, 80)
        Me.RloLDO2val.Name = "RloLDO2val"
        Me.RloLDO2val.Size = New System.Drawing.Size(90, 20)
        Me.RloLDO2val.TabIndex = 2
        '
        'LDO2RloTolLabel
        '
        Me.LDO2RloTolLabel.Location = New System.Drawing.Point(100, 82)
        Me.LDO2RloTolLabel.Name = "LDO2RloTolLabel"
        Me.LDO2RloTolLabel.Size = New System.Drawing.Size(28, 16)
        Me.LDO2RloTolLabel.Text = "+/-"
        '
        'RloLDO2tol
        '
        Me.RloLDO2tol.Location = New System.Drawing.Point(128, 80)
        Me.RloLDO2tol.Name = "RloLDO2tol"
        Me.RloLDO2tol.Size = New System.Drawing.Size(90, 20)
        Me.RloLDO2tol.TabIndex = 3
        '
        'RloLDO2sens
        '
        Me.RloLDO2sens.Location = New System.Drawing.Point(240, 80)
        Me.RloLDO2sens.Name = "RloLDO2sens"
        Me.RloLDO2sens.ReadOnly = True
        Me.RloLDO2sens.Size = New System.Drawing.Size(90, 20)
        Me.RloLDO2sens.TabIndex = 5
        '
        'SensumLDO2Label
        '
        Me.SensumLDO2Label.Location = New System.Drawing.Point(240, 114)
        Me.SensumLDO2Label.Name = "SensumLDO2Label"
        Me.SensumLDO2Label.Size = New System.Drawing.Size(90, 16)
        Me.SensumLDO2Label.Text = "Sum (%)"
        '
        'SenssumLDO2
        '
        Me.SenssumLDO2.Location = New System.Drawing.Point(240, 132)
        Me.SenssumLDO2.Name = "SenssumLDO2"
        Me.SenssumLDO2.ReadOnly = True
        Me.SenssumLDO2.Size = New System.Drawing.Size(90, 20)
        Me.SenssumLDO2.TabIndex = 6
        '
        'LDO2SenSumLabel
        '
        Me.LDO2SenSumLabel.Location = New System.Drawing.Point(8, 134)
        Me.LDO2SenSumLabel.Name = "LDO2SenSumLabel"
        Me.LDO2SenSumLabel.Size = New System.Drawing.Size(226, 16)
        Me.LDO2SenSumLabel.Text = "Worst-case output error:"
        Me.LDO2SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtVOUTx
        '
        Me.TxtVOUTx.Location = New System.Drawing.Point(60, 30)
        Me.TxtVOUTx.Name = "TxtVOUTx"
        Me.TxtVOUTx.ReadOnly = True
        Me.TxtVOUTx.Size = New System.Drawing.Size(80, 20)
        Me.TxtVOUTx.TabIndex = 5
        Me.TxtVOUTx.Text = "Buck 1"
        Me.TxtVOUTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(142, 143)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.Text = "FB"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(118, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.Text = "Rup"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(118, 197)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.Text = "Rlo"
        '
        'RestoreRdefaults
        '
        Me.RestoreRdefaults.Location = New System.Drawing.Point(200, 222)
        Me.RestoreRdefaults.Name = "RestoreRdefaults"
        Me.RestoreRdefaults.Size = New System.Drawing.Size(110, 28)
        Me.RestoreRdefaults.TabIndex = 1
        Me.RestoreRdefaults.Text = "Restore Defaults"
        '
        'cmdApply
        '
        Me.cmdApply.Location = New System.Drawing.Point(318, 222)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(75, 28)
        Me.cmdApply.TabIndex = 2
        Me.cmdApply.Text = "Apply"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(401, 222)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 28)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(484, 222)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 28)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Cancel"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape1, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21})
        Me.ShapeContainer1.Size = New System.Drawing.Size(570, 280)
        Me.ShapeContainer1.TabIndex = 6
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape1
        '
        Me.OvalShape1.Location = New System.Drawing.Point(96, 146)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(8, 8)
        '
        'Line1
        '
        Me.Line1.Name = "Line1"
        Me.Line1.X1 = 100
        Me.Line1.X2 = 100
        Me.Line1.Y1 = 50
        Me.Line1.Y2 = 70
        '
        'Line2
        '
        Me.Line2.Name = "Line2"
        Me.Line2.X1 = 100
        Me.Line2.X2 = 110
        Me.Line2.Y1 = 70
        Me.Line2.Y2 = 75
        '
        'Line3
        '
        Me.Line3.Name = "Line3"
        Me.Line3.X1 = 110
        Me.Line3.X2 = 90
        Me.Line3.Y1 = 75
        Me.Line3.Y2 = 85
        '
        'Line4
        '
        Me.Line4.Name = "Line4"
        Me.Line4.X1 = 90
        Me.Line4.X2 = 110
        Me.Line4.Y1 = 85
        Me.Line4.Y2 = 95
        '
        'Line5
        '
        Me.Line5.Name = "Line5"
        Me.Line5.X1 = 110
        Me.Line5.X2 = 90
        Me.Line5.Y1 = 95
        Me.Line5.Y2 = 105
        '
        'Line6
        '
        Me.Line6.Name = "Line6"
        Me.Line6.X1 = 90
        Me.Line6.X2 = 110
        Me.Line6.Y1 = 105
        Me.Line6.Y2 = 115
        '
        'Line7
        '
        Me.Line7.Name = "Line7"
        Me.Line7.X1 = 110
        Me.Line7.X2 = 100
        Me.Line7.Y1 = 115
        Me.Line7.Y2 = 120
        '
        'Line8
        '
        Me.Line8.Name = "Line8"
        Me.Line8.X1 = 100
        Me.Line8.X2 = 100
        Me.Line8.Y1 = 120
        Me.Line8.Y2 = 146
        '
        'Line9
        '
        Me.Line9.Name = "Line9"
        Me.Line9.X1 = 104
        Me.Line9.X2 = 140
        Me.Line9.Y1 = 150
        Me.Line9.Y2 = 150
        '
        'Line10
        '
        Me.Line10.Name = "Line10"
        Me.Line10.X1 = 100
        Me.Line10.X2 = 100
        Me.Line10.Y1 = 154
        Me.Line10.Y2 = 180
        '
        'Line11
        '
        Me.Line11.Name = "Line11"
        Me.Line11.X1 = 100
        Me.Line11.X2 = 110
        Me.Line11.Y1 = 180
        Me.Line11.Y2 = 185
        '
        'Line12
        '
        Me.Line12.Name = "Line12"
        Me.Line12.X1 = 110
        Me.Line12.X2 = 90
        Me.Line12.Y1 = 185
        Me.Line12.Y2 = 195
        '
        'Line13
        '
        Me.Line13.Name = "Line13"
        Me.Line13.X1 = 90
        Me.Line13.X2 = 110
        Me.Line13.Y1 = 195
        Me.Line13.Y2 = 205
        '
        'Line14
        '
        Me.Line14.Name = "Line14"
        Me.Line14.X1 = 110
        Me.Line14.X2 = 90
        Me.Line14.Y1 = 205
        Me.Line14.Y2 = 215
        '
        'Line15
        '
        Me.Line15.Name = "Line15"
        Me.Line15.X1 = 90
        Me.Line15.X2 = 110
        Me.Line15.Y1 = 215
        Me.Line15.Y2 = 225
        '
        'Line16
        '
        Me.Line16.Name = "Line16"
        Me.Line16.X1 = 110
        Me.Line16.X2 = 100
        Me.Line16.Y1 = 225
        Me.Line16.Y2 = 230
        '
        'Line17
        '
        Me.Line17.Name = "Line17"
        Me.Line17.X1 = 100
        Me.Line17.X2 = 100
        Me.Line17.Y1 = 230
        Me.Line17.Y2 = 255
        '
        'Line18
        '
        Me.Line18.Name = "Line18"
        Me.Line18.X1 = 85
        Me.Line18.X2 = 115
        Me.Line18.Y1 = 255
        Me.Line18.Y2 = 255
        '
        'Line19
        '
        Me.Line19.Name = "Line19"
        Me.Line19.X1 = 90
        Me.Line19.X2 = 110
        Me.Line19.Y1 = 260
        Me.Line19.Y2 = 260
        '
        'Line20
        '
        Me.Line20.Name = "Line20"
        Me.Line20.X1 = 95
        Me.Line20.X2 = 105
        Me.Line20.Y1 = 265
        Me.Line20.Y2 = 265
        '
        'Line21
        '
        Me.Line21.Name = "Line21"
        Me.Line21.X1 = 85
        Me.Line21.X2 = 115
        Me.Line21.Y1 = 50
        Me.Line21.Y2 = 50
        '
        'ResistorValuesform
        '
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(570, 280)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RestoreRdefaults)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.TxtVOUTx)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResistorValuesform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resistor Values"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
