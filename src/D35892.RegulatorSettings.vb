' Event handlers for a regulator register form that edit register bytes held as hex text. Each
' radio button or combo box reads one of the SCR1, B1DTV2, B2DTV2, B3DTV2, VRRCR or VCCR write
' boxes, clears or sets the bits for one output, and writes the byte back as two-digit hex. The
' boxes are the only shared state, so handlers that edit the same register build on whatever
' earlier handlers left in that box. Combo handlers do nothing while Initing is True. The Go
' buttons OR an enable bit into the VCCR value and pass it to DC590B.FTDIsend without changing the
' box.
Option Strict Off
Option Explicit On

Partial Public Class D35892
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buck1 skip mode is a single AND with Buck1SkipMask: only bits that are one in the mask
    ''' survive, so bits of other outputs in SCR1 are kept exactly where the mask holds ones.
    ''' </summary>
    Private Sub optBuck1skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck1skip.Click
        ' eventSender is typed Object, so .Checked is found by late binding, which Option Strict
        ' Off permits; a sender with no Checked property would raise a MissingMemberException at
        ' run time.
        If eventSender.Checked Then
            If optBuck1skip.Checked Then
                Dim st As Byte
                ' Convert.ToByte with base 16 throws FormatException for non-hex text and
                ' OverflowException above FF, so the box must hold a valid byte before any option
                ' is clicked.
                st = Convert.ToByte(Me.SCR1writeBox.Text, 16)
                st = Buck1SkipMask And st ' set last 2 bits to 00.
                ' write new SCR1 register setting
                If st < &H10S Then
                    ' Convert.ToString(byte, 16) yields lowercase hex with no leading zero, so the
                    ' added "0" keeps two digits: st = 5 becomes "05", while &H3C becomes "3c" and
                    ' takes the Else branch.
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Frequency and phase for Buck1 share the B1DTV2 byte; each handler re-reads the box first, so
    ''' bits the phase handler set are carried through unless the frequency mask itself touches
    ''' them.
    ''' </summary>
    Private Sub ComboBoxBuck1Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck1Freq.SelectedIndexChanged
        ' ******************************************************************************************************
        ' Handle Buck1 operating frequency selection via combo box
        ' ******************************************************************************************************
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(B1DTV2writeBox.Text, 16) 'record existing register settings
            ' Index 0 ORs in BuckFreq1125, forcing its one bits on; index 1 ANDs with BuckFreq225,
            ' clearing every bit that is zero in it. Any other index, such as -1 with nothing
            ' selected, leaves st as read and only reformats the text, e.g. "A" is rewritten as
            ' "0a".
            If ComboBoxBuck1Freq.SelectedIndex = 0 Then
                st = BuckFreq1125 Or st
            ElseIf ComboBoxBuck1Freq.SelectedIndex = 1 Then
                st = BuckFreq225 And st
            End If


            ' write new B1DTV2 register setting
            If st < &H10S Then
                B1DTV2writeBox.Text = "0" & Convert.ToString(st, 16)
            Else
                B1DTV2writeBox.Text = Convert.ToString(st, 16)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Buck2 burst is two steps: the AND with Buck2SkipMask clears the Buck2 mode field, then
    ''' Buck2BurstMask is ORed in. Without the clear, bits left by an earlier forced selection would
    ''' stay on and mix with the burst bits.
    ''' </summary>
    Private Sub optBuck2Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck2Burst.Click
        If eventSender.Checked Then
            If optBuck2Burst.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16) ' Record existing SCR1 register settings
                st = Buck2SkipMask And st
                st = Buck2BurstMask Or st
                ' Write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Buck1 slew rate lives in VRRCR, which the Buck2, Buck3 and LDO2 slew handlers also edit;
    ''' each reads the current box text, so their earlier choices are kept outside the bits this
    ''' handler clears.
    ''' </summary>
    Private Sub ComboBoxBuck1Slew_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck1Slew.SelectedIndexChanged
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(VRRCRwriteBox.Text, 16)
            ' modify existing register bits which correspond to Buck1 slew rate selection
            If ComboBoxBuck1Slew.SelectedIndex = 0 Then
                ' Index 0 stops after the clear, leaving the Buck1 slew field with no rate bits
                ' set.
                st = ClearBuck1DynSlewMask And st
            ElseIf ComboBoxBuck1Slew.SelectedIndex = 1 Then
                ' Clearing before each OR makes the choice replace the previous rate; ORing alone
                ' would merge the old and new rate bits.
                st = ClearBuck1DynSlewMask And st
                st = SetBuck1DynSlew175 Or st
            ElseIf ComboBoxBuck1Slew.SelectedIndex = 2 Then
                st = ClearBuck1DynSlewMask And st
                st = SetBuck1DynSlew35 Or st
            ElseIf ComboBoxBuck1Slew.SelectedIndex = 3 Then
                st = ClearBuck1DynSlewMask And st
                st = SetBuck1DynSlew7 Or st
            End If

            ' write new VRRCR register setting
            If st < &H10S Then
                VRRCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VRRCRwriteBox.Text = Convert.ToString(st, 16)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Index 0 ANDs with BuckPhase1, clearing bits that are zero in it; index 1 ORs in BuckPhase2.
    ''' The result goes back to the same B1DTV2 box the frequency handler uses.
    ''' </summary>
    Private Sub ComboboxBuck1Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboboxBuck1Phase.SelectedIndexChanged
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(B1DTV2writeBox.Text, 16)
            If ComboboxBuck1Phase.SelectedIndex = 0 Then
                st = BuckPhase1 And st
            ElseIf ComboboxBuck1Phase.SelectedIndex = 1 Then
                st = BuckPhase2 Or st
            End If

            ' write new B1DTV2 register setting
            If st < &H10S Then
                B1DTV2writeBox.Text = "0" & Convert.ToString(st, 16)
            Else
                B1DTV2writeBox.Text = Convert.ToString(st, 16)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Buck1 normal mode clears VCCR bit 1: &amp;HFD is 1111 1101, so a box holding "03" gives
    ''' &amp;H01 and is rewritten as "01".
    ''' </summary>
    Private Sub OptBuck1Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck1Norm.Click
        If eventSender.Checked Then
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            ' The inner check guards only the mask; the write-back below runs whenever the sender
            ' is checked, and with no change it simply rewrites the same value.
            If OptBuck1Norm.Checked Then
                ' &HFDS is a Short literal, so the And yields a Short that is narrowed back to
                ' Byte implicitly; the result never exceeds st, so it always fits.
                st = st And &HFDS
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Buck1 standby sets VCCR bit 1, the same bit OptBuck1Norm clears: "01" Or &amp;H02 gives
    ''' &amp;H03, written as "03".
    ''' </summary>
    Private Sub OptBuck1Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck1Stby.Click
        If eventSender.Checked Then
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptBuck1Stby.Checked Then
                st = st Or &H2S
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The enable bit is added only to the byte that is sent; VCCRwriteBox keeps its old text, so
    ''' each later Go starts again from the box value without bits added by earlier Go clicks.
    ''' </summary>
    Private Sub CommandBuck1Go_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBuck1Go.Click
        ' Turn Buck1 on by setting D(0) of VCCR = 1
        Dim st As Byte
        st = Convert.ToByte(VCCRwriteBox.Text, 16)
        st = st Or &H1S
        ' Worked example: box "02" gives st &H03, sent as "sS68S20S03p"; box "a2" gives &HA3, sent
        ' as "sS68S20Sa3p". The prefix and the trailing "p" are fixed; only the two hex digits
        ' change.
        If st < &H10S Then
            DC590B.FTDIsend("sS68S20S0" & Convert.ToString(st, 16) & "p")
        Else
            DC590B.FTDIsend("sS68S20S" & Convert.ToString(st, 16) & "p")
        End If
    End Sub
    ''' <summary>
    ''' Buck2 forced mode mirrors burst: clear the Buck2 field with Buck2SkipMask, then OR in
    ''' Buck2ContMask, so switching from burst to forced leaves no burst bits behind.
    ''' </summary>
    Private Sub optBuck2Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck2Forced.Click
        If eventSender.Checked Then
            If optBuck2Forced.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = Buck2SkipMask And st
                st = Buck2ContMask Or st
                ' Write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Skip for Buck2 is only the clearing step: whatever pattern Buck2SkipMask leaves is the skip
    ''' setting, and no bits are ORed in.
    ''' </summary>
    Private Sub optBuck2skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck2Skip.Click
        If eventSender.Checked Then
            If optBuck2Skip.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = Buck2SkipMask And st
                ' write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic as Buck1 frequency, applied to the B2DTV2 box and sharing the BuckFreq1125 and
    ''' BuckFreq225 masks with the Buck1 and Buck3 handlers.
    ''' </summary>
    Private Sub ComboBoxBuck2Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck2Freq.SelectedIndexChanged
        ' ******************************************************************************************************
        ' Handle Buck2 operating frequency selection via combo box
        ' ******************************************************************************************************
        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(B2DTV2writeBox.Text, 16)
            If Me.ComboBoxBuck2Freq.SelectedIndex = 0 Then
                st = BuckFreq1125 Or st
            ElseIf Me.ComboBoxBuck2Freq.SelectedIndex = 1 Then
                st = BuckFreq225 And st
            End If

            ' write new B2DTV2 register setting
            If st < &H10S Then
                B2DTV2writeBox.Text = "0" & Convert.ToString(st, 16)
            Else
                B2DTV2writeBox.Text = Convert.ToString(st, 16)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Buck2 phase uses the same BuckPhase1 AND and BuckPhase2 OR as Buck1 but edits B2DTV2, which
    ''' it shares with the Buck2 frequency handler.
    ''' </summary>
    Private Sub ComboBoxBuck2Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck2Phase.SelectedIndexChanged
        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(B2DTV2writeBox.Text, 16)
            If Me.ComboBoxBuck2Phase.SelectedIndex = 0 Then
                st = BuckPhase1 And st
            ElseIf Me.ComboBoxBuck2Phase.SelectedIndex = 1 Then
                st = BuckPhase2 Or st
            End If

            ' write new B2DTV2 register setting
            If st < &H10S Then
                B2DTV2writeBox.Text = "0" & Convert.ToString(st, 16)
            Else
                B2DTV2writeBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck2 slew has the same clear-then-set pattern as Buck1, but uses the Buck2 masks within the
    ''' shared VRRCR byte; index 0 leaves the field cleared.
    ''' </summary>
    Private Sub ComboBoxBuck2Slew_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck2Slew.SelectedIndexChanged
        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(VRRCRwriteBox.Text, 16)
            ' modify existing register bits which correspond to Buck2 slew rate selection
            If ComboBoxBuck2Slew.SelectedIndex = 0 Then
                st = ClearBuck2DynSlewMask And st
            ElseIf ComboBoxBuck2Slew.SelectedIndex = 1 Then
                st = ClearBuck2DynSlewMask And st
                st = SetBuck2DynSlew175 Or st
            ElseIf ComboBoxBuck2Slew.SelectedIndex = 2 Then
                st = ClearBuck2DynSlewMask And st
                st = SetBuck2DynSlew35 Or st
            ElseIf ComboBoxBuck2Slew.SelectedIndex = 3 Then
                st = ClearBuck2DynSlewMask And st
                st = SetBuck2DynSlew7 Or st
            End If

            ' write new VRRCR register setting
            If st < &H10S Then
                VRRCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VRRCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck2 normal mode clears VCCR bit 3: &amp;HF7 is 1111 0111, so "0f" becomes &amp;H07 and is
    ''' written as "07".
    ''' </summary>
    Private Sub OptBuck2Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck2Norm.Click
        If eventSender.Checked Then
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptBuck2Norm.Checked Then
                st = st And &HF7S
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck2 standby sets bit 3: "01" Or &amp;H08 gives &amp;H09, written as "09".
    ''' </summary>
    Private Sub OptBuck2Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck2Stby.Click
        If eventSender.Checked Then
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptBuck2Stby.Checked Then
                st = st Or &H8S
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Example: box "08" gives &amp;H0C, which is below &amp;H10 and so is sent as "sS68S20S0cp",
    ''' with the padding digit.
    ''' </summary>
    Private Sub CommandBuck2Go_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBuck2Go.Click
        ' Turn Buck2 on by setting D(2) of VCCR = 1
        Dim st As Byte
        st = Convert.ToByte(VCCRwriteBox.Text, 16)
        st = st Or &H4S
        If st < &H10S Then
            DC590B.FTDIsend("sS68S20S0" & Convert.ToString(st, 16) & "p")
        Else
            DC590B.FTDIsend("sS68S20S" & Convert.ToString(st, 16) & "p")
        End If
    End Sub
    ''' <summary>
    ''' Buck3 burst clears the Buck3 field with Buck3SkipMask, then ORs Buck3BurstMask, following
    ''' the same two-step pattern as Buck2.
    ''' </summary>
    Private Sub optBuck3Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck3Burst.Click
        If eventSender.Checked Then
            If optBuck3Burst.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = Buck3SkipMask And st
                st = Buck3BurstMask Or st
                ' write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 forced clears with Buck3SkipMask, then ORs Buck3ContMask, so it replaces any burst
    ''' bits left by the previous choice.
    ''' </summary>
    Private Sub optBuck3Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck3Forced.Click
        If eventSender.Checked Then
            If optBuck3Forced.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = Buck3SkipMask And st
                st = Buck3ContMask Or st
                ' write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 skip is the AND with Buck3SkipMask alone; no mode bits are set afterwards.
    ''' </summary>
    Private Sub optBuck3skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck3Skip.Click
        If eventSender.Checked Then
            If optBuck3Skip.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = Buck3SkipMask And st
                ' write new scr1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 frequency edits B3DTV2 with the shared frequency masks; an index other than 0 or 1
    ''' just reformats the box text.
    ''' </summary>
    Private Sub ComboBoxBuck3Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck3Freq.SelectedIndexChanged
        ' *****************************************************************
        ' Handle Buck3 operating frequency selection via combo box
        ' *****************************************************************
        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(B3DTV2writeBox.Text, 16)
            If ComboBoxBuck3Freq.SelectedIndex = 0 Then
                st = BuckFreq1125 Or st
            ElseIf ComboBoxBuck3Freq.SelectedIndex = 1 Then
                st = BuckFreq225 And st
            End If

            ' write new B3DTV2 register setting
            If st < &H10S Then
                B3DTV2writeBox.Text = "0" & Convert.ToString(st, 16)
            Else
                B3DTV2writeBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 phase shares B3DTV2 with the Buck3 frequency handler; each reads the box, so the two
    ''' choices accumulate in one byte.
    ''' </summary>
    Private Sub ComboBoxBuck3Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck3Phase.SelectedIndexChanged
        ' *****************************************************************
        ' Handle Buck3 operating phase selection via combo box
        ' *****************************************************************
        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(B3DTV2writeBox.Text, 16)
            If ComboBoxBuck3Phase.SelectedIndex = 0 Then
                st = BuckPhase1 And st
            ElseIf ComboBoxBuck3Phase.SelectedIndex = 1 Then
                st = BuckPhase2 Or st
            End If

            ' write new B3DTV2 register setting
            If st < &H10S Then
                B3DTV2writeBox.Text = "0" & Convert.ToString(st, 16)
            Else
                B3DTV2writeBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 slew uses its own clear mask before ORing the 175, 35 or 7 rate mask into the shared
    ''' VRRCR byte.
    ''' </summary>
    Private Sub ComboBoxBuck3Slew_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck3Slew.SelectedIndexChanged
        ' **************************************************************
        ' Handle Buck3 slew rate via combo box.
        ' **************************************************************
        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(VRRCRwriteBox.Text, 16)
            ' modify existing register bits which correspond to Buck3 slew rate selection
            If ComboBoxBuck3Slew.SelectedIndex = 0 Then
                st = ClearBuck3DynSlewMask And st
            ElseIf ComboBoxBuck3Slew.SelectedIndex = 1 Then
                st = ClearBuck3DynSlewMask And st
                st = SetBuck3DynSlew175 Or st
            ElseIf ComboBoxBuck3Slew.SelectedIndex = 2 Then
                st = ClearBuck3DynSlewMask And st
                st = SetBuck3DynSlew35 Or st
            ElseIf ComboBoxBuck3Slew.SelectedIndex = 3 Then
                st = ClearBuck3DynSlewMask And st
                st = SetBuck3DynSlew7 Or st
            End If

            ' write new VRRCR register setting
            If st < &H10S Then
                VRRCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VRRCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 normal mode clears VCCR bit 5 with &amp;HDF (1101 1111): "20" becomes &amp;H00,
    ''' written as "00".
    ''' </summary>
    Private Sub OptBuck3Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck3Norm.Click
        If eventSender.Checked Then
            ' **************************************************************************************************
            ' Set Buck3 into the Normal Operating Mode
            ' **************************************************************************************************
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptBuck3Norm.Checked Then
                st = st And &HDFS
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 standby sets bit 5: "00" Or &amp;H20 gives &amp;H20, written as "20" without padding
    ''' because it is at least &amp;H10.
    ''' </summary>
    Private Sub OptBuck3Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck3Stby.Click
        If eventSender.Checked Then
            ' **************************************************************************************************
            ' Set Buck3 into the Standby Operating Mode
            ' **************************************************************************************************
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptBuck3Stby.Checked Then
                st = st Or &H20S
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Buck3 is enabled through bit 4 (&amp;H10): box "05" gives &amp;H15, sent as "sS68S20S15p".
    ''' </summary>
    Private Sub CommandBuck3Go_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBuck3Go.Click
        ' Turn Buck3 on by setting D(4) of VCCR = 1
        Dim st As Byte
        st = Convert.ToByte(VCCRwriteBox.Text, 16)
        st = st Or &H10S
        If st < &H10S Then
            DC590B.FTDIsend("sS68S20S0" & Convert.ToString(st, 16) & "p")
        Else
            DC590B.FTDIsend("sS68S20S" & Convert.ToString(st, 16) & "p")
        End If

    End Sub
    ''' <summary>
    ''' Unlike the Buck2 and Buck3 burst handlers, BB burst has no clearing step; it only ORs
    ''' BBBurstMask into the SCR1 byte, and other bits are left as they are.
    ''' </summary>
    Private Sub optBBBurst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBBBurst.Click
        If eventSender.Checked Then
            If optBBBurst.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = BBBurstMask Or st
                ' write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' BB continuous is a single AND with BBContMask, which clears every bit that is zero in that
    ''' mask.
    ''' </summary>
    Private Sub optBBContinuous_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBBContinuous.Click
        If eventSender.Checked Then
            If optBBContinuous.Checked Then
                Dim st As Byte
                st = Convert.ToByte(SCR1writeBox.Text, 16)
                st = BBContMask And st
                ' write new SCR1 register setting
                If st < &H10S Then
                    SCR1writeBox.Text = "0" & Convert.ToString(st, 16)
                Else
                    SCR1writeBox.Text = Convert.ToString(st, 16)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' LDO2 slew follows the same clear-then-set steps as the buck slew handlers, using the LDO2
    ''' masks within VRRCR; index 0 leaves its field cleared.
    ''' </summary>
    Private Sub ComboBoxLDO2Slew_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxLDO2Slew.SelectedIndexChanged
        ' *****************************************************************
        ' Handle LDO2 slew rate via combo box.
        ' *****************************************************************

        ' set Initing = T when doing a program intiated index change
        If Not Initing Then
            Dim st As Byte
            st = Convert.ToByte(VRRCRwriteBox.Text, 16)
            ' modify existing register bits which correspond to LDO2 slew rate selection
            If ComboBoxLDO2Slew.SelectedIndex = 0 Then
                st = ClearLDO2DynSlewMask And st
            ElseIf ComboBoxLDO2Slew.SelectedIndex = 1 Then
                st = ClearLDO2DynSlewMask And st
                st = SetLDO2DynSlew175 Or st
            ElseIf ComboBoxLDO2Slew.SelectedIndex = 2 Then
                st = ClearLDO2DynSlewMask And st
                st = SetLDO2DynSlew35 Or st
            ElseIf ComboBoxLDO2Slew.SelectedIndex = 3 Then
                st = ClearLDO2DynSlewMask And st
                st = SetLDO2DynSlew7 Or st
            End If

            ' write new VRRCR register setting
            If st < &H10S Then
                VRRCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VRRCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' LDO2 normal mode clears VCCR bit 7 with &amp;H7F: "ff" becomes &amp;H7F, written as "7f".
    ''' </summary>
    Private Sub OptLDO2Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptLDO2Norm.Click
        If eventSender.Checked Then
            ' **************************************************************************************************
            ' Set LDO2 into the Normal Operating Mode
            ' **************************************************************************************************
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptLDO2Norm.Checked Then
                st = st And &H7FS
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' LDO2 standby sets bit 7: "05" Or &amp;H80 gives &amp;H85, written as "85".
    ''' </summary>
    Private Sub OptLDO2Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptLDO2Stby.Click
        If eventSender.Checked Then
            ' **************************************************************************************************
            ' Set LDO2 into the Standby Operating Mode
            ' **************************************************************************************************
            Dim st As Byte
            st = Convert.ToByte(VCCRwriteBox.Text, 16)
            If OptLDO2Stby.Checked Then
                st = st Or &H80S
            End If
            ' write new VCCR register setting
            If st < &H10S Then
                VCCRwriteBox.Text = "0" & Convert.ToString(st, 16)
            Else
                VCCRwriteBox.Text = Convert.ToString(st, 16)
            End If
        End If
    End Sub
    ''' <summary>
    ''' LDO2 is enabled through bit 6 (&amp;H40): box "80" gives &amp;HC0, sent as "sS68S20Sc0p",
    ''' while the box still reads "80".
    ''' </summary>
    Private Sub CommandLDO2Go_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandLDO2Go.Click
        ' Turn LDO2 on by setting D(6) of VCCR = 1
        Dim st As Byte
        st = Convert.ToByte(VCCRwriteBox.Text, 16)
        st = st Or &H40S
        If st < &H10S Then
            DC590B.FTDIsend("sS68S20S0" & Convert.ToString(st, 16) & "p")
        Else
            DC590B.FTDIsend("sS68S20S" & Convert.ToString(st, 16) & "p")
        End If
    End Sub

End Class
