''' <summary>The dialogs' jobs, opened from the main window's buttons as the user opens them.</summary>
Public Class DialogTests
    Inherits ProgramTest

    ''' <summary>
    ''' The handler is registered before Run clicks the main window's button, so it acts on the
    ''' dialog that button opens. The sensitivity is read after Apply and before OK, while the
    ''' dialog is still open.
    ''' </summary>
    <Test> Public Sub ResistorApplyChangesTheMultipliersSensitivitiesAndSetVoltages()
        Dim sensitivity As String = Nothing
        OnForm("ResistorValuesform", Sub(f)
                                         Dim r = DirectCast(f, ResistorValuesform)
                                         r.RupB1val.Text = "1000"
                                         r.RloB1val.Text = "1000"
                                         Click(r.cmdApply)
                                         sensitivity = r.RupB1sens.Text
                                         Click(r.cmdOK)
                                     End Sub)
        Run(Sub() Click(Main.CommandResistorNetwork))
        Assert.That(sensitivity, [Is].EqualTo("0.5"))
        Assert.That(Main.Buck1NORMSetBox.Text, [Is].EqualTo("1.35"))
    End Sub

    <Test> Public Sub ResistorPairOutOfRangeIsWarnedAboutAndPutBack()
        Dim shown As String() = Nothing
        OnForm("ResistorValuesform", Sub(f)
                                         Dim r = DirectCast(f, ResistorValuesform)
                                         ' Tab index 3 holds the Buck-Boost pair. After the
                                         ' warning is answered with OK, the second handler reads
                                         ' the same dialog and expects the upper resistor back at
                                         ' 1000, with TxtVOUTx naming Buck-Boost.
                                         r.TabControl1.SelectedIndex = 3
                                         r.RupBBval.Text = "100"
                                         Click(r.cmdApply)
                                     End Sub)
        Answer("OK")
        OnForm("ResistorValuesform", Sub(f)
                                         Dim r = DirectCast(f, ResistorValuesform)
                                         shown = {r.RupBBval.Text, r.TxtVOUTx.Text}
                                         Click(r.cmdCancel)
                                     End Sub)
        Run(Sub() Click(Main.CommandResistorNetwork))
        Assert.That(Messages, [Is].EqualTo({"This combination of resistors is not compatible with the operating range of regulator Buck-Boost"}))
        Assert.That(shown, [Is].EqualTo({"1000", "Buck-Boost"}))
    End Sub

    <Test> Public Sub ResistorRestoreDefaultsResetsTheShownTabAndCancelKeepsTheAppliedValues()
        Dim shown As String() = Nothing
        OnForm("ResistorValuesform", Sub(f)
                                         Dim r = DirectCast(f, ResistorValuesform)
                                         ' Restore acts on the shown tab only, so RupB2 returns to
                                         ' 715 while RupB3 keeps its unapplied 500. Cancel then
                                         ' discards that edit.
                                         r.TabControl1.SelectedIndex = 1
                                         r.RupB2val.Text = "500"
                                         r.RupB3val.Text = "500"
                                         Click(r.RestoreRdefaults)
                                         shown = {r.RupB2val.Text, r.RupB3val.Text}
                                         Click(r.cmdCancel)
                                     End Sub)
        Run(Sub() Click(Main.CommandResistorNetwork))
        Assert.That(shown, [Is].EqualTo({"715", "500"}))
        ' Storing the settings lets Saved() read them back. 681 is RupB3 from before this dialog,
        ' not the cancelled 500.
        Click(Main.CommandStoreCurrent)
        Assert.That(Saved().RupB3, [Is].EqualTo(681))
    End Sub

    <Test> Public Sub DirectModeSwitchesRegulatorsThroughTheirDipSwitches()
        Dim shown As Object() = Nothing
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     ' ButtonB1 is enabled only once dipswitch 1 is checked, and
                                     ' the dipswitches can be used only in direct mode, so the
                                     ' clicks must come in this order. Dipswitch 2 is never
                                     ' clicked, so ButtonB2 is expected to be disabled.
                                     Click(s.ButtonDirectMode)
                                     Click(s.dipswitchCheckBox1)
                                     Click(s.ButtonB1)
                                     ' Pump(400) runs pending work before the values are captured.
                                     ' B2DirectActual is expected to read 0 while only Buck 1 has
                                     ' been switched on.
                                     Pump(400)
                                     shown = {Main.ModeTextBox.Text, s.ButtonB2.Enabled, s.ButtonB1.Text, s.B1DirectActual.Text, s.B2DirectActual.Text}
                                     ' Direct mode is clicked off again before OK. After Readback,
                                     ' the main window is expected to show Normal Mode,
                                     ' OVENreadBox at 00 and Buck 2 at 1.82.
                                     Click(s.ButtonDirectMode)
                                     Click(s.cmdOK)
                                 End Sub)
        Run(Sub() Click(Main.CommandSequencing))
        Assert.That(shown, [Is].EqualTo({"Direct Mode", False, "Buck 1 is enabled", "1.2", "0"}))
        Readback()
        Assert.That({Main.ModeTextBox.Text, Main.OVENreadBox.Text, Main.Buck2ActualBox.Text}, [Is].EqualTo({"Normal Mode", "00", "1.82"}))
    End Sub

    <Test> Public Sub SequenceModeGoesOnAndOffAndMirrorsTheReadings()
        Dim shown As String() = Nothing
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     ' Tab 1 holds the sequence controls. The readings are
                                     ' captured while sequence mode is on, and it is clicked off
                                     ' again before OK, so the main window ends in Normal Mode.
                                     s.TabControl1.SelectedIndex = 1
                                     Click(s.ButtonSequenceMode)
                                     Pump(400)
                                     shown = {Main.ModeTextBox.Text, s.ButtonSequenceMode.Text, s.B3TableActualTextBox.Text, s.PWRONTableActualTextBox.Text}
                                     Click(s.ButtonSequenceMode)
                                     Click(s.cmdOK)
                                 End Sub)
        Run(Sub() Click(Main.CommandSequencing))
        Assert.That(shown, [Is].EqualTo({"Sequence Mode", "Sequence Mode is enabled", "1.26", "On"}))
        Assert.That(Main.ModeTextBox.Text, [Is].EqualTo("Normal Mode"))
    End Sub

    <Test> Public Sub ModesAreRefusedOutsideNormalMode()
        Dim sequenceChecked As Boolean = True
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     ' Direct mode is turned on first, so both the sequence-mode
                                     ' click and the table download are refused. The three
                                     ' handlers and two answers are queued in the order the dialog
                                     ' asks for them, and only the last handler closes it.
                                     Click(s.ButtonDirectMode)
                                     Click(s.ButtonSequenceMode)
                                 End Sub)
        Answer("OK")
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     s.TabControl1.SelectedIndex = 1
                                     Click(s.DownloadTableButton)
                                 End Sub)
        Answer("OK")
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     ' The refused click must leave ButtonSequenceMode unchecked.
                                     ' Direct mode is never turned off, so the main window still
                                     ' shows Direct Mode afterwards.
                                     sequenceChecked = s.ButtonSequenceMode.Checked
                                     Click(s.cmdOK)
                                 End Sub)
        Run(Sub() Click(Main.CommandSequencing))
        Assert.That(Messages, [Is].EqualTo({"Must be in 'Normal Mode' to enable 'Sequence Mode'", "Must be in 'Normal Mode' to download a Sequence table"}))
        Assert.That(sequenceChecked, [Is].False)
        Assert.That(Main.ModeTextBox.Text, [Is].EqualTo("Direct Mode"))
    End Sub

    <Test> Public Sub DownloadTableSendsTheChosenEntries()
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     s.TabControl1.SelectedIndex = 1
                                     ' Only Buck 1's controls and the power-on input are changed
                                     ' here. The result is checked against two fixed slices of the
                                     ' 50-character table read back from the board.
                                     s.B1InputComboBox.SelectedIndex = 7
                                     s.B1DelayComboBox.SelectedIndex = 2
                                     s.B1ThresholdTextBox.Text = "1.50"
                                     s.PWRONInputComboBox.SelectedIndex = 1
                                     Click(s.DownloadTableButton)
                                     Click(s.cmdOK)
                                 End Sub)
        Run(Sub() Click(Main.CommandSequencing))
        Dim table As String = ReadTable()
        Assert.That(table.Substring(0, 8), [Is].EqualTo("0008022F"))
        Assert.That(table.Substring(44, 6), [Is].EqualTo("02004B"))
    End Sub

    <Test> Public Sub DownloadTableWithoutAWakeInputWarnsAndSendsNothingOnCancel()
        OnForm("Sequencingform", Sub(f)
                                     Dim s = DirectCast(f, Sequencingform)
                                     s.TabControl1.SelectedIndex = 1
                                     ' Index 0 on Buck 2 leaves no input set to WAKE, so the
                                     ' download asks for confirmation. Answering Cancel must leave
                                     ' the board's table as 50 zero characters.
                                     s.B2InputComboBox.SelectedIndex = 0
                                     Click(s.DownloadTableButton)
                                 End Sub)
        Answer("Cancel")
        OnForm("Sequencingform", Sub(f) Click(DirectCast(f, Sequencingform).cmdOK))
        Run(Sub() Click(Main.CommandSequencing))
        Assert.That(Messages, [Is].EqualTo({"No control inputs are 'WAKE'!" & Environment.NewLine & "Press OK to continue anyway"}))
        Assert.That(ReadTable(), [Is].EqualTo(New String("0"c, 50)))
    End Sub

    <Test> Public Sub AdvancedSettingsChangeTheirBitsInTheWriteBoxes()
        OnForm("AdvancedSettingsForm", Sub(f)
                                           Dim a = DirectCast(f, AdvancedSettingsForm)
                                           ' Each click toggles one setting and OK applies them.
                                           ' After Readback, the three main-window read boxes must
                                           ' hold the expected hex bytes.
                                           a.dvdtComboBox.SelectedIndex = 2
                                           Click(a.B1PGOODslewCheckBox)
                                           Click(a.PGOODTimeoutCheckBox)
                                           Click(a.B1Waitfor300mVCheckBox)
                                           Click(a.B1KeepAliveCheckBox)
                                           Click(a.cmdOK)
                                       End Sub)
        Run(Sub() Click(Main.CommandAdvanced))
        Readback()
        Assert.That({Main.B1DTV1readBox.Text, Main.SCR2readBox.Text, Main.B1DTV2readBox.Text}, [Is].EqualTo({"B9", "81", "99"}))
    End Sub

    ''' <summary>The board's sequence table, read back through the program's controller.</summary>
    Private Function ReadTable() As String
        ' This uses the program's own DC590B controller rather than a new one, so the read goes
        ' over the same connection the forms used. FTDIreceive is asked for the table's 50
        ' characters, which strReadBuffer then holds.
        Main.DC590B.FTDIsend("sS6ES0EsS6F" & New String("Q"c, 24) & "Rp")
        Main.DC590B.FTDIreceive(50)
        Return Main.DC590B.strReadBuffer
    End Function
End Class
