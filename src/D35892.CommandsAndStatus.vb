Imports System.IO.Ports
Imports System.Runtime.InteropServices

Partial Public Class D35892
    Inherits System.Windows.Forms.Form

#Region " Load Events "

    ''' <summary>
    ''' Runs once when the form loads. It opens the adapter, sends a first command, sets the
    ''' sequencing defaults and sets a direction bit on port B. It then fills the register boxes
    ''' from the stored file or from defaults and starts the status timer. Timer1 stays off until
    ''' the last step, so no tick's readback runs in the middle of the startup command sequence.
    ''' </summary>
    Private Sub D3589_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = False
        'initialize for DC590B operations:
        If DC590B.FTDIopenbyname("USB SERIAL CONTROLLER") = "Open failed" Then
            ' End stops the whole program at once, so nothing after this runs and the form never
            ' shows.
            MessageBox.Show("OBDEREN3589-2 GUI: DC590 board not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If
        'allow control events for settings and status
        Initing = False
        ' Initing is already False, so from here on any code that changes a write box's text can
        ' send an I2C write through that box's TextChanged handler. TestFTDIStatus then checks the
        ' reply and ends the program on a failed read, "X" or "N".
        DC590B.FTDIsend("sS6ES0CpZ")
        TestFTDIStatus(1)
        ModeTextBox.Text = "Normal Mode"
        'Default Sequence values
        Sequencing35892.B1DelayComboBox.SelectedIndex = 0
        ' Every output gets delay index 0 and its own input index, 0 through 7, in the order B1,
        ' B2, B3, BB, LDO2, LDO3, LDO4, PWRON.
        Sequencing35892.B1InputComboBox.SelectedIndex = 0
        Sequencing35892.B2DelayComboBox.SelectedIndex = 0
        Sequencing35892.B2InputComboBox.SelectedIndex = 1
        Sequencing35892.B3DelayComboBox.SelectedIndex = 0
        Sequencing35892.B3InputComboBox.SelectedIndex = 2
        Sequencing35892.BBDelayComboBox.SelectedIndex = 0
        Sequencing35892.BBInputComboBox.SelectedIndex = 3
        Sequencing35892.LDO2DelayComboBox.SelectedIndex = 0
        Sequencing35892.LDO2InputComboBox.SelectedIndex = 4
        Sequencing35892.LDO3DelayComboBox.SelectedIndex = 0
        Sequencing35892.LDO3InputComboBox.SelectedIndex = 5
        Sequencing35892.LDO4DelayComboBox.SelectedIndex = 0
        Sequencing35892.LDO4InputComboBox.SelectedIndex = 6
        Sequencing35892.PWRONDelayComboBox.SelectedIndex = 0
        Sequencing35892.PWRONInputComboBox.SelectedIndex = 7
        ' Read-modify-write of the DIRB byte, framed by "MX" and "MI" as in PollIRQB. The OR only
        ' adds GPIO1DirMask bits and clears none.
        DC590B.FTDIsend("MX")
        'set D6 in DIRB
        DC590B.FTDIsend("sSC1QRp")
        ' The reply is four hex characters. The first pair is sent back unchanged in the write
        ' below, and the second pair is the DIRB value.
        DC590B.FTDIreceive(4)
        Dim DIRBregval As Byte = Convert.ToByte(DC590B.strReadBuffer.Substring(2, 2), 16)
        DIRBregval = DIRBregval Or GPIO1DirMask
        ' Convert.ToString(…, 16) drops leading zeros, so values under &H10 get a "0" to stay two
        ' digits. Example: &H8 gives "8", sent as "08", while &H48 gives "48".
        If DIRBregval < &H10 Then
            DC590B.FTDIsend("sSC0S" & DC590B.strReadBuffer.Substring(0, 2) & "S0" & Convert.ToString(DIRBregval, 16) & "p")
        Else
            DC590B.FTDIsend("sSC0S" & DC590B.strReadBuffer.Substring(0, 2) & "S" & Convert.ToString(DIRBregval, 16) & "p")
        End If
        DC590B.FTDIsend("MI")
        'Check if data file for the OBDEREN3589-2 exists
        If (System.IO.File.Exists("OBDEREN35892Data.dat")) Then
            ' This read is used only for the SaveConfig flag. commandLoadStored_Click opens and
            ' deserializes the file again itself.
            Dim Reader As New OBDEREN35892PersistentData()
            Dim FileStream As System.IO.Stream = New System.IO.FileStream("OBDEREN35892Data.dat", System.IO.FileMode.Open)
            Dim BinaryFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            ' Finally closes the stream even when Deserialize throws, but the exception still
            ' propagates out of the Load handler.
            Try
                Reader = DirectCast(BinaryFormatter.Deserialize(FileStream), OBDEREN35892PersistentData)
            Finally
                FileStream.Close()
            End Try
            'Setup a startup switch
            OptStartupLoadStored.Checked = Reader.SaveConfig
            ' Both branches write every register to the part, clear interrupts, read the status
            ' back and refresh the controls.
            If OptStartupLoadStored.Checked Then
                commandLoadStored_Click(commandLoadStored, New System.EventArgs())
            Else
                commandLoadDefaults_Click(commandLoadDefaults, New System.EventArgs())
            End If
        Else
            commandLoadDefaults_Click(commandLoadDefaults, New System.EventArgs())
        End If
        Timer1.Interval = TimerInterval 'read status every 100ms
        Timer1.Enabled = True

    End Sub
#End Region

#Region " Button Click Events "
    'loads default values into the obderen3589-2 register boxes
    Private Sub commandLoadDefaults_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandLoadDefaults.Click
        ' Write box values are two-digit hex text. If auto-update is already checked, each
        ' assignment that changes the text is sent to the part at once. Either way,
        ' commandUpdatecommand_Click below sends all of them again.
        SCR1writeBox.Text = "00"
        OVENwriteBox.Text = "00"
        SCR2writeBox.Text = "00"
        VCCRwriteBox.Text = "00"
        B1DTV1writeBox.Text = "19"
        B1DTV2writeBox.Text = "19"
        VRRCRwriteBox.Text = Reg3589VRRCRDef
        B2DTV1writeBox.Text = "19"
        B2DTV2writeBox.Text = "19"
        B3DTV1writeBox.Text = "19"
        B3DTV2writeBox.Text = "19"
        L2DTV1writeBox.Text = "19"
        L2DTV2writeBox.Text = "19"
        'Other Dialogs
        ResistorValues35892.LoadDefaultResistorValues() 'Load Default Resistor Values
        'Command & Status 
        checkAutoUpdateCommand.CheckState = CheckState.Checked
        ' Setting CheckState or Checked from code raises no Click, so the two auto-update Click
        ' handlers do not run here. Their colors, texts, button states and Timer1 state stay as
        ' they were.
        checkAutoUpdateStatus.CheckState = CheckState.Checked
        OptStartupLoadStored.Checked = False
        OptStartupLoadDefault.Checked = True
        OptShutdownStoreCurrent.Checked = False
        OptShutdownStoreNone.Checked = True
        'Report Actual values
        ResistorValues35892.Vout1Mult = ResistorValues35892.RupB1 / ResistorValues35892.RloB1 + 1
        ResistorValues35892.Vout2Mult = ResistorValues35892.RupB2 / ResistorValues35892.RloB2 + 1
        ResistorValues35892.Vout3Mult = ResistorValues35892.RupB3 / ResistorValues35892.RloB3 + 1
        ResistorValues35892.Vout4Mult = ResistorValues35892.RupBB / ResistorValues35892.RloBB + 1
        ResistorValues35892.Vout5Mult = ResistorValues35892.RupLDO1 / ResistorValues35892.RloLDO1 + 1
        ResistorValues35892.Vout6Mult = ResistorValues35892.RupLDO2 / ResistorValues35892.RloLDO2 + 1
        ' The Vref boxes hold millivolts, so /1000 turns the product into volts, rounded to 2
        ' places. Example: multiplier 2 and Vref 800 give 1.6. CSng throws if the Vref box is not
        ' numeric.
        BuckBoostSetBox.Text = Math.Round(ResistorValues35892.Vout4Mult * CSng(BuckBoostVrefBox.Text) / 1000, 2)
        LDO1SetBox.Text = Math.Round(ResistorValues35892.Vout5Mult * CSng(LDO1VrefBox.Text) / 1000, 2)
        LDO3SetBox.Text = "2.800" 'fixed value set in state machine
        ' Order matters. Registers are written first and interrupts cleared next. Status is then
        ' read so the readback shows the new state, and updateknobs runs last to copy the box
        ' values into the controls.
        commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
        comClearInterrupt_Click(comClearInterrupt, New System.EventArgs()) 'Clear Interrupts
        commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
        ' The slider _Change calls inside updateknobs rewrite boxes in lowercase hex. That counts
        ' as a text change and can send those registers once more.
        updateknobs()
    End Sub
    'loads stored values into the obderen3589-2 register boxes and writes them to the part
    Private Sub commandLoadStored_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandLoadStored.Click
        'Check if data file for the OBDEREN3589-2 exists
        If (System.IO.File.Exists("OBDEREN35892Data.dat")) = True Then
            ' The file is read fresh on every click. Stored register texts go into the boxes
            ' unchecked, and each must be two hex digits for the send strings and for
            ' Convert.ToByte in updateknobs.
            Dim Reader As New OBDEREN35892PersistentData()
            Dim FileStream As System.IO.Stream = New System.IO.FileStream("OBDEREN35892Data.dat", System.IO.FileMode.Open)
            Dim BinaryFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            Try
                Reader = DirectCast(BinaryFormatter.Deserialize(FileStream), OBDEREN35892PersistentData)
            Finally
                FileStream.Close()
            End Try
            'RestorePersistentData
            SCR1writeBox.Text = Reader.SCR1regval
            OVENwriteBox.Text = Reader.OVENregval
            SCR2writeBox.Text = Reader.SCR2regval
            VCCRwriteBox.Text = Reader.VCCRregval
            B1DTV1writeBox.Text = Reader.B1DTV1regval
            B1DTV2writeBox.Text = Reader.B1DTV2regval
            VRRCRwriteBox.Text = Reader.VRRCRregval
            B2DTV1writeBox.Text = Reader.B2DTV1regval
            B2DTV2writeBox.Text = Reader.B2DTV2regval
            B3DTV1writeBox.Text = Reader.B3DTV1regval
            B3DTV2writeBox.Text = Reader.B3DTV2regval
            L2DTV1writeBox.Text = Reader.L2DTV1regval
            L2DTV2writeBox.Text = Reader.L2DTV2regval
            'Other Dialogs
            ResistorValues35892.LoadStoredResistorValues(Reader) 'Load Stored Resistor Values
            'Command & Status 
            OptStartupLoadStored.Checked = Reader.SaveConfig
            ' These assignments raise no Click events, so the auto-update Click handlers do not
            ' run and Timer1 and the manual buttons keep their current state.
            checkAutoUpdateStatus.Checked = Reader.UpdateStatus
            checkAutoUpdateCommand.Checked = Reader.UpdateCommand
            OptShutdownStoreCurrent.Checked = Reader.ShutdownSave
            'Report Actual values
            ResistorValues35892.Vout1Mult = ResistorValues35892.RupB1 / ResistorValues35892.RloB1 + 1
            ResistorValues35892.Vout2Mult = ResistorValues35892.RupB2 / ResistorValues35892.RloB2 + 1
            ResistorValues35892.Vout3Mult = ResistorValues35892.RupB3 / ResistorValues35892.RloB3 + 1
            ResistorValues35892.Vout4Mult = ResistorValues35892.RupBB / ResistorValues35892.RloBB + 1
            ResistorValues35892.Vout5Mult = ResistorValues35892.RupLDO1 / ResistorValues35892.RloLDO1 + 1
            ResistorValues35892.Vout6Mult = ResistorValues35892.RupLDO2 / ResistorValues35892.RloLDO2 + 1
            BuckBoostSetBox.Text = Math.Round(ResistorValues35892.Vout4Mult * CSng(BuckBoostVrefBox.Text) / 1000, 2)
            LDO1SetBox.Text = Math.Round(ResistorValues35892.Vout5Mult * CSng(LDO1VrefBox.Text) / 1000, 2)
            LDO3SetBox.Text = "2.800" 'fixed value set in state machine

            ' Same order as in commandLoadDefaults_Click: write, clear interrupts, read back, then
            ' refresh the controls.
            commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
            comClearInterrupt_Click(comClearInterrupt, New System.EventArgs()) 'Clear Interrupts
            commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
            updateknobs()

        Else
            ' When the file is missing, nothing is written to the part and no control changes.
            MessageBox.Show("Data file could not be found." & Environment.NewLine & "Data was not changed.", "Warning", MessageBoxButtons.OK)
        End If
    End Sub
    'status readback button event
    Private Sub commandStatusReadback_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandStatusReadback.Click
        ' ReadAllRegisters must come before the two parse calls, because they read IRQSTATbox and
        ' PGSTATbox, which it fills. UpdateMeasuredValues and PollIRQB read the adapter directly.
        UpdateMeasuredValues()
        ReadAllRegisters()
        ParseIRQSTAT()
        ParsePGSTAT()
        PollIRQB()
    End Sub


#End Region

#Region " Update Status Indicators "

    Private Sub UpdateMeasuredValues()

        'read VIN, 4 LDO, 3 Buck and Buck-Boost outputs back
        DC590B.FTDIsend("sS6ES1EsS6FQQQQQQQQQQRp")
        ' The reply is 22 hex characters, or eleven bytes: nine measurements at offsets 0 to 16,
        ' then bytes at 18 and 20 that only the sequencing form uses.
        DC590B.FTDIreceive(22)
        'Check for DC590 Error Responses
        If DC590B.strReadBuffer.Substring(0, 1) = "X" Then
            MessageBox.Show("Communications with OBDEREN3589-2 target board lost", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "N" Then
            MessageBox.Show("OBDEREN3589-2 is not ACKing I2C transactions", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If

        ' Each byte scales to volts as byte / 256 * 4.096, rounded to 2 places. Example: &H80 is
        ' 128, which gives 2.048, shown as 2.05. VIN and the buck-boost output are doubled first,
        ' so &H80 there gives 4.1.
        VinActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(0, 2), 16) * 2 / 256 * 4.096, 2)
        LDO1ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(2, 2), 16) / 256 * 4.096, 2)
        LDO2ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(4, 2), 16) / 256 * 4.096, 2)
        LDO3ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(6, 2), 16) / 256 * 4.096, 2)
        LDO4ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(8, 2), 16) / 256 * 4.096, 2)
        Buck1ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(10, 2), 16) / 256 * 4.096, 2)
        Buck2ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(12, 2), 16) / 256 * 4.096, 2)
        Buck3ActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(14, 2), 16) / 256 * 4.096, 2)
        BuckBoostActualBox.Text = Math.Round(Convert.ToByte(DC590B.strReadBuffer.Substring(16, 2), 16) * 2 / 256 * 4.096, 2)

        ' The bytes at offsets 18 and 20 are looked at only while the sequencing form is visible.
        If Sequencing35892.Visible Then
            'Report Delay back
            If DC590B.strReadBuffer.Substring(18, 2) = Reg3589VRRCRDef Then
                Sequencing35892.PWRONTableActualTextBox.Text = "On"
            Else
                Sequencing35892.PWRONTableActualTextBox.Text = "Off"
            End If
            'Update Mode
            If DC590B.strReadBuffer.Substring(20, 2) = "01" And ModeTextBox.Text = "Sequence Mode" Then
                ModeTextBox.Text = "Normal Mode"
                Sequencing35892.ButtonSequenceMode.Checked = False
                Sequencing35892.ButtonSequenceMode.BackColor = System.Drawing.Color.Red
                Sequencing35892.ButtonSequenceMode.Text = "Sequence Mode is disabled"
            End If

        End If
    End Sub

