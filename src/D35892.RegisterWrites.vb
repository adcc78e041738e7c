' Keeps the form's hex register write boxes, its mode controls and its voltage sliders in step,
' and sends register bytes to the device through DC590B. When a slider scroll ends, its position
' becomes a five-bit code that sets the reference and output voltage boxes and the low bits of a
' write box. That box's TextChanged handler then sends the byte, normally only when auto-update is
' checked and Initing is false. updateknobs works the other way, decoding the write boxes into the
' radio buttons, combo boxes and sliders. Timer1 polls status readback while auto readback is on,
' and the register text and options can be saved to a binary file by button or on close.
Partial Class D35892
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Decodes every write box back into the controls, so each box must hold valid hex text, since
	''' Convert.ToByte throws FormatException otherwise. Each slider's _Change method is called
	''' explicitly because setting Value from code raises no Scroll event, so the Vref and set-point
	''' boxes would otherwise stay stale.
	''' </summary>
	Private Sub updateknobs()
		
		' SCR1 bit 6 set is burst, clear is continuous, as optBBBurst_Click and optBBContinuous_Click write it.
		If (Convert.ToByte(SCR1writeBox.Text, 16) And BBBurstMask) Then
			optBBBurst.Checked = True
		Else
			optBBContinuous.Checked = True
		End If
		
		' Bits 5:4 hold the Buck3 mode: zero selects skip, and otherwise Buck3ContMask chooses
		' forced or burst. Buck2 uses bits 3:2 and Buck1 uses bits 1:0 in the same way below.
		If (Convert.ToByte(SCR1writeBox.Text, 16) And &H30) Then
			If (Convert.ToByte(SCR1writeBox.Text, 16) And Buck3ContMask) Then
				optBuck3Forced.Checked = True
			Else
				optBuck3Burst.Checked = True
			End If
		Else
			optBuck3Skip.Checked = True
		End If
		
		If (Convert.ToByte(SCR1writeBox.Text, 16) And &HC) Then
			If (Convert.ToByte(SCR1writeBox.Text, 16) And Buck2ContMask) Then
				optBuck2Forced.Checked = True
			Else
				optBuck2Burst.Checked = True
			End If
		Else
			optBuck2Skip.Checked = True
		End If
		
		If (Convert.ToByte(SCR1writeBox.Text, 16) And &H3) Then
			If (Convert.ToByte(SCR1writeBox.Text, 16) And Buck1ContMask) Then
				optBuck1Forced.Checked = True
			Else
				optBuck1Burst.Checked = True
			End If
		Else
			optBuck1skip.Checked = True
		End If
		
		' Each standby bit only checks its button; a clear bit leaves that button as it was.
		If (Convert.ToByte(VCCRwriteBox.Text, 16) And &H2) Then OptBuck1Stby.Checked = True
		If (Convert.ToByte(VCCRwriteBox.Text, 16) And &H8) Then OptBuck2Stby.Checked = True
		If (Convert.ToByte(VCCRwriteBox.Text, 16) And &H20) Then OptBuck3Stby.Checked = True
		If (Convert.ToByte(VCCRwriteBox.Text, 16) And &H80) Then OptLDO2Stby.Checked = True
		
		' The slider runs opposite to the code: Value = 31 - code. For example, B1DTV1 "9A" And
		' &H1F gives &H1A = 26, so the slider goes to position 5.
		Buck1NormDACslider.Value = 31 - (Convert.ToByte(B1DTV1writeBox.Text, 16) And &H1F)
		Buck1NormDACslider_Change(Buck1NormDACslider.Value)
		
		' B1DTV2 carries phase and frequency flags beside its five-bit standby code. BuckPhase2
		' set picks item 1, and BuckFreq1125 set picks item 0. Buck2 and Buck3 decode the same
		' layout below.
		If (Convert.ToByte(B1DTV2writeBox.Text, 16) And BuckPhase2) Then
			ComboboxBuck1Phase.SelectedIndex = 1
		Else
			ComboboxBuck1Phase.SelectedIndex = 0
		End If
		
		If (Convert.ToByte(B1DTV2writeBox.Text, 16) And BuckFreq1125) Then
			ComboBoxBuck1Freq.SelectedIndex = 0
		Else
			ComboBoxBuck1Freq.SelectedIndex = 1
		End If
		
		Buck1STBYDACslider.Value = 31 - (Convert.ToByte(B1DTV2writeBox.Text, 16) And &H1F)
		Buck1STBYDACslider_Change(Buck1STBYDACslider.Value)
		
		
		' Each two-bit slew field maps to the combo index equal to its value: 11 gives 3, 00 gives
		' 0, 01 gives 1 and 10 falls through to 2. For example, VRRCR &H80 has bits 7:6 = 10, so
		' the LDO2 slew index is 2.
		If (Convert.ToByte(VRRCRwriteBox.Text, 16) And &HC0) = &HC0 Then
			ComboBoxLDO2Slew.SelectedIndex = 3
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &HC0) = 0 Then 
			ComboBoxLDO2Slew.SelectedIndex = 0
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H40) = &H40 Then 
			ComboBoxLDO2Slew.SelectedIndex = 1
		Else
			ComboBoxLDO2Slew.SelectedIndex = 2
		End If
		
		
		If (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H30) = &H30 Then
			ComboBoxBuck3Slew.SelectedIndex = 3
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H30) = 0 Then 
			ComboBoxBuck3Slew.SelectedIndex = 0
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H10) = &H10 Then 
			ComboBoxBuck3Slew.SelectedIndex = 1
		Else
			ComboBoxBuck3Slew.SelectedIndex = 2
		End If
		
		
		If (Convert.ToByte(VRRCRwriteBox.Text, 16) And &HC) = &HC Then
			ComboBoxBuck2Slew.SelectedIndex = 3
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &HC) = 0 Then 
			ComboBoxBuck2Slew.SelectedIndex = 0
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H4) = &H4 Then 
			ComboBoxBuck2Slew.SelectedIndex = 1
		Else
			ComboBoxBuck2Slew.SelectedIndex = 2
		End If
		
		If (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H3) = &H3 Then
			ComboBoxBuck1Slew.SelectedIndex = 3
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H3) = 0 Then 
			ComboBoxBuck1Slew.SelectedIndex = 0
		ElseIf (Convert.ToByte(VRRCRwriteBox.Text, 16) And &H1) = &H1 Then 
			ComboBoxBuck1Slew.SelectedIndex = 1
		Else
			ComboBoxBuck1Slew.SelectedIndex = 2
		End If
		
		
		
		Buck2NormDACslider.Value = 31 - (Convert.ToByte(B2DTV1writeBox.Text, 16) And &H1F)
		Buck2NormDACslider_Change(Buck2NormDACslider.Value)
		
		If (Convert.ToByte(B2DTV2writeBox.Text, 16) And BuckPhase2) Then
			ComboBoxBuck2Phase.SelectedIndex = 1
		Else
			ComboBoxBuck2Phase.SelectedIndex = 0
		End If
		
		If (Convert.ToByte(B2DTV2writeBox.Text, 16) And BuckFreq1125) Then
			ComboBoxBuck2Freq.SelectedIndex = 0
		Else
			ComboBoxBuck2Freq.SelectedIndex = 1
		End If
		
		Buck2STBYDACslider.Value = 31 - (Convert.ToByte(B2DTV2writeBox.Text, 16) And &H1F)
		Buck2STBYDACslider_Change(Buck2STBYDACslider.Value)
		
		
		Buck3NormDACslider.Value = 31 - (Convert.ToByte(B3DTV1writeBox.Text, 16) And &H1F)
		Buck3NormDACslider_Change(Buck3NormDACslider.Value)
		
		If (Convert.ToByte(B3DTV2writeBox.Text, 16) And BuckPhase2) Then
			ComboBoxBuck3Phase.SelectedIndex = 1
		Else
			ComboBoxBuck3Phase.SelectedIndex = 0
		End If
		
		If (Convert.ToByte(B3DTV2writeBox.Text, 16) And BuckFreq1125) Then
			ComboBoxBuck3Freq.SelectedIndex = 0
		Else
			ComboBoxBuck3Freq.SelectedIndex = 1
		End If
		
		Buck3STBYDACslider.Value = 31 - (Convert.ToByte(B3DTV2writeBox.Text, 16) And &H1F)
		Buck3STBYDACslider_Change(Buck3STBYDACslider.Value)
		
		
		LDO2NormDACslider.Value = 31 - (Convert.ToByte(L2DTV1writeBox.Text, 16) And &H1F)
		LDO2NormDACslider_Change(LDO2NormDACslider.Value)
		' Bits 6:5 (96 = &H60) of L2DTV2 select ComboxLDO4, but not in value order: 00 gives 2, 10
		' gives 0, 01 gives 1 and 11 gives 3. For example, &H40 is nonzero under 96 but has bit 5
		' (32) clear, so the index is 0.
		If (Convert.ToByte(L2DTV2writeBox.Text, 16) And 96) Then
			
			If (Convert.ToByte(L2DTV2writeBox.Text, 16) And 32) = 0 Then
				ComboxLDO4.SelectedIndex = 0
			ElseIf (Convert.ToByte(L2DTV2writeBox.Text, 16) And 64) = 0 Then 
				ComboxLDO4.SelectedIndex = 1
			Else
				ComboxLDO4.SelectedIndex = 3
			End If
			
		Else
			ComboxLDO4.SelectedIndex = 2
		End If
		
		LDO2STBYDACslider.Value = 31 - (Convert.ToByte(L2DTV2writeBox.Text, 16) And &H1F)
		LDO2STBYDACslider_Change(LDO2STBYDACslider.Value)
		
		' The four Go handlers run last, after every slider and combo box has been set from the
		' registers. Each is called directly with a new EventArgs.
		CommandBuck1Go_Click(CommandBuck1Go, New System.EventArgs())
		
		CommandBuck2Go_Click(CommandBuck2Go, New System.EventArgs())
		
		CommandBuck3Go_Click(CommandBuck3Go, New System.EventArgs())
		
		CommandLDO2Go_Click(CommandLDO2Go, New System.EventArgs())
		
		
	End Sub

	''' <summary>
	''' A tick is skipped while DC590B reports FTDIbusy; the timer keeps running, so the next tick
	''' retries.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		'automatic read back of the analog values
		
		If DC590B.FTDIbusy Then Return
		' The timer is off during the readback so no further tick starts before this one finishes.
		' It is switched back on only at the end.
		Timer1.Enabled = False
		
		commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
		
		' Each measured output goes into both the direct and the table box of Sequencing35892, and
		' only while that form is visible.
		If Sequencing35892.Visible Then
			Sequencing35892.B1DirectActual.Text = Buck1ActualBox.Text
			Sequencing35892.B1TableActualTextBox.Text = Buck1ActualBox.Text
			Sequencing35892.B2DirectActual.Text = Buck2ActualBox.Text
			Sequencing35892.B2TableActualTextBox.Text = Buck2ActualBox.Text
			Sequencing35892.B3DirectActual.Text = Buck3ActualBox.Text
			Sequencing35892.B3TableActualTextBox.Text = Buck3ActualBox.Text
			Sequencing35892.BBDirectActual.Text = BuckBoostActualBox.Text
			Sequencing35892.BBTableActualTextBox.Text = BuckBoostActualBox.Text
			Sequencing35892.LDO2DirectActual.Text = LDO2ActualBox.Text
			Sequencing35892.LDO2TableActualTextBox.Text = LDO2ActualBox.Text
			Sequencing35892.LDO3DirectActual.Text = LDO3ActualBox.Text
			Sequencing35892.LDO3TableActualTextBox.Text = LDO3ActualBox.Text
			Sequencing35892.LDO4DirectActual.Text = LDO4ActualBox.Text
			Sequencing35892.LDO4TableActualTextBox.Text = LDO4ActualBox.Text
		End If
		
		' VB's And does not short-circuit, so OVENreadBox is parsed on every tick even when the
		' check box is clear, and it must hold valid hex. OVEN is resent when LDO4 is on but
		' read-back bit 6 is clear.
		If (CheckLDO4OnOff.Checked And (Convert.ToByte(OVENreadBox.Text, 16) And &H40) = 0) Then SendOVEN() ' make sure LDO4 mode is OV
		Timer1.Enabled = True

	End Sub

	''' <summary>
	''' Turning auto readback on starts Timer1 and disables the manual readback button while the
	''' timer polls. It also reads once at once, so values appear before the first tick. Turning it
	''' off stops the timer and re-enables the button.
	''' </summary>
	Private Sub checkAutoUpdateStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles checkAutoUpdateStatus.Click
		If checkAutoUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked Then
			checkAutoUpdateStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
			checkAutoUpdateStatus.Text = "Auto Readback Enabled"
			commandStatusReadback.Enabled = False
			InterruptFlag.Text = "Auto Update Enabled"
			InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
			Timer1.Enabled = True
			commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
		Else
			checkAutoUpdateStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			checkAutoUpdateStatus.Text = "Auto Readback Disabled"
			commandStatusReadback.Enabled = True
			InterruptFlag.Text = "Auto Update Disabled"
			InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
			Timer1.Enabled = False
		End If
	End Sub

	''' <summary>
	''' Acts only on EndScroll, so a drag produces one register update when the thumb is released,
	''' not one per step. NewValue carries the final position.
	''' </summary>
	Private Sub Buck1NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck1NormDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				Buck1NormDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' SPCode = 31 - value, and Vref = 362.5 plus 12.5 per code step. Position 31 gives code 0 and
	''' 362.5; position 0 gives code 31 and 750. The set-point is Vout1Mult times Vref/1000, rounded
	''' to four places. The Vref text is parsed back with CSng, so both boxes follow the current
	''' culture's number format.
	''' </summary>
	Private Sub Buck1NormDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		Buck1NORMVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		Buck1NORMSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout1Mult * (CSng(Buck1NORMVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		' Only the low five bits take the new code; the other bits come from the current box
		' value, masked by DTVClearMask.
		newval = (SPCode And &H1F) Or (Convert.ToByte(B1DTV1writeBox.Text, 16) And DTVClearMask)
		' Pads to two hex digits, so 5 becomes "05" while 31 stays "1f"; the digits are lower case
		' here. Writing the box raises TextChanged, which sends B1DTV1 when auto-update is on and
		' Initing is false.
		If (newval < &H10) Then
			B1DTV1writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			B1DTV1writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub
	''' <summary>
	''' Same EndScroll-only pattern as the normal slider, but for the standby code.
	''' </summary>
	Private Sub Buck1STBYDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck1STBYDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				Buck1STBYDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' Same conversion as Buck1NormDACslider_Change, written into B1DTV2 and also scaled by
	''' Vout1Mult.
	''' </summary>
	Private Sub Buck1STBYDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		Buck1STBYVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		Buck1STBYSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout1Mult * (CSng(Buck1STBYVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(B1DTV2writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			B1DTV2writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			B1DTV2writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub

	Private Sub Buck2NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck2NormDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				Buck2NormDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' Buck2 normal code goes into B2DTV1 and is scaled by Vout2Mult; otherwise the steps match the
	''' Buck1 version.
	''' </summary>
	Private Sub Buck2NormDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		Buck2NORMVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		
		Buck2NORMSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout2Mult * (CSng(Buck2NORMVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(B2DTV1writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			B2DTV1writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			B2DTV1writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub
	Private Sub Buck2StbyDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck2STBYDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				Buck2STBYDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' Buck2 standby code goes into B2DTV2, also scaled by Vout2Mult.
	''' </summary>
	Private Sub Buck2STBYDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		Buck2STBYVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		Buck2STBYSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout2Mult * (CSng(Buck2STBYVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(B2DTV2writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			B2DTV2writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			B2DTV2writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub

	Private Sub Buck3NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck3NormDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				Buck3NormDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' Buck3 normal code goes into B3DTV1 and is scaled by Vout3Mult.
	''' </summary>
	Private Sub Buck3NormDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		Buck3NORMVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		Buck3NORMSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout3Mult * (CSng(Buck3NORMVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(B3DTV1writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			B3DTV1writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			B3DTV1writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub
	Private Sub Buck3StbyDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck3STBYDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				Buck3STBYDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' Buck3 standby code goes into B3DTV2, also scaled by Vout3Mult.
	''' </summary>
	Private Sub Buck3STBYDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		Buck3STBYVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		Buck3STBYSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout3Mult * (CSng(Buck3STBYVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(B3DTV2writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			B3DTV2writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			B3DTV2writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub

	Private Sub LDO2NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles LDO2NormDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				LDO2NormDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' LDO2 uses Vout6Mult for both its normal and standby set-points; this one writes L2DTV1.
	''' </summary>
	Private Sub LDO2NormDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		LDO2NormVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		LDO2NORMSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout6Mult * (CSng(LDO2NormVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(L2DTV1writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			L2DTV1writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			L2DTV1writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub
	Private Sub LDO2StbyDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles LDO2STBYDACslider.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				LDO2STBYDACslider_Change(eventArgs.NewValue)
		End Select
	End Sub
	''' <summary>
	''' The standby code shares L2DTV2 with the LDO4 bits that updateknobs decodes from bits 6:5.
	''' </summary>
	Private Sub LDO2STBYDACslider_Change(ByVal value As Integer)
		Dim SPCode As Integer
		
		SPCode = 31 - value
		LDO2STBYVrefBox.Text = CStr(SPCode * 12.5 + 362.5)
		
		LDO2STBYSetBox.Text = CStr(System.Math.Round(ResistorValues35892.Vout6Mult * (CSng(LDO2STBYVrefBox.Text) / 1000), 4))
		
		Dim newval As Byte
		newval = (SPCode And &H1F) Or (Convert.ToByte(L2DTV2writeBox.Text, 16) And DTVClearMask)
		If (newval < &H10) Then
			L2DTV2writeBox.Text = "0" & Convert.ToString(newval, 16)
		Else
			L2DTV2writeBox.Text = Convert.ToString(newval, 16)
		End If
	End Sub
	
	' OK to send the write SCR1 command check if auto update is enabled
	Private Sub SCR1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SCR1writeBox.TextChanged
		' Fires on code and user edits alike. Initing suppresses sends during setup, and with
		' checkAutoUpdateCommand clear the byte is not sent from here.
		If checkAutoUpdateCommand.Checked And Not Initing Then SendSCR1()
	End Sub
	' Send the write SCR1 command
	Private Sub SendSCR1()
		' The box text is inserted unchanged between the fixed prefix with register code 07 and
		' the fixed suffix, so whatever the box holds is what gets sent. TestFTDIStatus(1) runs
		' after the send.
		DC590B.FTDIsend("sS68S07S" & SCR1writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write OVEN command check if auto update is enabled
	Private Sub OVENwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OVENwriteBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendOVEN()
	End Sub
	' Send the write OVEN command
	Private Sub SendOVEN()
		' The Send methods differ only in register code and source box; OVEN uses 10.
		DC590B.FTDIsend("sS68S10S" & OVENwriteBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write SCR2 command check if auto update is enabled
	Private Sub SCR2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SCR2writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendSCR2()
	End Sub
	' Send the write SCR2 command
	Private Sub SendSCR2()
		DC590B.FTDIsend("sS68S12S" & SCR2writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write VCCR command
	Private Sub VCCRwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VCCRwriteBox.TextChanged
		' Unlike the other registers, VCCR is sent on every change outside Initing, whatever
		' checkAutoUpdateCommand says.
		If Not Initing Then SendVCCR()
	End Sub
	' Send the write VCCR command
	Private Sub SendVCCR()
		DC590B.FTDIsend("sS68S20S" & VCCRwriteBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write B1DTV1 command check if auto update is enabled
	Private Sub B1DTV1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B1DTV1writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendB1DTV1()
	End Sub
	' Send the write B1DTV1 command
	Private Sub SendB1DTV1()
		DC590B.FTDIsend("sS68S23S" & B1DTV1writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write B1DTV2 command check if auto update is enabled
	Private Sub B1DTV2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B1DTV2writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendB1DTV2()
	End Sub
	' Send the write B1DTV2 command
	Private Sub SendB1DTV2()
		DC590B.FTDIsend("sS68S24S" & B1DTV2writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	' OK to send the write VRRCR command check if auto update is enabled
	Private Sub VRRCRwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VRRCRwriteBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendVRRCR()
	End Sub
	' Send the write VRRCR command
	Private Sub SendVRRCR()
		DC590B.FTDIsend("sS68S25S" & VRRCRwriteBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write B2DTV1 command check if auto update is enabled
	Private Sub B2DTV1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B2DTV1writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendB2DTV1()
	End Sub
	' Send the write B2DTV1 command
	Private Sub SendB2DTV1()
		DC590B.FTDIsend("sS68S26S" & B2DTV1writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write B2DTV2 command check if auto update is enabled
	Private Sub B2DTV2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B2DTV2writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendB2DTV2()
	End Sub
	' Send the write B2DTV2 command
	Private Sub SendB2DTV2()
		DC590B.FTDIsend("sS68S27S" & B2DTV2writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write B3DTV1 command check if auto update is enabled
	Private Sub B3DTV1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B3DTV1writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendB3DTV1()
	End Sub
	' Send the write B3DTV1 command
	Private Sub SendB3DTV1()
		DC590B.FTDIsend("sS68S29S" & B3DTV1writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	' OK to send the write B3DTV2 command check if auto update is enabled
	Private Sub B3DTV2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B3DTV2writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendB3DTV2()
	End Sub
	' Send the write B3DTV2 command
	Private Sub SendB3DTV2()
		DC590B.FTDIsend("sS68S2AS" & B3DTV2writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write L2DTV1 command check if auto update is enabled
	Private Sub L2DTV1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L2DTV1writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendL2DTV1()
	End Sub
	' Send the write L2DTV1 command
	Private Sub SendL2DTV1()
		DC590B.FTDIsend("sS68S32S" & L2DTV1writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	
	' OK to send the write L2DTV2 command check if auto update is enabled
	Private Sub L2DTV2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L2DTV2writeBox.TextChanged
		If checkAutoUpdateCommand.Checked And Not Initing Then SendL2DTV2()
	End Sub
	' Send the write L2DTV2 command
	Private Sub SendL2DTV2()
		DC590B.FTDIsend("sS68S33S" & L2DTV2writeBox.Text & "pZ")
		TestFTDIStatus(1)
	End Sub
	''' <summary>
	''' Sets or clears bit 6 of OVEN (&amp;HBF is &amp;H40 inverted) and writes back upper-case,
	''' two-digit hex. For example, "05" checked becomes &amp;H45, shown as "45"; unchecked, "45"
	''' returns to "05". Assigning the box raises TextChanged, which sends when auto-update is on.
	''' Assigning text equal to the current text raises no TextChanged, so nothing is sent in that
	''' case.
	''' </summary>
	Private Sub CheckLDO4OnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLDO4OnOff.Click
		

		Dim OVENhex As String
		Dim OVENregval As Byte
		OVENregval = Convert.ToByte(OVENwriteBox.Text, 16)
		If (CheckLDO4OnOff.Checked) Then
			OVENregval = OVENregval Or &H40
		Else
			OVENregval = OVENregval And &HBF
		End If
		
		If OVENregval < &H10 Then
			OVENhex = String.Concat("0", Convert.ToString(OVENregval, 16).ToUpper)
		Else
			OVENhex = Convert.ToString(OVENregval, 16).ToUpper
		End If
		
		OVENwriteBox.Text = OVENhex
		
		' With auto-update off, TextChanged sends nothing, so this method sends OVEN itself.
		If checkAutoUpdateCommand.Checked = False Then
			SendOVEN()
		End If
	End Sub
	
	
	''' <summary>
	''' Collects the thirteen register texts, the resistor values and four option flags into one
	''' OBDEREN35892PersistentData and serializes it to OBDEREN35892Data.dat. The path is relative,
	''' so the file lands in the process's current directory.
	''' </summary>
	Private Sub CommandStoreCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandStoreCurrent.Click
		Dim BinaryFormatter As Runtime.Serialization.Formatters.Binary.BinaryFormatter
		Dim FileStream As System.IO.Stream
		Dim Writer As New OBDEREN35892PersistentData
		
		FileStream = New System.IO.FileStream("OBDEREN35892Data.dat", System.IO.FileMode.OpenOrCreate)
		BinaryFormatter = New Runtime.Serialization.Formatters.Binary.BinaryFormatter
		
		
		'save current register values
		Writer.SCR1regval = SCR1writeBox.Text
		Writer.OVENregval = OVENwriteBox.Text
		Writer.SCR2regval = SCR2writeBox.Text
		Writer.VCCRregval = VCCRwriteBox.Text
		Writer.B1DTV1regval = B1DTV1writeBox.Text
		Writer.B1DTV2regval = B1DTV2writeBox.Text
		Writer.VRRCRregval = VRRCRwriteBox.Text
		Writer.B2DTV1regval = B2DTV1writeBox.Text
		Writer.B2DTV2regval = B2DTV2writeBox.Text
		Writer.B3DTV1regval = B3DTV1writeBox.Text
		Writer.B3DTV2regval = B3DTV2writeBox.Text
		Writer.L2DTV1regval = L2DTV1writeBox.Text
		Writer.L2DTV2regval = L2DTV2writeBox.Text
		
		'save current resistor values
		ResistorValues35892.StoreCurrentResistorValues(Writer)
		' SaveConfig receives the startup-load option and ShutdownSave receives the store-on-close
		' option. The field names do not match the control names, so keep this pairing when
		' editing.
		Writer.UpdateCommand = checkAutoUpdateCommand.Checked
		Writer.UpdateStatus = checkAutoUpdateStatus.Checked
		Writer.ShutdownSave = OptShutdownStoreCurrent.Checked
		Writer.SaveConfig = OptStartupLoadStored.Checked
		
		
		BinaryFormatter.Serialize(FileStream, Writer)
		FileStream.Close()
	End Sub
	''' <summary>
	''' Saves first when the shutdown option is checked, so the register text is stored before
	''' anything is torn down. It then closes the companion forms that were created. Timer1 is
	''' stopped before FTDIclose because a tick can call SendOVEN, which uses DC590B.
	''' </summary>
	Private Sub D3589_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		If OptShutdownStoreCurrent.Checked Then CommandStoreCurrent_Click(CommandStoreCurrent, New System.EventArgs())
		If ResistorValues35892.Created Then ResistorValues35892.Close()
		If Sequencing35892.Created Then Sequencing35892.Close()
		If AdvancedSettings35892.Created Then AdvancedSettings35892.Close()

		Timer1.Enabled = False
		DC590B.FTDIclose()
	End Sub

	''' <summary>
	''' Serializable is required by BinaryFormatter, which writes each field by name and type, so
	''' renaming or retyping a field changes the saved layout. The register fields hold the
	''' write-box hex text as strings, not bytes.
	''' </summary>
	<System.Serializable()> _
	Public Class OBDEREN35892PersistentData 'these variables are saved when the program closes and restored when the program opens
		Public SaveConfig As Boolean '(save current register values) 
		Public UpdateStatus As Boolean
		Public UpdateCommand As Boolean
		Public ShutdownSave As Boolean

		Public SCR1regval As String
		Public OVENregval As String
		Public SCR2regval As String
		Public VCCRregval As String
		Public B1DTV1regval As String
		Public B1DTV2regval As String
		Public VRRCRregval As String
		Public B2DTV1regval As String
		Public B2DTV2regval As String
		Public B3DTV1regval As String
		Public B3DTV2regval As String
		Public L2DTV1regval As String
		Public L2DTV2regval As String

		''' <summary>
		''' Nothing in this file assigns the Single fields directly. CommandStoreCurrent_Click
		''' passes the whole object to ResistorValues35892.StoreCurrentResistorValues.
		''' </summary>
		Public RupB1 As Single
		Public RloB1 As Single
		Public RupB2 As Single
		Public RloB2 As Single
		Public RupB3 As Single
		Public RloB3 As Single
		Public RupBB As Single
		Public RloBB As Single
		Public RupLDO1 As Single
		Public RloLDO1 As Single
		Public RupLDO2 As Single
		Public RloLDO2 As Single

		Public RupB1trnc As Single
		Public RloB1trnc As Single
		Public RupB2trnc As Single
		Public RloB2trnc As Single
		Public RupB3trnc As Single
		Public RloB3trnc As Single
		Public RupBBtrnc As Single
		Public RloBBtrnc As Single
		Public RupLDO1trnc As Single
		Public RloLDO1trnc As Single
		Public RupLDO2trnc As Single
		Public RloLDO2trnc As Single
	End Class
End Class
