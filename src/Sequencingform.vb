' Holds the control fields of a Windows Forms dialog and a set of byte bit masks for seven outputs
' named B1, B2, B3, BB, LDO2, LDO3 and LDO4. Each output has an On constant with a single bit set,
' from bit 0 for B1 up to bit 6 for LDO4, and an Off constant that is its exact complement. Or
' with an On value sets that output's bit, and And with the Off value clears it, leaving every
' other bit alone. CurrentlyOn is the shared byte these masks are meant to act on. It starts with
' bit 7 set, which no mask here touches. For example, &H80 Or B2On gives &H82, and &H82 And B2Off
' (&HFD) gives &H80 again.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is the only control field declared Public, so code outside the assembly can reach the
    ''' tooltip. Every other control is Friend.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Being WithEvents, any Handles clause that names these controls follows whatever object the
    ''' field holds. Assigning a new control to a field moves those handlers onto the new control.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The dipswitch check boxes are numbered 1 to 5. Boxes 1 and 2 are grouped with TabPage1, and
    ''' boxes 3 to 5 with TabPage2.
    ''' </summary>
    Friend WithEvents dipswitchCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ShapeContainer is the PowerPacks host that a LineShape needs in order to be drawn on a
    ''' form. ShapeContainer2 plays the same role for LineShape8 to LineShape20.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' There is one DirectActual text box per output; PWRON has none. Each is paired with the two
    ''' labels declared just before the next box.
    ''' </summary>
    Friend WithEvents LDO4DirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LDO3DirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LDO2DirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BBDirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents B3DirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents B2DirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents B1DirectActual As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite their names, these are CheckBox controls, so each one keeps a checked state rather
    ''' than just firing a click.
    ''' </summary>
    Friend WithEvents ButtonB1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLDO3 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLDO2 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonBB As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB3 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ButtonDirectMode and ButtonSequenceMode are separate check boxes. Nothing in this class
    ''' makes them exclusive.
    ''' </summary>
    Friend WithEvents ButtonDirectMode As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ButtonLDO4 As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' The TableActual text boxes cover B2 through LDO4 here and PWRON at the end of the list. B1
    ''' has no TableActual box.
    ''' </summary>
    Friend WithEvents LDO4TableActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LDO3TableActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LDO2TableActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents BBTableActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents B3TableActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents B2TableActualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Thresholds use MaskedTextBox, so whatever mask these boxes are given limits what can be
    ''' typed. There is one for each output and one for PWRON.
    ''' </summary>
    Friend WithEvents B1ThresholdTextBox As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' There are eight Input combo boxes: one per output, plus PWRON.
    ''' </summary>
    Friend WithEvents PWRONInputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO4InputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO3InputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO2InputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BBInputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B3InputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B2InputComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B1InputComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The Delay combo boxes follow the same eight-way layout as the Input combo boxes.
    ''' </summary>
    Friend WithEvents PWRONDelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO4DelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO3DelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO2DelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BBDelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B3DelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B2DelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B1DelayComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PWRONThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LDO4ThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LDO3ThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LDO2ThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BBThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents B3ThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents B2ThresholdTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ButtonSequenceMode As System.Windows.Forms.CheckBox
    Friend WithEvents PWRONTableActualTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The On and Off values always add up to &amp;HFF. This means Off is the bitwise Not of On
    ''' within a byte, e.g. 1 + &amp;HFE = &amp;HFF.
    ''' </summary>
    Const B1On As Byte = 1
    Const B1Off As Byte = &HFE
    Const B2On As Byte = 2
    Const B2Off As Byte = &HFD
    Const B3On As Byte = 4
    Const B3Off As Byte = &HFB
    Const BBOn As Byte = 8
    Const BBOff As Byte = &HF7
    Const LDO2On As Byte = 16
    Const LDO2Off As Byte = &HEF
    Const LDO3On As Byte = 32
    Const LDO3Off As Byte = &HDF
    ''' <summary>
    ''' Only the LDO4 pair is declared Public. The other masks are private to the class.
    ''' </summary>
    Public Const LDO4On As Byte = 64
    Public Const LDO4Off As Byte = &HBF

    ''' <summary>
    ''' Bit 7 (&amp;H80) starts set and falls outside all seven masks. Setting or clearing outputs
    ''' through the constants above therefore never changes it.
    ''' </summary>
    Dim CurrentlyOn As Byte = &H80
    ''' <summary>
    ''' Starts empty. Nothing in this class writes to it.
    ''' </summary>
    Dim sendstring As String = ""

    ''' <summary>
    ''' None of the control fields is created by a New here, so they all stay Nothing until
    ''' InitializeComponent assigns them. Any code that touches a control has to run after that
    ''' call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only on an explicit dispose, not from the finaliser path, and
        ' only when the container exists. A form that never gets a container skips this step.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form dispose is always called, even when there is no container, so the window
        ' and child controls are still released.
        MyBase.Dispose(Disposing)
    End Sub

End Class
