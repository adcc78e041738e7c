Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Defaults are in kOhms, the same unit as the Rup/Rlo fields below, so a default can be
    ''' assigned to its field without scaling.
    ''' </summary>
    Const RupB1def As Single = 604 'kOhms
    Const RloB1def As Single = 768 'kOhms
    ''' <summary>
    ''' The LDO2 defaults equal the B1 defaults (604 and 768 kOhms). They are separate constants, so
    ''' changing one pair leaves the other unchanged.
    ''' </summary>
    Const RupLDO2def As Single = 604 'kOhms
    Const RloLDO2def As Single = 768 'kOhms

    ''' <summary>
    ''' Tolerances are in percent, not fractions. A value of 1 means ±1%, so a 604 kOhm default
    ''' spans 597.96 to 610.04 kOhms.
    ''' </summary>
    Const RupB1deftol As Single = 1 '%
    Const RloB1deftol As Single = 1 '%
    Const RupB2deftol As Single = 1 '%
    Const RloB2deftol As Single = 1 '%
    Const RupB3deftol As Single = 1 '%
    Const RloB3deftol As Single = 1 '%
    Const RupBBdeftol As Single = 1 '%
    Const RloBBdeftol As Single = 1 '%
    Const RupLDO1deftol As Single = 1 '%
    Const RloLDO1deftol As Single = 1 '%
    Const RupLDO2deftol As Single = 1 '%
    Const RloLDO2deftol As Single = 1 '%

    'The following variables contain the buck regulator upper and lower feedback resistor values for each of the three
    'regulators in kOhms.  The values are not truncated for accuracy in reporting with the possibleble exception of
    'the Constants above which are only truncated for readibility.
    Public RupB1 As Single
    ''' <summary>
    ''' No field here has an initializer, and New only runs InitializeComponent, so each holds 0
    ''' until assigned. Dividing by a 0 lower resistor in Single arithmetic gives Infinity or NaN,
    ''' not an exception.
    ''' </summary>
    Public RloB1 As Single
    Public RupB2 As Single
    Public RloB2 As Single
    Public RupB3 As Single
    Public RloB3 As Single
    Public RupBB As Single
    Public RloBB As Single

    Public RupLDO1 As Single 'This variable contains the LDO1 upper feedback resistor value in kOhms
    Public RloLDO1 As Single 'This variable contains the LDO1 lower feedback resistor value in kOhms
    Public RupLDO2 As Single
    Public RloLDO2 As Single

    'The following variables contain the tolerances of RupB1 etc. in percent.
    Public RupB1tolerance As Single
    Public RloB1tolerance As Single
    Public RupB2tolerance As Single
    Public RloB2tolerance As Single
    Public RupB3tolerance As Single
    Public RloB3tolerance As Single
    Public RupBBtolerance As Single
    Public RloBBtolerance As Single

    Public RupLDO1tolerance As Single
    Public RloLDO1tolerance As Single
    Public RupLDO2tolerance As Single
    Public RloLDO2tolerance As Single

    ''' <summary>
    ''' The six multipliers also start at 0 until something assigns them.
    ''' </summary>
    Public Vout1Mult As Single 'This is the multiplier for the Vout voltages given voltage regulator
    Public Vout2Mult As Single 'This is the multiplier for the Vout voltages given voltage regulator
    Public Vout3Mult As Single
    Public Vout4Mult As Single
    Public Vout5Mult As Single
    Public Vout6Mult As Single

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Assigning a WithEvents field moves its Handles handlers from the old control to the new one.
    ''' Setting it to Nothing silently disconnects those handlers.
    ''' </summary>
    Public WithEvents B2RupTolLabel As System.Windows.Forms.Label
    Public WithEvents B2RloTolLabel As System.Windows.Forms.Label
    Public WithEvents B2SenSumLabel As System.Windows.Forms.Label
    Public WithEvents B3RupTolLabel As System.Windows.Forms.Label
    Public WithEvents B3RloTolLabel As System.Windows.Forms.Label
    Public WithEvents B3SenSumLabel As System.Windows.Forms.Label
    Public WithEvents BBRupTolLabel As System.Windows.Forms.Label
    Public WithEvents BBRloTolLabel As System.Windows.Forms.Label
    Public WithEvents BBSenSumLabel As System.Windows.Forms.Label
    Public WithEvents LDO1RupTolLabel As System.Windows.Forms.Label
    Public WithEvents LDO1RloTolLabel As System.Windows.Forms.Label
    Public WithEvents LDO1SenSumLabel As System.Windows.Forms.Label
    Public WithEvents LDO2SenSumLabel As System.Windows.Forms.Label
    Public WithEvents LDO2RloTolLabel As System.Windows.Forms.Label
    Public WithEvents LDO2RupTolLabel As System.Windows.Forms.Label
    Public WithEvents TxtVOUTx As System.Windows.Forms.TextBox
    Public WithEvents cmdApply As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    ''' <summary>
    ''' Label16 is Friend while its neighbours are Public, so only code in this assembly can reach
    ''' it.
    ''' </summary>
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

    Friend WithEvents Line21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' PowerPacks line and oval shapes are drawn only through a ShapeContainer, so the shapes above
    ''' need this container as their parent.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because every WithEvents
    ''' field is Nothing until then.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' components is Nothing when no designer component needed a container, and this check
        ' avoids a NullReferenceException. Managed parts are released only when Disposing is True.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether Disposing is True or False, so the form's own resources are
        ' released even on the finalizer path.
        MyBase.Dispose(Disposing)
    End Sub
End Class
