''' <summary>The main window's jobs, each checked on what the window shows after the board answers.</summary>
Public Class MainWindowTests
    Inherits ProgramTest

    ''' <summary>
    ''' Starting the window is done in setup, so this only checks what that start left behind: the
    ''' window is in Normal Mode, the default register codes were read back, and the timer that
    ''' drives automatic readback is running.
    ''' </summary>
    <Test> Public Sub StartOpensTheBoardInNormalModeLoadsTheDefaultsAndStartsTheReadbackTimer()
        Assert.That(Main.ModeTextBox.Text, [Is].EqualTo("Normal Mode"))
        Assert.That({Main.SCR1readBox.Text, Main.B1DTV1readBox.Text, Main.VRRCRreadBox.Text}, [Is].EqualTo({"00", "19", "FF"}))
        Assert.That(Main.Buck1ActualBox.Text, [Is].EqualTo("1.2"))
        Assert.That(Main.Timer1.Enabled, [Is].True)
    End Sub

    <Test> Public Sub LoadDefaultsWritesTheDefaultRegistersAndClearsInterrupts()
        ' Reopening the controller puts an interrupt into IRQSTAT ("20" after a readback, as the
        ' interrupt test shows), so loading defaults is seen to clear it.
        Main.DC590B.FTDIopenbyname("USB SERIAL CONTROLLER") 'the board powers up again, with its UVLO interrupt
        Click(Main.optBuck1Forced)
        ' Position 0 would give a Vref of 750 (as the Buck1 slider test shows), so a Vref of 675
        ' afterwards shows that the defaults replaced the dragged value.
        Drag(Main.Buck2NormDACslider, 0)
        Click(Main.commandLoadDefaults)
        Assert.That({Main.SCR1readBox.Text, Main.B2DTV1readBox.Text, Main.IRQSTATbox.Text}, [Is].EqualTo({"00", "19", "00"}))
        Assert.That(Main.CheckIRQUVLO.Text, [Is].EqualTo("UVLO = 0"))
        Assert.That(Main.Buck2NORMVrefBox.Text, [Is].EqualTo("675"))
    End Sub

    ''' <summary>
    ''' Setup deletes the data file before every test, so the file read by Saved exists only because
    ''' of the store in this test.
    ''' </summary>
    <Test> Public Sub SaveCurrentValuesStoresRegistersResistorsAndOptions()
        Click(Main.optBuck2Burst)
        Main.OptShutdownStoreCurrent.Checked = True
        Click(Main.CommandStoreCurrent)
        Dim data = Saved()
        Assert.That(data.SCR1regval, [Is].EqualTo("04"))
        Assert.That(data.RupB2, [Is].EqualTo(715))
        ' Checks the three flags together: the two options end up True and SaveConfig ends up
        ' False.
        Assert.That(data.ShutdownSave And data.UpdateCommand And Not data.SaveConfig, [Is].True)
    End Sub

    ''' <summary>
    ''' SCR1 reads "60" from Buck3 Forced plus BB Burst. Loading defaults first resets the option
    ''' buttons, so the later checks prove that the loaded file set them again.
    ''' </summary>
    <Test> Public Sub LoadStoredValuesWritesTheFileToTheBoard()
        Click(Main.optBuck3Forced)
        Click(Main.optBBBurst)
        Click(Main.CommandStoreCurrent)
        Click(Main.commandLoadDefaults)
        Assert.That(Main.optBBContinuous.Checked, [Is].True)
        Click(Main.commandLoadStored)
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("60"))
        Assert.That(Main.optBuck3Forced.Checked And Main.optBBBurst.Checked, [Is].True)
    End Sub

    <Test> Public Sub LoadStoredValuesWithoutAFileWarnsAndChangesNothing()
        Click(Main.optBuck1Burst)
        ' The answer is queued before Run so that it fires inside the message box's modal loop;
        ' without it the box would block the click.
        Answer("OK")
        Run(Sub() Click(Main.commandLoadStored))
        Assert.That(Messages, [Is].EqualTo({"Data file could not be found." & Environment.NewLine & "Data was not changed."}))
        ' The write box still holds "01", the Buck1 Burst value, so the failed load left the
        ' pending register values as they were.
        Assert.That(Main.SCR1writeBox.Text, [Is].EqualTo("01"))
    End Sub

    <Test> Public Sub StartLoadsTheStoredValuesWhenTheFileSaysSo()
        Click(Main.optBuck1Forced)
        Main.OptStartupLoadStored.Checked = True
        Click(Main.CommandStoreCurrent)
        ' Restart closes the form and drops the default instance, so the next Start builds a fresh
        ' form whose Load reads the stored file.
        Restart()
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("02"))
        Assert.That(Main.OptStartupLoadStored.Checked, [Is].True)
    End Sub

    <Test> Public Sub ReadbackShowsReadingsRegistersAndStatusByButtonAndByTimer()
        ' Auto readback starts enabled, so this click turns it off; the 300 ms pump then shows
        ' that the timer no longer refreshes the LDO4 box.
        Click(Main.checkAutoUpdateStatus)
        Assert.That(Main.checkAutoUpdateStatus.Text, [Is].EqualTo("Auto Readback Disabled"))
        Main.DC590B.FTDIsend("sS68S10S40p") 'LDO4 switched on behind the window's back
        Pump(300)
        Assert.That(Main.LDO4ActualBox.Text, [Is].EqualTo("0"))
        Readback()
        Assert.That({Main.LDO4ActualBox.Text, Main.OVENreadBox.Text, Main.PGSTATbox.Text}, [Is].EqualTo({"2.8", "40", "FF"}))
        Assert.That(Main.CheckPGSTATLDO4.Text, [Is].EqualTo("LDO4 PG = 1"))
        Assert.That(Main.InterruptFlag.Text, [Is].EqualTo("No Interrupt Pending"))
        ' Turning auto readback back on lets the timer, not the button, pick up the board-side
        ' change sent next.
        Click(Main.checkAutoUpdateStatus)
        Main.DC590B.FTDIsend("sS68S10S00p")
        Pump(300)
        Assert.That(Main.LDO4ActualBox.Text, [Is].EqualTo("0"))
        Assert.That(Main.CheckPGSTATLDO4.Text, [Is].EqualTo("LDO4 PG = 0"))
    End Sub

    <Test> Public Sub UpdateSendsTheWriteBoxesOnlyWhenAutoUpdateIsOff()
        ' Auto update starts on, so this click turns it off and enables the Update button; mode
        ' changes then wait in the write boxes.
        Click(Main.checkAutoUpdateCommand)
        Assert.That(Main.commandUpdatecommand.Enabled, [Is].True)
        Click(Main.optBuck1Burst)
        Readback()
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("00"))
        Click(Main.commandUpdatecommand)
        Readback()
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("01"))
        Click(Main.optBuck2Burst)
        ' Re-enabling auto update sends what is pending: Buck1 Burst (01) plus Buck2 Burst (04)
        ' gives "05".
        Click(Main.checkAutoUpdateCommand)
        Readback()
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("05"))
    End Sub

    <Test> Public Sub ClearInterruptsClearsIRQSTATAndThePendingFlag()
        Main.DC590B.FTDIopenbyname("USB SERIAL CONTROLLER")
        Readback()
        Assert.That(Main.IRQSTATbox.Text, [Is].EqualTo("20"))
        Assert.That(Main.InterruptFlag.Text, [Is].EqualTo("Interrupt Pending"))
        Click(Main.comClearInterrupt)
        Assert.That(Main.InterruptFlag.Text, [Is].EqualTo("No Interrupt Pending"))
        Readback()
        Assert.That(Main.IRQSTATbox.Text, [Is].EqualTo("00"))
    End Sub

    <Test> Public Sub BuckModesSetTheirSCR1FieldsAndReplaceTheOldMode()
        Click(Main.optBuck1Burst)
        Click(Main.optBuck1Forced)
        Click(Main.optBuck2Burst)
        Click(Main.optBuck3Forced)
        Click(Main.optBBBurst)
        Readback()
        ' The separate modes are Buck1 Forced 02, Buck2 Burst 04, Buck3 Forced plus BB Burst 60,
        ' which together give 66. The earlier Buck1 Burst (01) is gone, so a new mode replaces its
        ' field rather than adding to it.
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("66"))
        Click(Main.optBuck3Skip)
        Click(Main.optBBContinuous)
        Readback()
        ' Buck3 Skip and BB Continuous clear the 60 part, leaving 02 + 04 = 06.
        Assert.That(Main.SCR1readBox.Text, [Is].EqualTo("06"))
    End Sub

    <Test> Public Sub FrequencyPhaseAndSlewChoicesSetTheirBits()
        Main.ComboBoxBuck2Freq.SelectedIndex = 0
        Main.ComboBoxBuck2Phase.SelectedIndex = 1
        Main.ComboBoxBuck3Slew.SelectedIndex = 1
        Main.ComboBoxLDO2Slew.SelectedIndex = 0
        Readback()
        Assert.That({Main.B2DTV2readBox.Text, Main.VRRCRreadBox.Text}, [Is].EqualTo({"79", "1F"}))
        ' Moving Buck2Freq from index 0 to 1 takes B2DTV2 from 79 to 59. Moving Buck1Slew from
        ' index 0 to 2 takes VRRCR from 1F to 1E.
        Main.ComboBoxBuck2Freq.SelectedIndex = 1
        Main.ComboBoxBuck1Slew.SelectedIndex = 2
        Readback()
        Assert.That({Main.B2DTV2readBox.Text, Main.VRRCRreadBox.Text}, [Is].EqualTo({"59", "1E"}))
    End Sub

    <Test> Public Sub DacSlidersSetTheCodeVrefAndSetVoltage()
        ' The slider runs opposite to the code: position 0 reads back as code 1F, and LDO2 standby
        ' at 31 reads back as 00.
        Drag(Main.Buck1NormDACslider, 0)
        Assert.That(Main.Buck1NORMVrefBox.Text, [Is].EqualTo("750"))
        Assert.That(Main.Buck1NORMSetBox.Text, [Is].EqualTo("1.3398"))
        Drag(Main.LDO2STBYDACslider, 31)
        Readback()
        Assert.That({Main.B1DTV1readBox.Text, Main.L2DTV2readBox.Text}, [Is].EqualTo({"1F", "00"}))
        ' The set voltage 1.3398 shows as 1.34 in the actual box. The default code 19 gives 1.2.
        Assert.That(Main.Buck1ActualBox.Text, [Is].EqualTo("1.34"))
    End Sub

    <Test> Public Sub StandbyAndGoSetVCCRAndTheOutputFollowsItsStandbyCode()
        Drag(Main.Buck1STBYDACslider, 0)
        ' After Go, VCCR reads 03 and Buck1 follows its standby code. Going back to Norm clears
        ' VCCR and returns Buck1 to its default 1.2.
        Click(Main.OptBuck1Stby)
        Click(Main.CommandBuck1Go)
        Readback()
        Assert.That(Main.VCCRreadBox.Text, [Is].EqualTo("03"))
        Assert.That(Main.Buck1ActualBox.Text, [Is].EqualTo("1.34"))
        Click(Main.OptBuck1Norm)
        Readback()
        Assert.That(Main.VCCRreadBox.Text, [Is].EqualTo("00"))
        Assert.That(Main.Buck1ActualBox.Text, [Is].EqualTo("1.2"))
    End Sub

    <Test> Public Sub Ldo4ChoiceSetsItsBitsAndTheOnOffSwitchItsOutput()
        ' Choosing index 3 before index 0 checks that the later choice replaces the earlier bits.
        Main.ComboxLDO4.SelectedIndex = 3
        Main.ComboxLDO4.SelectedIndex = 0
        Click(Main.CheckLDO4OnOff)
        Readback()
        Assert.That({Main.L2DTV2readBox.Text, Main.OVENreadBox.Text, Main.LDO4ActualBox.Text}, [Is].EqualTo({"59", "40", "1.81"}))
        Click(Main.CheckLDO4OnOff)
        Readback()
        Assert.That(Main.LDO4ActualBox.Text, [Is].EqualTo("0"))
        Click(Main.checkAutoUpdateCommand)
        ' Auto update is now off, yet this click still reaches the board, so the on/off switch
        ' writes regardless of the auto update setting.
        Click(Main.CheckLDO4OnOff)
        Readback()
        Assert.That({Main.OVENreadBox.Text, Main.LDO4ActualBox.Text}, [Is].EqualTo({"40", "1.81"}))
    End Sub

    <Test> Public Sub ProductPageButtonHandsTheAddressToTheOpener()
        Dim bin As String = IO.Path.Combine(Environment.CurrentDirectory, "bin")
        Dim opened As String = IO.Path.Combine(Environment.CurrentDirectory, "opened.txt")
        IO.Directory.CreateDirectory(bin)
        IO.File.Delete(opened)
        IO.File.WriteAllText(IO.Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & opened & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & path)
        Try
            Click(Main.cmdQSView)
        Finally
            ' PATH is restored in Finally so that later tests still use the real opener.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        ' The opener runs as a separate process, so the test polls for up to five seconds for its
        ' output file.
        Dim until As Date = Date.Now.AddSeconds(5)
        Do Until IO.File.Exists(opened) OrElse Date.Now > until
            Threading.Thread.Sleep(50)
        Loop
        StringAssert.Contains("siteCriteria=OBDEREN3589", IO.File.ReadAllText(opened))
    End Sub

    <Test> Public Sub ClosingSavesWhenChosenAndClosesTheController()
        Click(Main.optBuck1Burst)
        Main.OptShutdownStoreCurrent.Checked = True
        ' The controller is kept before Close so the test can still reach it afterwards. A send
        ' that answers "Write Failed" shows that closing the window closed the controller.
        Dim controller As FTDIinterface = Main.DC590B
        Main.Close()
        Assert.That(Saved().SCR1regval, [Is].EqualTo("01"))
        Assert.That(controller.FTDIsend("Z"), [Is].EqualTo("Write Failed"))
    End Sub
End Class
