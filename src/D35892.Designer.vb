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

    Private Sub InitializeComponentPart3() 'PLACEHOLDER
    End Sub
End Class
