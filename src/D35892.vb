' Declares the state of a Windows Forms window: designer-created labels, line shapes, tab
' controls, a logo and a tooltip, plus the constants and references that the other parts of this
' partial class work with. The constants fall into groups: paired write/read addresses, command
' codes, register addresses with their default values, and byte masks that isolate single bits or
' bit fields of read-back register values. Limits for each regulator's voltage are public, so
' other forms can check values against the same bounds. The interface object and three companion
' forms are held in fields here, and each stays Nothing until code elsewhere assigns it.
Imports System.Timers
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class D35892
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public rather than Friend, so code outside this assembly can reach the tooltip as well.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods in other parts of this partial class handle these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Line15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RegulatorLabelB1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Line28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line31 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line29 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line27 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line26 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents regREADlabel As System.Windows.Forms.Label
    Friend WithEvents L2DTV2reglabel As System.Windows.Forms.Label
    Friend WithEvents regWRITElabel As System.Windows.Forms.Label
    Friend WithEvents L2DTV1reglabel As System.Windows.Forms.Label
    Friend WithEvents B3DTV2reglabel As System.Windows.Forms.Label
    Friend WithEvents B3DTV1reglabel As System.Windows.Forms.Label
    Friend WithEvents B2DTV2reglabel As System.Windows.Forms.Label
    Friend WithEvents Line20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RegulatorLabelLDO4 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents B2DTV1reglabel As System.Windows.Forms.Label
    Friend WithEvents RegulatorLabelLDO3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents VRRCRreglabel As System.Windows.Forms.Label
    Friend WithEvents Logo As PictureBox
    Friend WithEvents Line11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PGSTATlabel As System.Windows.Forms.Label
    Friend WithEvents IRQSTATlabel As System.Windows.Forms.Label
    Friend WithEvents B1DTV2reglabel As System.Windows.Forms.Label
    Friend WithEvents B1DTV1reglabel As System.Windows.Forms.Label
    Friend WithEvents VCCRreglabel As System.Windows.Forms.Label
    Friend WithEvents SCR2reglabel As System.Windows.Forms.Label
    Friend WithEvents OVENreglabel As System.Windows.Forms.Label
    Friend WithEvents SCR1reglabel As System.Windows.Forms.Label
    Friend WithEvents StatusRegLabel As System.Windows.Forms.Label
    Friend WithEvents CommandRegLabel As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RegulatorLabelLDO2 As System.Windows.Forms.Label
    Friend WithEvents RegulatorLabelLDO1 As System.Windows.Forms.Label
    Friend WithEvents InterruptFlag As System.Windows.Forms.Label
    Friend WithEvents RegulatorLabelB3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RegulatorLabelB2 As System.Windows.Forms.Label
    Friend WithEvents RegulatorLabelBB As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks LineShape objects are drawn only inside a ShapeContainer, so this container is
    ''' what hosts all the Line fields on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Each read address is its write address plus one (68/69, 6E/6F, C0/C1), so the low bit alone
    ''' tells a read from a write. All values are kept as two-character hex text rather than bytes.
    ''' </summary>
    Public Const Write3589Addr As String = "68"
    Private Const Read3589Addr As String = "69"

    Public Const WritePICAddr As String = "6E"
    Public Const ReadPICAddr As String = "6F"

    Private Const GPIOWriteAddr As String = "C0"
    Private Const GPIOReadAddr As String = "C1"

    ''' <summary>
    ''' Command codes are distinct two-digit hex strings; the load/read and set/clear pairs use
    ''' consecutive codes (0D/0E, 1A/1B, 1C/1D).
    ''' </summary>
    Public Const PICSetSequence As String = "0A"
    Public Const PICSetDirect As String = "0B"
    Public Const PICReInit As String = "0C"
    Public Const PICLoadTable As String = "0D"
    Public Const PICReadTable As String = "0E"
    Public Const PICRegulatorsOnOff As String = "0F"

    Private Const PICLoadInit = "1A"
    Private Const PICReadInit = "1B"

    Private Const PICSetPWR_ON = "1C"
    Private Const PICClearPWR_ON = "1D"

    Private Const PICReadVoltage = "1E"

    'Register Addresses
    Private Const Reg3589SCR1 As String = "07"
    ''' <summary>
    ''' Each register address is followed by its Def value. CLIRQ (21), IRQSTAT (02) and PGSTAT (13)
    ''' are given no default.
    ''' </summary>
    Private Const Reg3589SCR1Def As String = "00"
    Public Const Reg3589OVEN As String = "10"
    Private Const Reg3589OVENDef As String = "00"
    Private Const Reg3589SCR2 As String = "12"
    Private Const Reg3589SCR2Def As String = "00"
    Private Const Reg3589VCCR As String = "20"
    Private Const Reg3589VCCRDef As String = "00"
    Private Const Reg3589CLIRQ As String = "21"

    Private Const Reg3589B1DTV1 As String = "23"
    ''' <summary>
    ''' 0x19 is binary 00011001, so this default fits inside the low five bits that DTVClearMask
    ''' zeroes.
    ''' </summary>
    Private Const Reg3589B1DTV1Def As String = "19"
    Private Const Reg3589B1DTV2 As String = "24"
    Private Const Reg3589B1DTV2Def As String = "19"

    Private Const Reg3589VRRCR As String = "25"
    ''' <summary>
    ''' Unlike the other defaults, which are 00 or 19, this one sets all eight bits.
    ''' </summary>
    Private Const Reg3589VRRCRDef As String = "FF"

    Private Const Reg3589B2DTV1 As String = "26"
    Private Const Reg3589B2DTV1Def As String = "19"
    Private Const Reg3589B2DTV2 As String = "27"
    Private Const Reg3589B2DTV2Def As String = "19"

    Private Const Reg3589B3DTV1 As String = "29"
    Private Const Reg3589B3DTV1Def As String = "19"
    Private Const Reg3589B3DTV2 As String = "2A"
    Private Const Reg3589B3DTV2Def As String = "19"

    Private Const Reg3589L2DTV1 As String = "32"
    Private Const Reg3589L2DTV1Def As String = "19"
    Public Const Reg3589L2DTV2 As String = "33"
    Private Const Reg3589L2DTV2Def As String = "19"

    Private Const Reg3589IRQSTAT As String = "02"
    Private Const Reg3589PGSTAT As String = "13"

    ''' <summary>
    ''' ANDing a value with this mask zeroes its low five bits and keeps the top three. For example,
    ''' 0xB9 AND 0xE0 = 0xA0, and ORing in a five-bit code such as 0x19 then gives 0xB9 again. The
    ''' field therefore holds only 0 to 31.
    ''' </summary>
    Private Const DTVClearMask As Byte = &HE0S  'Clear the 5 bit '00011111'.

    'Bit Masks for Read Back Values on the 3589
    Private Const ENMask As Byte = &H80
    ''' <summary>
    ''' ModeMask7 equals HiZMask OR ModeMask (0x40 | 0x20 = 0x60), so it tests both bits at once.
    ''' UVLOMask covers bits 4 to 6 and OTMask bits 0 and 1.
    ''' </summary>
    Private Const ModeMask7 As Byte = &H60S
    Private Const HiZMask As Byte = &H40S
    Private Const ModeMask As Byte = &H20S
    Private Const SlewRateMask As Byte = &H10S
    Private Const UVLOMask As Byte = &H70S
    Private Const OTMask As Byte = &H3S
    ''' <summary>
    ''' Each regulator has one bit, from LDO1 at bit 0 up to LDO4 at bit 7. These are the same
    ''' positions the PG masks below use.
    ''' </summary>
    Private Const LDO1PGoodMask As Byte = &H1
    Private Const Buck1PGoodMask As Byte = &H2
    Private Const Buck2PGoodMask As Byte = &H4
    Private Const Buck3PGoodMask As Byte = &H8
    Private Const BBPGoodMask As Byte = &H10
    Private Const LDO2PGoodMask As Byte = &H20
    Private Const LDO3PGoodMask As Byte = &H40
    Private Const LDO4PGoodMask As Byte = &H80
    ''' <summary>
    ''' These have the same values as IRQTSDMask and IRQHOTMask.
    ''' </summary>
    Private Const StatusUVMask As Byte = &H80
    Private Const StatusOTMask As Byte = &H40

    'Bit Masks for Read Back Values from AD5823 GPIO
    Private Const GPIO1DirMask As Byte = &H40
    Private Const GPIO1StatusMask As Byte = &H8

    'LDO4 Select
    Private Const LDO428VANDMask As Byte = &H9F
    Private Const LDO418VORMask As Byte = &H40
    Private Const LDO425VORMask As Byte = &H20
    Private Const LDO433VORMask As Byte = &H60

    'Buck Mode Masks
    Private Const ClearBuck1DynSlewMask As Byte = &HFC
    Private Const SetBuck1DynSlew175 As Byte = &H1
    Private Const SetBuck1DynSlew35 As Byte = &H2
    Private Const SetBuck1DynSlew7 As Byte = &H3

    Private Const ClearBuck2DynSlewMask As Byte = &HF3
    Private Const SetBuck2DynSlew175 As Byte = &H4
    Private Const SetBuck2DynSlew35 As Byte = &H8
    Private Const SetBuck2DynSlew7 As Byte = &HC

    Private Const ClearBuck3DynSlewMask As Byte = &HCF
    Private Const SetBuck3DynSlew175 As Byte = &H10
    Private Const SetBuck3DynSlew35 As Byte = &H20
    Private Const SetBuck3DynSlew7 As Byte = &H30

    Private Const ClearLDO2DynSlewMask As Byte = &H3F
    Private Const SetLDO2DynSlew175 As Byte = &H40
    Private Const SetLDO2DynSlew35 As Byte = &H80
    Private Const SetLDO2DynSlew7 As Byte = &HC0

    ''' <summary>
    ''' These two values are complements for bit 6: AND with 0xBF clears the bit and OR with 0x40
    ''' sets it. The BuckFreq pair below does the same for bit 5.
    ''' </summary>
    Private Const BuckPhase1 As Byte = &HBF     '180 Degrees Out of Phase
    Private Const BuckPhase2 As Byte = &H40     'Buck 1 Leads Buck 2 by 90 Degrees.

    Private Const BuckFreq225 As Byte = &HDF    'set to 2.25 MHz
    Private Const BuckFreq1125 As Byte = &H20   'set to 1.125 MHz

    'Buck-Boost Mode
    Private Const BBContMask As Byte = &HBF
    Private Const BBBurstMask As Byte = &H40

    'Buck Mode Masks
    Private Const Buck1SkipMask As Byte = &HFC
    Private Const Buck1BurstMask As Byte = &H1
    Private Const Buck1ContMask As Byte = &H2

    Private Const Buck2SkipMask As Byte = &HF3
    Private Const Buck2BurstMask As Byte = &H4
    Private Const Buck2ContMask As Byte = &H8

    Private Const Buck3SkipMask As Byte = &HCF
    Private Const Buck3BurstMask As Byte = &H10
    Private Const Buck3ContMask As Byte = &H20

    'IRQ Status Mask 0x02
    Private Const IRQTSDMask As Byte = &H80
    Private Const IRQHOTMask As Byte = &H40
    Private Const IRQUVLOMask As Byte = &H20
    Private Const IRQNearUVMask As Byte = &H10
    Private Const IRQPGSDMask As Byte = &H8

    'PGStat Mask 0x13
    Private Const PGLDO4Mask As Byte = &H80
    Private Const PGLDO3Mask As Byte = &H40
    Private Const PGLDO2Mask As Byte = &H20
    Private Const PGBBMask As Byte = &H10
    Private Const PGBuck3Mask As Byte = &H8
    Private Const PGBuck2Mask As Byte = &H4
    Private Const PGBuck1Mask As Byte = &H2
    Private Const PGLDO1Mask As Byte = &H1

    'Buck refsel
    Private Const Buck1RefSelMask As Byte = &H2
    Private Const Buck2RefSelMask As Byte = &H8
    Private Const Buck3RefSelMask As Byte = &H20
    Private Const LDO2RefSelMask As Byte = &H80

    Private Const B1slewbitMask As Byte = &H1
    Private Const B2slewbitMask As Byte = &H4
    Private Const B3slewbitMask As Byte = &H10
    Private Const LDO2slewbitMask As Byte = &H40

    Private Const TimerInterval As Short = 100

    ''' <summary>
    ''' Bounds are given only for B1, B2, B3, BB, LDO1 and LDO2. Every maximum is 5.0, while the
    ''' minimums differ: BB starts at 2.5, LDO1 at 0.8 and the rest at 0.3625.
    ''' </summary>
    Public Const B1Vmax As Single = 5.0!                  'Regulators Coded for 0 to 5V with 8 bit DACs
    Public Const B1Vmin As Single = 0.3625!

    Public Const B2Vmax As Single = 5.0!
    Public Const B2Vmin As Single = 0.3625!

    Public Const B3Vmax As Single = 5.0!
    Public Const B3Vmin As Single = 0.3625!

    Public Const BBVmax As Single = 5.0!
    Public Const BBVmin As Single = 2.5!

    Public Const LDO1Vmax As Single = 5.0!
    Public Const LDO1Vmin As Single = 0.8!
    Public Const LDO2Vmax As Single = 5.0!
    Public Const LDO2Vmin As Single = 0.3625!
    Private Initing As Boolean

    ''' <summary>
    ''' Public so other forms can use this same interface object; it stays Nothing until assigned.
    ''' </summary>
    Public DC590B As FTDIinterface

    ''' <summary>
    ''' Private references to the companion forms. They are Nothing until created, so code that uses
    ''' them must run after that assignment.
    ''' </summary>
    Private ResistorValues35892 As ResistorValuesform
    Private Sequencing35892 As Sequencingform
    Private AdvancedSettings35892 As AdvancedSettingsForm

End Class