#End Region

#Region " Parse Status Readback "
    
    'this function parses the IRQSTATbox.text read back from the part in the readback buttonclick
    Private Sub ParseIRQSTAT()
        Dim IRQreadback As Byte
        ' IRQSTATbox is filled by ReadAllRegisters just before this runs. The five flags are
        ' tested independently, so several can show 1 at once.
        IRQreadback = Convert.ToByte(IRQSTATbox.Text, 16)
        'test thermal shutdown bit
        If (IRQreadback And IRQTSDMask) <> 0 Then
            CheckIRQTSD.Text = "TSD = 1"
            ' FromOle reads the number as BGR, so &HC0C0FF is pale red and &HC0FFC0 pale green.
            ' Here a set flag shows red.
            CheckIRQTSD.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Else
            CheckIRQTSD.Text = "TSD = 0"
            CheckIRQTSD.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        End If
        'test ldo hot bit
        If (IRQreadback And IRQHOTMask) <> 0 Then
            CheckIRQHOT.Text = "HOT = 1"
            CheckIRQHOT.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Else
            CheckIRQHOT.Text = "HOT = 0"
            CheckIRQHOT.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        End If
        'test UVLO bit
        If (IRQreadback And IRQUVLOMask) <> 0 Then
            CheckIRQUVLO.Text = "UVLO = 1"
            CheckIRQUVLO.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Else
            CheckIRQUVLO.Text = "UVLO = 0"
            CheckIRQUVLO.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        End If
        'test Near UV bit
        If (IRQreadback And IRQNearUVMask) <> 0 Then
            CheckIRQUV.Text = "Near UV = 1"
            CheckIRQUV.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Else
            CheckIRQUV.Text = "Near UV = 0"
            CheckIRQUV.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        End If
        'test pgood short to ground bit
        If (IRQreadback And IRQPGSDMask) <> 0 Then
            CheckIRQPGOODSD.Text = "PGSD = 1"
            CheckIRQPGOODSD.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Else
            CheckIRQPGOODSD.Text = "PGSD = 0"
            CheckIRQPGOODSD.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        End If
    End Sub


    Private Sub ParsePGSTAT()
        Dim PGreadback As Byte
        ' Unlike ParseIRQSTAT, a set bit here means the output is good, so the colors are swapped:
        ' 1 shows pale green and 0 pale red.
        PGreadback = Convert.ToByte(PGSTATbox.Text, 16)
        'test LDO4 PG bit
        If (PGreadback And PGLDO4Mask) <> 0 Then
            CheckPGSTATLDO4.Text = "LDO4 PG = 1"
            CheckPGSTATLDO4.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATLDO4.Text = "LDO4 PG = 0"
            CheckPGSTATLDO4.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test LDO3 PG bit
        If (PGreadback And PGLDO3Mask) <> 0 Then
            CheckPGSTATLDO3.Text = "LDO3 PG = 1"
            CheckPGSTATLDO3.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATLDO3.Text = "LDO3 PG = 0"
            CheckPGSTATLDO3.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test LDO2 PG bit
        If (PGreadback And PGLDO2Mask) <> 0 Then
            CheckPGSTATLDO2.Text = "LDO2 PG = 1"
            CheckPGSTATLDO2.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATLDO2.Text = "LDO2 PG = 0"
            CheckPGSTATLDO2.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test BXBST PG bit
        If (PGreadback And PGBBMask) <> 0 Then
            CheckPGSTATBB.Text = "B-B PG = 1"
            CheckPGSTATBB.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATBB.Text = "B-B PG = 0"
            CheckPGSTATBB.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test BUCK 3 PG bit
        If (PGreadback And PGBuck3Mask) <> 0 Then
            CheckPGSTATB3.Text = "Buck3 PG = 1"
            CheckPGSTATB3.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATB3.Text = "Buck3 PG = 0"
            CheckPGSTATB3.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test BUCK 2 PG bit
        If (PGreadback And PGBuck2Mask) <> 0 Then
            CheckPGSTATB2.Text = "Buck2 PG = 1"
            CheckPGSTATB2.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATB2.Text = "Buck2 PG = 0"
            CheckPGSTATB2.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test BUCK 1 PG bit
        If (PGreadback And PGBuck1Mask) <> 0 Then
            CheckPGSTATB1.Text = "Buck1 PG = 1"
            CheckPGSTATB1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATB1.Text = "Buck1 PG = 0"
            CheckPGSTATB1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
        'test LDO1 PG bit
        If (PGreadback And PGLDO1Mask) <> 0 Then
            CheckPGSTATLDO1.Text = "LDO1 PG = 1"
            CheckPGSTATLDO1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        Else
            CheckPGSTATLDO1.Text = "LDO1 PG = 0"
            CheckPGSTATLDO1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        End If
    End Sub

