' Handles the sequencing dialog's controls, which turn regulator toggles, mode switches and table
' settings into command strings for the chip. Each regulator toggle updates the shared CurrentlyOn
' value and renders it as a two-digit hex byte in sendstring and D35892.OVENwriteBox. Unless
' D35892's auto-update box is checked, the byte is sent through D35892.DC590B.FTDIsend, and every
' FTDIsend call here is followed by D35892.TestFTDIStatus(1). The Direct Mode and Sequence Mode
' toggles send mode commands and record the result in D35892.ModeTextBox. That text box is what
' the other handlers check, so both modes and the table download can only start from "Normal
' Mode". The table download packs an input, delay and threshold code for each of eight rails into
' one command sent in a single call.
Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

    'Buck 2 on/off button
    Private Sub ButtonB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB2.Click
        If ButtonB2.Checked = True Then
            ButtonB2.BackColor = Color.Green
            ButtonB2.Text = "Buck 2 is enabled"
            ' CurrentlyOn is shared by every toggle handler and by Direct Mode, so each click
            ' changes it from its previous value instead of rebuilding it from all the toggles.
            CurrentlyOn = CurrentlyOn Or B2On
        Else
            ButtonB2.BackColor = Color.Red
            ButtonB2.Text = "Buck 2 is disabled"
            CurrentlyOn = CurrentlyOn And B2Off
        End If
        ' Pads the byte to two hex digits: a CurrentlyOn of 5 gives "05" and 26 gives "1A".
        ' Without the pad, a value below 16 would go out as a single digit.
        If CurrentlyOn < 16 Then
            sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        ' OVENwriteBox always shows the new byte, even when nothing is sent from here.
        D35892.OVENwriteBox.Text = sendstring

        ' When auto-update is checked, this handler only updates the display and sends nothing.
        ' When it is unchecked, the byte goes out at once between the "sS6ES0FS" prefix and the
        ' "pZ" suffix.
        If D35892.checkAutoUpdateCommand.Checked = False Then
            D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub


    'Buck 3 on/off button
    Private Sub ButtonB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB3.Click
        If ButtonB3.Checked = True Then
            ButtonB3.BackColor = Color.Green
            ButtonB3.Text = "Buck 3 is enabled"
            CurrentlyOn = CurrentlyOn Or B3On
        Else
            ButtonB3.BackColor = Color.Red
            ButtonB3.Text = "Buck 3 is disabled"
            CurrentlyOn = CurrentlyOn And B3Off
        End If
        ' Same two-digit padding as Buck 2: 9 goes out as "09", never "9".
        If CurrentlyOn < 16 Then
            sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        D35892.OVENwriteBox.Text = sendstring

        If D35892.checkAutoUpdateCommand.Checked = False Then
            ' The whole CurrentlyOn byte is sent, not just the part Buck 3's toggle changed.
            D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub


    'Boost/Buck SEPIC on/off button
    Private Sub ButtonBB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBB.Click
        If ButtonBB.Checked = True Then
            ButtonBB.BackColor = Color.Green
            ButtonBB.Text = "BuckBoost is enabled"
            CurrentlyOn = CurrentlyOn Or BBOn
        Else
            ButtonBB.BackColor = Color.Red
            ButtonBB.Text = "BuckBoost is disabled"
            CurrentlyOn = CurrentlyOn And BBOff
        End If
        ' Each toggle builds sendstring the same way, so whichever handler ran last decides what
        ' the form field holds.
        If CurrentlyOn < 16 Then
            sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        D35892.OVENwriteBox.Text = sendstring

        If D35892.checkAutoUpdateCommand.Checked = False Then
            D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub


    'LDO2 on/off button
    Private Sub ButtonLDO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLDO2.Click
        If ButtonLDO2.Checked = True Then
            ButtonLDO2.BackColor = Color.Green
            ButtonLDO2.Text = "LDO2 is enabled"
            CurrentlyOn = CurrentlyOn Or LDO2On
        Else
            ButtonLDO2.BackColor = Color.Red
            ButtonLDO2.Text = "LDO2 is disabled"
            CurrentlyOn = CurrentlyOn And LDO2Off
        End If
        If CurrentlyOn < 16 Then
            sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        D35892.OVENwriteBox.Text = sendstring

        ' Skipped while auto-update is checked, so toggling several regulators in a row only
        ' changes the byte shown.
        If D35892.checkAutoUpdateCommand.Checked = False Then
            D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub


    'LDO3 on/off button
    Private Sub ButtonLDO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLDO3.Click
        If ButtonLDO3.Checked = True Then
            ButtonLDO3.BackColor = Color.Green
            ButtonLDO3.Text = "LDO3 is enabled"
            CurrentlyOn = CurrentlyOn Or LDO3On
        Else
            ButtonLDO3.BackColor = Color.Red
            ButtonLDO3.Text = "LDO3 is disabled"
            CurrentlyOn = CurrentlyOn And LDO3Off
        End If
        If CurrentlyOn < 16 Then
            sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        D35892.OVENwriteBox.Text = sendstring

        If D35892.checkAutoUpdateCommand.Checked = False Then
            D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub


    'LDO4 on/off button
    Private Sub ButtonLDO4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLDO4.Click
        If ButtonLDO4.Checked = True Then
            ButtonLDO4.BackColor = Color.Green
            ButtonLDO4.Text = "LDO4 is enabled"
            CurrentlyOn = CurrentlyOn Or LDO4On
            ' Only the LDO4 toggle also relabels D35892.CheckLDO4OnOff, giving it the opposite
            ' action of the new state: "Turn Off" while LDO4 is enabled and "Turn On" while it is
            ' disabled.
            D35892.CheckLDO4OnOff.Text = "Turn Off"
        Else
            ButtonLDO4.BackColor = Color.Red
            ButtonLDO4.Text = "LDO4 is disabled"
            CurrentlyOn = CurrentlyOn And LDO4Off
            D35892.CheckLDO4OnOff.Text = "Turn On"
        End If
        If CurrentlyOn < 16 Then
            sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        D35892.OVENwriteBox.Text = sendstring

        If D35892.checkAutoUpdateCommand.Checked = False Then
            D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub


    'Activates Direct Mode
    Private Sub ButtonDirectMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDirectMode.Click
        If ButtonDirectMode.Checked = True Then
            ' Direct Mode can only be entered from Normal Mode, as read from D35892.ModeTextBox,
            ' which Sequence Mode and the table download also read and write.
            If D35892.ModeTextBox.Text = "Normal Mode" Then
                ' The mode command is sent first, before the register byte that is built and sent
                ' below.
                D35892.DC590B.FTDIsend("sS6ES0BpZ")
                D35892.TestFTDIStatus(1)
                D35892.ModeTextBox.Text = "Direct Mode"

                ' Rebuilds CurrentlyOn by ORing in the mask of each toggle that is checked now.
                ' Nothing is cleared here, so any bit already in CurrentlyOn stays set.
                If ButtonB1.Checked = True Then CurrentlyOn = CurrentlyOn Or B1On
                If ButtonB2.Checked = True Then CurrentlyOn = CurrentlyOn Or B2On
                If ButtonB3.Checked = True Then CurrentlyOn = CurrentlyOn Or B3On
                If ButtonBB.Checked = True Then CurrentlyOn = CurrentlyOn Or BBOn

                If ButtonB1.Checked = True Then CurrentlyOn = CurrentlyOn Or B1On
                If ButtonLDO2.Checked = True Then CurrentlyOn = CurrentlyOn Or LDO2On
                If ButtonLDO3.Checked = True Then CurrentlyOn = CurrentlyOn Or LDO3On
                If ButtonLDO4.Checked = True Then CurrentlyOn = CurrentlyOn Or LDO4On

                If CurrentlyOn < 16 Then
                    sendstring = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper ' sets the variable for sending later
                Else
                    sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
                End If
                ' Unlike in the toggle handlers, the byte is sent here whether or not auto-update
                ' is checked.
                D35892.DC590B.FTDIsend("sS6ES0FS" & sendstring & "pZ")
                D35892.TestFTDIStatus(1)
                ' OVENwriteBox must be filled before the auto-update block below, because that
                ' block sends the box's text rather than sendstring.
                D35892.OVENwriteBox.Text = sendstring

                If D35892.checkAutoUpdateCommand.Checked = False Then
                    ' Two separate writes with different prefixes carry the text of L2DTV2writeBox
                    ' and of OVENwriteBox, each inserted into the command as it stands.
                    D35892.DC590B.FTDIsend("sS68S33S" & D35892.L2DTV2writeBox.Text & "pZ")
                    D35892.TestFTDIStatus(1)
                    D35892.DC590B.FTDIsend("sS68S10S" & D35892.OVENwriteBox.Text & "pZ")
                    D35892.TestFTDIStatus(1)
                End If

                ButtonDirectMode.BackColor = Color.Green
                ButtonDirectMode.Text = "Direct Mode is enabled"

                ' The dip-switch boxes are usable only while Direct Mode is on; leaving Direct
                ' Mode disables them again.
                dipswitchCheckBox1.Enabled = True
                dipswitchCheckBox2.Enabled = True
                dipswitchCheckBox3.Enabled = True
                dipswitchCheckBox4.Enabled = True
                dipswitchCheckBox5.Enabled = True

                'disable or enable regulator buttons depending on the dip switches
                If dipswitchCheckBox1.Checked = True Then
                    ButtonB1.Enabled = True
                Else
                    ButtonB1.Enabled = False
                End If

                If dipswitchCheckBox2.Checked = True Then
                    ButtonB2.Enabled = True
                Else
                    ButtonB2.Enabled = False
                End If

                ' Buck 3 and LDO4 have no dip switch here and are always enabled. Switches 1 to 5
                ' gate Buck 1, Buck 2, BuckBoost, LDO2 and LDO3, in that order.
                ButtonB3.Enabled = True

                If dipswitchCheckBox3.Checked = True Then
                    ButtonBB.Enabled = True
                Else
                    ButtonBB.Enabled = False
                End If

                If dipswitchCheckBox4.Checked = True Then
                    ButtonLDO2.Enabled = True
                Else
                    ButtonLDO2.Enabled = False
                End If

                If dipswitchCheckBox5.Checked = True Then
                    ButtonLDO3.Enabled = True
                Else
                    ButtonLDO3.Enabled = False
                End If

                ButtonLDO4.Enabled = True
            Else
                ' The toggle is unchecked again and nothing is sent, so the mode shown in
                ' ModeTextBox is left as it was.
                ButtonDirectMode.Checked = False
                MessageBox.Show("Must be in 'Normal Mode' to enable 'Direct Mode'", "Warning", MessageBoxButtons.OK)
            End If

        Else
            ' Leaving Direct Mode sends the same command that ends Sequence Mode. It then sets
            ' ModeTextBox to Normal Mode without checking which mode was shown before.
            D35892.DC590B.FTDIsend("sS6ES0CpZ")
            D35892.TestFTDIStatus(1)
            D35892.ModeTextBox.Text = "Normal Mode"
            ' Set to "00" before the block below, so the second auto-update write sends 00 rather
            ' than the last register byte.
            D35892.OVENwriteBox.Text = "00"

            If D35892.checkAutoUpdateCommand.Checked = False Then
                D35892.DC590B.FTDIsend("sS68S33S" & D35892.L2DTV2writeBox.Text & "pZ")
                D35892.TestFTDIStatus(1)
                D35892.DC590B.FTDIsend("sS68S10S" & D35892.OVENwriteBox.Text & "pZ")
                D35892.TestFTDIStatus(1)
            End If

            ButtonDirectMode.BackColor = Color.Red
            ButtonDirectMode.Text = "Direct Mode is disabled"

            dipswitchCheckBox1.Enabled = False
            dipswitchCheckBox2.Enabled = False
            dipswitchCheckBox3.Enabled = False
            dipswitchCheckBox4.Enabled = False
            dipswitchCheckBox5.Enabled = False

            ' None of the toggles' Click handlers is called here, so each toggle's colour and text
            ' are reset directly, alongside its Checked and Enabled state.
            ButtonB1.Checked = False
            ButtonB1.BackColor = Color.Red
            ButtonB1.Text = "Buck 1 is disabled"
            ButtonB1.Enabled = False
            ButtonB2.Checked = False
            ButtonB2.BackColor = Color.Red
            ButtonB2.Text = "Buck 2 is disabled"
            ButtonB2.Enabled = False
            ButtonB3.Checked = False
            ButtonB3.BackColor = Color.Red
            ButtonB3.Text = "Buck 3 is disabled"
            ButtonB3.Enabled = False
            ButtonBB.Checked = False
            ButtonBB.BackColor = Color.Red
            ButtonBB.Text = "BuckBoost is disabled"
            ButtonBB.Enabled = False
            ButtonLDO2.Checked = False
            ButtonLDO2.BackColor = Color.Red
            ButtonLDO2.Text = "LDO2 is disabled"
            ButtonLDO2.Enabled = False
            ButtonLDO3.Checked = False
            ButtonLDO3.BackColor = Color.Red
            ButtonLDO3.Text = "LDO3 is disabled"
            ButtonLDO3.Enabled = False
            ButtonLDO4.Checked = False
            ButtonLDO4.BackColor = Color.Red
            ButtonLDO4.Text = "LDO4 is disabled"
            ButtonLDO4.Enabled = False

            ' Zeroing CurrentlyOn makes the next entry into Direct Mode start from an empty byte,
            ' which matches the "00" now shown.
            CurrentlyOn = 0
        End If
    End Sub

    'Activates Sequencing Mode
    Public Sub ButtonSequenceMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceMode.Click
        ' Sequence Mode is also entered only from Normal Mode. Because both mode toggles require
        ' that text, Direct Mode and Sequence Mode cannot be entered together through these
        ' buttons.
        If ButtonSequenceMode.Checked = True Then
            If D35892.ModeTextBox.Text = "Normal Mode" Then
                D35892.DC590B.FTDIsend("sS6ES0ApZ")
                D35892.TestFTDIStatus(1)
                ButtonSequenceMode.BackColor = Color.Green
                ButtonSequenceMode.Text = "Sequence Mode is enabled"
                D35892.ModeTextBox.Text = "Sequence Mode"
            Else
                ' Refused: the toggle is unchecked again, and no command is sent.
                ButtonSequenceMode.Checked = False
                MessageBox.Show("Must be in 'Normal Mode' to enable 'Sequence Mode'", "Warning", MessageBoxButtons.OK)
            End If
        Else
            ' Unchecking sends the same leave command as Direct Mode. It then sets ModeTextBox to
            ' Normal Mode without checking the current mode.
            D35892.DC590B.FTDIsend("sS6ES0CpZ")
            D35892.TestFTDIStatus(1)
            ButtonSequenceMode.BackColor = Color.Red
            ButtonSequenceMode.Text = "Sequence Mode is disabled"
            D35892.ModeTextBox.Text = "Normal Mode"
        End If
    End Sub

    'Closes (hides) the dialog
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Closing a dialog shown with ShowDialog hides it and keeps CurrentlyOn and the button
        ' states for the next time the form is shown; under Mono only a close enables the main
        ' window again.
        Me.Close()
    End Sub


    ' Populates the table in the chip
    Private Sub DownloadTableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadTableButton.Click
        ' These three codes are reused for each rail in turn and appended to MakeCommand as
        ' two-hex-digit fields.
        Dim inputCode As Byte = 0
        Dim delayCode As Byte = 0
        Dim MakeCommand As String
        Dim thresholdCode As Byte = 0
        Dim Result As Integer
        ' noWake stays True unless at least one of the seven regulator input boxes has index 1
        ' selected, the input the warning calls WAKE. PWRON's input box is not counted.
        Dim noWake As Boolean = True
        MakeCommand = ""

        If B1InputComboBox.SelectedIndex = 1 Or B2InputComboBox.SelectedIndex = 1 Or B3InputComboBox.SelectedIndex = 1 Or BBInputComboBox.SelectedIndex = 1 Or LDO2InputComboBox.SelectedIndex = 1 Or LDO3InputComboBox.SelectedIndex = 1 Or LDO4InputComboBox.SelectedIndex = 1 Then
            noWake = False
        End If

        ' The table is downloaded only in Normal Mode; in any other mode nothing is sent and only
        ' the warning appears.
        If D35892.ModeTextBox.Text = "Normal Mode" Then

            ' Result holds the returned DialogResult as an Integer. When some input is WAKE, the
            ' prompt is skipped and OK is assumed.
            If noWake Then
                Result = MessageBox.Show("No control inputs are 'WAKE'!" & Environment.NewLine & "Press OK to continue anyway", "Warning", MessageBoxButtons.OKCancel)
            Else
                Result = DialogResult.OK
            End If

            ' Cancel skips everything below, including the "#" replacement, so the text boxes keep
            ' any "#" they had.
            If Result = DialogResult.OK Then
                ' if "#" is in the threshold text boxes, replace it with "0"
                B1ThresholdTextBox.Text = B1ThresholdTextBox.Text.Replace("#", "0")
                B2ThresholdTextBox.Text = B2ThresholdTextBox.Text.Replace("#", "0")
                B3ThresholdTextBox.Text = B3ThresholdTextBox.Text.Replace("#", "0")
                BBThresholdTextBox.Text = BBThresholdTextBox.Text.Replace("#", "0")
                LDO2ThresholdTextBox.Text = LDO2ThresholdTextBox.Text.Replace("#", "0")
                LDO3ThresholdTextBox.Text = LDO3ThresholdTextBox.Text.Replace("#", "0")
                LDO4ThresholdTextBox.Text = LDO4ThresholdTextBox.Text.Replace("#", "0")
                PWRONThresholdTextBox.Text = PWRONThresholdTextBox.Text.Replace("#", "0")

                ' A fixed header is followed by eight triples of input, delay and threshold fields
                ' in the order Buck 1, Buck 2, Buck 3, BuckBoost, LDO2, LDO3, LDO4, PWRON, then
                ' "pZ". No field carries a label, so this order is what tells them apart.
                MakeCommand &= "sS6ES0DS00"

                ' Scales the typed value by 256/4.096 and rounds it: "1.2" gives 75, sent as "4B".
                ' CSng throws on empty or non-numeric text. A value that rounds above 255 (for
                ' example "4.1", which gives 256), or a negative one, makes Convert.ToByte throw
                ' OverflowException. In either case the handler stops before anything is sent.
                thresholdCode = Convert.ToByte(Math.Round((CSng(B1ThresholdTextBox.Text) / 4.096) * 256, 0))

                ' The input code starts as the selected index, and the delay code is the delay
                ' box's index unchanged. If nothing is selected, SelectedIndex is -1 and the
                ' assignment to the Byte throws OverflowException.
                inputCode = B1InputComboBox.SelectedIndex
                delayCode = B1DelayComboBox.SelectedIndex
                ' Inputs 0 (VIN) and 7 (Buck-Boost) are read through the divider and take half the
                ' threshold code; index 7 is sent as Buck-Boost's input code 8.
                If B1InputComboBox.SelectedIndex = 0 Or B1InputComboBox.SelectedIndex = 7 Then
                    ' thresholdCode / 2 is a Double and Math.Round rounds halves to even, e.g. 75 gives
                    ' 37.5, which rounds to 38, while 125 gives 62.5, which rounds to 62.
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If B1InputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf B1InputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                ElseIf B1InputComboBox.SelectedIndex > 4 Then
                    ' For Buck 1, indices 5 and 6 (and any above 7) are sent one higher, so index
                    ' 5 goes out as 6. Indices 2 to 4 pass through unchanged.
                    inputCode = inputCode + 1
                End If

                ' Every field is exactly two hex digits after its "S": inputCode 9 gives "S09",
                ' and a threshold of 75 gives "S4B".
                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                ' Buck 2 repeats Buck 1's steps; only the index above which the input code is
                ' raised differs.
                thresholdCode = Convert.ToByte(Math.Round((CSng(B2ThresholdTextBox.Text) / 4.096) * 256, 0))

                inputCode = B2InputComboBox.SelectedIndex
                delayCode = B2DelayComboBox.SelectedIndex
                If B2InputComboBox.SelectedIndex = 0 Or B2InputComboBox.SelectedIndex = 7 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If B2InputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf B2InputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                ElseIf B2InputComboBox.SelectedIndex > 5 Then
                    ' For Buck 2, only index 6 and indices above 7 are raised by one; indices 2 to
                    ' 5 pass through.
                    inputCode = inputCode + 1
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                thresholdCode = Convert.ToByte(Math.Round((CSng(B3ThresholdTextBox.Text) / 4.096) * 256, 0))

                inputCode = B3InputComboBox.SelectedIndex
                delayCode = B3DelayComboBox.SelectedIndex
                If B3InputComboBox.SelectedIndex = 0 Or B3InputComboBox.SelectedIndex = 7 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If B3InputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf B3InputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                ElseIf B3InputComboBox.SelectedIndex > 6 Then
                    ' For Buck 3, index 7 is already handled above, so only indices above 7 reach
                    ' this increment. Indices 2 to 6 pass through unchanged.
                    inputCode = inputCode + 1
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                thresholdCode = Convert.ToByte(Math.Round((CSng(BBThresholdTextBox.Text) / 4.096) * 256, 0))

                inputCode = BBInputComboBox.SelectedIndex
                delayCode = BBDelayComboBox.SelectedIndex
                ' BuckBoost has no index-7 case: index 0 halves the threshold, index 1 becomes 9,
                ' and every other index is sent as it stands.
                If BBInputComboBox.SelectedIndex = 0 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                ElseIf BBInputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                thresholdCode = Convert.ToByte(Math.Round((CSng(LDO2ThresholdTextBox.Text) / 4.096) * 256, 0))

                inputCode = LDO2InputComboBox.SelectedIndex
                delayCode = LDO2DelayComboBox.SelectedIndex
                If LDO2InputComboBox.SelectedIndex = 0 Or LDO2InputComboBox.SelectedIndex = 7 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If LDO2InputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf LDO2InputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                ElseIf LDO2InputComboBox.SelectedIndex > 1 Then
                    ' For LDO2, every index from 2 to 6 is raised by one; for example, 3 goes out
                    ' as 4.
                    inputCode = inputCode + 1
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                thresholdCode = Convert.ToByte(Math.Round((CSng(LDO3ThresholdTextBox.Text) / 4.096) * 256, 0))

                inputCode = LDO3InputComboBox.SelectedIndex
                delayCode = LDO3DelayComboBox.SelectedIndex
                If LDO3InputComboBox.SelectedIndex = 0 Or LDO3InputComboBox.SelectedIndex = 7 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If LDO3InputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf LDO3InputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                ElseIf LDO3InputComboBox.SelectedIndex > 2 Then
                    ' For LDO3, indices 3 to 6 are raised by one, while index 2 passes through.
                    inputCode = inputCode + 1
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                thresholdCode = Convert.ToByte(Math.Round((CSng(LDO4ThresholdTextBox.Text) / 4.096) * 256, 0))

                inputCode = LDO4InputComboBox.SelectedIndex
                delayCode = LDO4DelayComboBox.SelectedIndex
                If LDO4InputComboBox.SelectedIndex = 0 Or LDO4InputComboBox.SelectedIndex = 7 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If LDO4InputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf LDO4InputComboBox.SelectedIndex = 1 Then
                    inputCode = 9
                ElseIf LDO4InputComboBox.SelectedIndex > 3 Then
                    ' For LDO4, indices 4 to 6 are raised by one, while indices 2 and 3 pass
                    ' through.
                    inputCode = inputCode + 1
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                ' PWRON supplies the eighth triple, using the same threshold scaling as the
                ' regulators; its input box is left out of the WAKE check above.
                thresholdCode = Convert.ToByte(Math.Round((CSng(PWRONThresholdTextBox.Text) / 4.096) * 256, 0))


                inputCode = PWRONInputComboBox.SelectedIndex
                delayCode = PWRONDelayComboBox.SelectedIndex
                If PWRONInputComboBox.SelectedIndex = 0 Or PWRONInputComboBox.SelectedIndex = 7 Then
                    thresholdCode = Math.Round(thresholdCode / 2)
                    If PWRONInputComboBox.SelectedIndex = 7 Then inputCode = 8
                ElseIf PWRONInputComboBox.SelectedIndex > 0 Then
                    ' PWRON has no case that maps index 1 to 9, so every index from 1 to 6 is
                    ' raised by one: index 1 goes out as 2.
                    inputCode = inputCode + 1
                End If

                If inputCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(inputCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(inputCode, 16).ToUpper
                End If
                If delayCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(delayCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(delayCode, 16).ToUpper
                End If
                If thresholdCode < 16 Then
                    MakeCommand = MakeCommand & "S0" & Convert.ToString(thresholdCode, 16).ToUpper
                Else
                    MakeCommand = MakeCommand & "S" & Convert.ToString(thresholdCode, 16).ToUpper
                End If

                ' The finished string is the 10-character header, 24 three-character fields and
                ' "pZ", 84 characters in all.
                MakeCommand &= "pZ"
                ' This point is reached only after all eight rails have converted, so from here
                ' the table is sent whole in one call or not at all.
                D35892.DC590B.FTDIsend(MakeCommand)
                D35892.TestFTDIStatus(1)

            End If
        Else
            ' Shown in Direct or Sequence Mode, where the WAKE prompt above is never reached.
            MessageBox.Show("Must be in 'Normal Mode' to download a Sequence table", "Warning", MessageBoxButtons.OK)
        End If
    End Sub


    'Checks for "#" in threshold automatically eliminates them because they have to be manually checked before writing to the chip
    Private Sub B1ThresholdTextBox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles B1ThresholdTextBox.Leave
        ' Runs when focus leaves Buck 1's threshold box and turns, for example, "1.#" into "1.0".
        ' The download repeats this replacement for all eight boxes before converting them.
        B1ThresholdTextBox.Text = B1ThresholdTextBox.Text.Replace("#", "0")
    End Sub

End Class
