Option Strict Off
Option Explicit On

Partial Public Class D35892
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' WithEvents is needed for any handler that uses a Handles clause on these controls. Removing
	''' it, or renaming a field, breaks those handlers at compile time.
	''' </summary>
	Public WithEvents CommandAdvanced As System.Windows.Forms.Button
    Public WithEvents ModeTextBox As System.Windows.Forms.TextBox
    Public WithEvents Buck1NORMSetBox As System.Windows.Forms.TextBox
    Public WithEvents Buck1NORMVrefBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A VScrollBar has Minimum at the top, so its value grows as the thumb moves down. Dragging
    ''' reaches only Maximum minus LargeChange plus one. With Maximum 63 and LargeChange 10, the
    ''' highest value reachable by dragging is 54, so range settings decide which slider values can
    ''' be picked.
    ''' </summary>
    Public WithEvents Buck1NormDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents B1NormVrefLabel As System.Windows.Forms.Label
    Public WithEvents B1NormNomLabel As System.Windows.Forms.Label
    Public WithEvents B1NormVLabel As System.Windows.Forms.Label
    Public WithEvents B1NormVrefVLabel As System.Windows.Forms.Label
    Public WithEvents Buck1STBYDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents Buck1STBYVrefBox As System.Windows.Forms.TextBox
    Public WithEvents Buck1STBYSetBox As System.Windows.Forms.TextBox
    Public WithEvents B1STBYVrefVLabel As System.Windows.Forms.Label
    Public WithEvents B1STBYVLabel As System.Windows.Forms.Label
    Public WithEvents B1STBYNomLabel As System.Windows.Forms.Label
    Public WithEvents B1STBYVrefLabel As System.Windows.Forms.Label
    Public WithEvents Buck2NORMSetBox As System.Windows.Forms.TextBox
    Public WithEvents Buck2NORMVrefBox As System.Windows.Forms.TextBox
    Public WithEvents Buck2NormDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents B2NormVrefLabel As System.Windows.Forms.Label
    Public WithEvents B2NormNomLabel As System.Windows.Forms.Label
    Public WithEvents B2NormVLabel As System.Windows.Forms.Label
    Public WithEvents B2NormVrefVLabel As System.Windows.Forms.Label
    Public WithEvents Buck2STBYDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents Buck2STBYVrefBox As System.Windows.Forms.TextBox
    Public WithEvents Buck2STBYSetBox As System.Windows.Forms.TextBox
    Public WithEvents B2STBYVrefVLabel As System.Windows.Forms.Label
    Public WithEvents B2STBYVLabel As System.Windows.Forms.Label
    Public WithEvents B2STBYNomLabel As System.Windows.Forms.Label
    Public WithEvents B2STBYVrefLabel As System.Windows.Forms.Label
    Public WithEvents Buck3NORMSetBox As System.Windows.Forms.TextBox
    Public WithEvents Buck3NORMVrefBox As System.Windows.Forms.TextBox
    Public WithEvents Buck3NormDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents B3NormVrefLabel As System.Windows.Forms.Label
    Public WithEvents B3NormNomLabel As System.Windows.Forms.Label
    Public WithEvents B3NormVLabel As System.Windows.Forms.Label
    Public WithEvents B3NormVrefVLabel As System.Windows.Forms.Label
    Public WithEvents Buck3STBYDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents Buck3STBYVrefBox As System.Windows.Forms.TextBox
    Public WithEvents Buck3STBYSetBox As System.Windows.Forms.TextBox
    Public WithEvents B3STBYVrefVLabel As System.Windows.Forms.Label
    Public WithEvents B3STBYVLabel As System.Windows.Forms.Label
    Public WithEvents B3STBYNomLabel As System.Windows.Forms.Label
    Public WithEvents B3STBYVrefLabel As System.Windows.Forms.Label
    Public WithEvents LDO2NORMSetBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2NormVrefBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2NormDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents LDO2NormVrefLabel As System.Windows.Forms.Label
    Public WithEvents LDO2NormNomLabel As System.Windows.Forms.Label
    Public WithEvents LDO2NormVLabel As System.Windows.Forms.Label
    Public WithEvents LDO2NormVrefVLabel As System.Windows.Forms.Label
    Public WithEvents LDO2STBYDACslider As System.Windows.Forms.VScrollBar
    Public WithEvents LDO2STBYVrefBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2STBYSetBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2STBYVrefVLabel As System.Windows.Forms.Label
    Public WithEvents LDO2STBYVLabel As System.Windows.Forms.Label
    Public WithEvents LDO2STBYNomLabel As System.Windows.Forms.Label
    Public WithEvents LDO2STBYVrefLabel As System.Windows.Forms.Label
    Public WithEvents CheckLDO4OnOff As System.Windows.Forms.CheckBox
#End Region 
End Class