#End Region

#Region " Change Handlers "

    'LDO4 output is determined by two bits of L2DTV2
    Private Sub ComboxLDO4_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles ComboxLDO4.SelectedIndexChanged
        ' Initing blocks this handler while controls are being set up. Both LDO4 bits are cleared
        ' with LDO428VANDMask first, so the old selection does not mix with the new one. Index 2
        ' leaves both bits clear, and any other index leaves the byte unchanged. updateknobs
        ' decodes the same bits back into this index.
        If Not Initing Then
            Dim l2dtv2 As Byte
            l2dtv2 = Convert.ToByte(L2DTV2writeBox.Text, 16)
            'clear the two LDO4 bits, then set them
            If ComboxLDO4.SelectedIndex = 0 Then
                l2dtv2 = LDO428VANDMask And l2dtv2
                l2dtv2 = LDO418VORMask Or l2dtv2
            ElseIf ComboxLDO4.SelectedIndex = 1 Then
                l2dtv2 = LDO428VANDMask And l2dtv2
                l2dtv2 = LDO425VORMask Or l2dtv2
            ElseIf ComboxLDO4.SelectedIndex = 2 Then
                l2dtv2 = LDO428VANDMask And l2dtv2
            ElseIf ComboxLDO4.SelectedIndex = 3 Then
                l2dtv2 = LDO428VANDMask And l2dtv2
                l2dtv2 = LDO433VORMask Or l2dtv2
            End If
            'dont need length checks, but why take chances?
            If (l2dtv2 < &H10) Then
                L2DTV2writeBox.Text = "0" & Convert.ToString(l2dtv2, 16).ToUpper
            Else
                L2DTV2writeBox.Text = Convert.ToString(l2dtv2, 16).ToUpper
            End If
        End If
    End Sub
#End Region

    Private Sub cmdQSView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQSView.Click
        ' Hands a fixed address to the shell with the verb "open", so the system's default handler
        ' opens it.
        FTDIinterface.ShellExecuteA(0, "open", "http://www.vendor.example/search/searchResults.do?siteSearch=Search&siteCriteria=OBDEREN3589", CStr(0), CStr(0), 1)
    End Sub
    Private Sub CommandAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandAdvanced.Click

        ' ShowDialog blocks this handler until the dialog closes, but Timer1 ticks still run
        ' inside the modal message loop.
        AdvancedSettings35892.ShowDialog()

    End Sub
    'shows Resistor Values Form
    Private Sub CommandResistorNetwork_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandResistorNetwork.Click
        ResistorValues35892.ShowDialog()
    End Sub
    'shows Sequencing for OBDEREN3589-2
    Private Sub CommandSequencing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandSequencing.Click
        ' Timer1_Tick checks Sequencing35892.Visible and copies the actual values into this form
        ' while it is open.
        Sequencing35892.ShowDialog()
    End Sub
    'reads back register values from OBDEREN3589
    Private Sub ReadAllRegisters()
        'read values in the sequential read mode
        DC590B.FTDIsend("sS68S07sS69Q")
        ' One receive follows the fifteen commands. Its 30 characters hold all fifteen bytes as
        ' hex pairs, in the same order as the commands. The two digits after "S68S" match the
        ' register numbers used by the Send methods, with 02 and 13 read last for IRQSTAT and
        ' PGSTAT.
        DC590B.FTDIsend("sS68S10sS69Q")
        DC590B.FTDIsend("sS68S12sS69Q")
        DC590B.FTDIsend("sS68S20sS69Q")
        DC590B.FTDIsend("sS68S23sS69Q")
        DC590B.FTDIsend("sS68S24sS69Q")
        DC590B.FTDIsend("sS68S25sS69Q")
        DC590B.FTDIsend("sS68S26sS69Q")
        DC590B.FTDIsend("sS68S27sS69Q")
        DC590B.FTDIsend("sS68S29sS69Q")
        DC590B.FTDIsend("sS68S2AsS69Q")
        DC590B.FTDIsend("sS68S32sS69Q")
        DC590B.FTDIsend("sS68S33sS69Q")
        DC590B.FTDIsend("sS68S02sS69Q")
        DC590B.FTDIsend("sS68S13sS69Rp")
        DC590B.FTDIreceive(30)
        If DC590B.strReadBuffer.Substring(0, 1) = "X" Then
            MessageBox.Show("Communications with OBDEREN3589-2 target board lost", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "N" Then
            MessageBox.Show("OBDEREN3589-2 is not ACKing I2C transactions", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If
        ' Offsets rise by 2 per register in command order. Adding a register means adding its
        ' command and its offset at the same position and raising the receive count by 2.
        SCR1readBox.Text = DC590B.strReadBuffer.Substring(0, 2)
        OVENreadBox.Text = DC590B.strReadBuffer.Substring(2, 2)
        SCR2readBox.Text = DC590B.strReadBuffer.Substring(4, 2)
        VCCRreadBox.Text = DC590B.strReadBuffer.Substring(6, 2)
        B1DTV1readBox.Text = DC590B.strReadBuffer.Substring(8, 2)
        B1DTV2readBox.Text = DC590B.strReadBuffer.Substring(10, 2)
        VRRCRreadBox.Text = DC590B.strReadBuffer.Substring(12, 2)
        B2DTV1readBox.Text = DC590B.strReadBuffer.Substring(14, 2)
        B2DTV2readBox.Text = DC590B.strReadBuffer.Substring(16, 2)
        B3DTV1readBox.Text = DC590B.strReadBuffer.Substring(18, 2)
        B3DTV2readBox.Text = DC590B.strReadBuffer.Substring(20, 2)
        L2DTV1readBox.Text = DC590B.strReadBuffer.Substring(22, 2)
        L2DTV2readBox.Text = DC590B.strReadBuffer.Substring(24, 2)
        IRQSTATbox.Text = DC590B.strReadBuffer.Substring(26, 2)
        PGSTATbox.Text = DC590B.strReadBuffer.Substring(28, 2)
    End Sub
    'shows a messagebox on communications errors
    Public Sub TestFTDIStatus(ByVal size As Integer)
        ' size is passed straight to FTDIreceive. A failed read, a leading "X" and a leading "N"
        ' are checked in that order, and each one ends the program with End after its message.
        If DC590B.FTDIreceive(size) = "Read failed" Then
            MessageBox.Show("OBDEREN3589-2 GUI: DC590 board not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "X" Then
            MessageBox.Show("Communications with OBDEREN3589-2 target board lost", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "N" Then
            MessageBox.Show("OBDEREN3589-2 is not ACKing I2C transactions", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If
    End Sub


#Region " New Commands "

    ''' <summary>
    ''' Writes all 13 write boxes to the part, whatever the auto-update setting, in register order
    ''' from 07 to 33.
    ''' </summary>
    Private Sub commandUpdatecommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandUpdatecommand.Click
        'write to the part

        SendSCR1()
        SendOVEN()
        SendSCR2()
        SendVCCR()
        SendB1DTV1()
        SendB1DTV2()
        SendVRRCR()
        SendB2DTV1()
        SendB2DTV2()
        SendB3DTV1()
        SendB3DTV2()
        SendL2DTV1()
        SendL2DTV2()

        ' With auto readback on, Timer1 refreshes the status, so a readback is forced here only
        ' when it is off.
        If checkAutoUpdateStatus.CheckState = CheckState.Unchecked Then
            commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
        End If
    End Sub

    Private Sub checkAutoUpdateCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles checkAutoUpdateCommand.Click
        ' Turning auto-update on disables the manual write button and writes every box once, so
        ' the part matches the boxes from then on. Turning it off sends nothing.
        If Me.checkAutoUpdateCommand.CheckState = CheckState.Checked Then
            Me.checkAutoUpdateCommand.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
            Me.checkAutoUpdateCommand.Text = "Auto Update Enabled"
            Me.commandUpdatecommand.Enabled = False
            commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
        Else
            Me.checkAutoUpdateCommand.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Me.checkAutoUpdateCommand.Text = "Auto Update Disabled"
            Me.commandUpdatecommand.Enabled = True
        End If
    End Sub
    'poll status of IRQB bit of MISO output
    Private Sub PollIRQB()
        ' The two-character reply is one byte of port state, read between the same MX and MI
        ' framing used at load.
        DC590B.FTDIsend("MX") 'CS high, SCK low
        'read back the port state
        DC590B.FTDIsend("sSC1Rp")
        DC590B.FTDIreceive(2)
        DC590B.FTDIsend("MI") 'CS low, SCK low
        Dim IRQBreadback As Byte
        'test InterruptFlag Pending
        IRQBreadback = Convert.ToByte(DC590B.strReadBuffer.Substring(0, 2), 16)
        ' The flag is active low: a clear GPIO1StatusMask bit means an interrupt is pending, and a
        ' set bit means none.
        If (IRQBreadback And GPIO1StatusMask) = 0 Then
            InterruptFlag.Text = "Interrupt Pending"
            InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Else
            InterruptFlag.Text = "No Interrupt Pending"
            InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
        End If
    End Sub

    Private Sub comClearInterrupt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comClearInterrupt.Click
        ' No reply is read after this command. PollIRQB then refreshes the pending indicator.
        DC590B.FTDIsend("sS68S21") 'clear interrupts via reg 21
        PollIRQB()
    End Sub

    Private Sub optBuck1Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck1Burst.Click

        ' eventSender is late-bound, so .Checked is resolved at run time, and the second test
        ' checks the same control by name. The Buck1SkipMask AND clears Buck1's mode field before
        ' Buck1BurstMask sets the burst pattern, which updateknobs decodes from bits &H3.
        If eventSender.Checked Then
            If optBuck1Burst.Checked = True Then
                Dim SCR1regval As Byte = Convert.ToByte(SCR1writeBox.Text, 16)
                SCR1regval = Buck1SkipMask And SCR1regval
                SCR1regval = Buck1BurstMask Or SCR1regval
                ' Output is lowercase and two digits, e.g. 5 gives "05". The new text raises
                ' SCR1writeBox_TextChanged, which writes SCR1 when auto-update is on.
                If (SCR1regval < &H10) Then
                    SCR1writeBox.Text = "0" & Convert.ToString(SCR1regval, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(SCR1regval, 16)
                End If
            End If
        End If

    End Sub
    Private Sub optBuck1Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck1Forced.Click

        ' Same steps as optBuck1Burst_Click, but it ORs in Buck1ContMask, the pattern updateknobs
        ' reads as forced.
        If eventSender.Checked Then
            If optBuck1Forced.Checked = True Then
                Dim SCR1regval As Byte = Convert.ToByte(SCR1writeBox.Text, 16)
                SCR1regval = Buck1SkipMask And SCR1regval
                SCR1regval = Buck1ContMask Or SCR1regval
                If (SCR1regval < &H10) Then
                    SCR1writeBox.Text = "0" & Convert.ToString(SCR1regval, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(SCR1regval, 16)
                End If
            End If
        End If

    End Sub

#End Region

End Class
