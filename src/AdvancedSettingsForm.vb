''' <summary>
''' Dialog that reads and edits the hex text of the D35892 write boxes. Each control owns one bit or
''' bit field, and every edit keeps the other bits of that byte as they were.
''' </summary>
Public Class AdvancedSettingsForm

    ''' <summary>
    ''' Bits 7-6 of B1DTV1 hold the dv/dt code: 00 = 1ns, 01 = 2ns, 10 = 4ns, 11 = 8ns. dvdt1nsmask
    ''' also serves to clear both bits before another code is ORed in.
    ''' </summary>
    Const dvdt1nsmask As Byte = &H3F
    Const dvdt2nsmask As Byte = &H40
    Const dvdt4nsmask As Byte = &H80
    Const dvdt8nsmask As Byte = &HC0

    ''' <summary>
    ''' Each ON/OFF pair must stay bitwise complements (&amp;HDF = Not &amp;H20), so one sets
    ''' exactly the bit the other clears.
    ''' </summary>
    Const PGOODslewONmask As Byte = &HDF
    Const PGOODslewOFFmask As Byte = &H20

    ''' <summary>
    ''' Used by CheckBox5 on SCR2 bit 7, the same bit Shown reads back into CheckBox5.
    ''' </summary>
    Const KeepAliveONmask As Byte = &H80
    Const KeepAliveOFFmask As Byte = &H7F

    Const PGOODResetONmask As Byte = &H7F
    Const PGOODResetOFFmask As Byte = &H80

    ''' <summary>
    ''' SCR2 bits 0 to 6 belong to Buck 1, Buck 2, Buck 3, BuckBoost, LDO2, LDO3 and LDO4 in that
    ''' order, driven by CheckBox6 to CheckBox12.
    ''' </summary>
    Const B1Dontwaitfor300mVmask As Byte = &H1
    Const B1Waitfor300mVmask As Byte = &HFE

    Const B2Dontwaitfor300mVmask As Byte = &H2
    Const B2Waitfor300mVmask As Byte = &HFD

    Const B3Dontwaitfor300mVmask As Byte = &H4
    Const B3Waitfor300mVmask As Byte = &HFB

    Const BBDontwaitfor300mVMask As Byte = &H8
    Const BBWaitfor300mVmask As Byte = &HF7

    Const LDO2Dontwaitfor300mVMask As Byte = &H10
    Const LDO2Waitfor300mVmask As Byte = &HEF

    Const LDO3dontwaitfor300mVMask As Byte = &H20
    Const LDO3Waitfor300mVmask As Byte = &HDF

    Const LDO4Dontwaitfor300mVMask As Byte = &H40
    Const LDO4Waitfor300mVmask As Byte = &HBF

    
    ''' <summary>
    ''' Loads every control from the current box text. The dialog is closed after each use, so Shown
    ''' is raised again at every opening.
    ''' </summary>
    Private Sub AdvancedSettingsForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Set GUI to show current settings
        'BB dv/dt is a combined register shared with Buck Boost.
        'Their 2bits are grouped together into a single byte
        Dim valuetemp As Byte
        ' Keeps only bits 7-6, e.g. &HA5 And &HC0 = &H80, which selects index 2 (4ns).
        ' Convert.ToByte throws if the box text is not a hex number up to FF.
        valuetemp = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And &HC0

        'set combobox1 (Buck Boost) to current setting
        If valuetemp = &HC0 Then
            ' Setting SelectedIndex here raises ComboBox1_SelectedIndexChanged, which writes
            ' B1DTV1 back with the same bits 7-6 and bits 5-0 untouched. The text may change only
            ' in form (uppercase, two digits), so the CheckBox1 read below still sees the same bit
            ' 5.
            ComboBox1.SelectedIndex = 3
        ElseIf valuetemp = &H80 Then
            ComboBox1.SelectedIndex = 2
        ElseIf valuetemp = &H40 Then
            ComboBox1.SelectedIndex = 1
        Else
            ' Bits 7-6 equal to 00 land here, which is the same code dvdt1nsmask produces for 1ns.
            ComboBox1.SelectedIndex = 0 'Defaults to 1ns if 00 is returned 
            '(although should never be, don't think 00 will actually write)
        End If

            

        'Keep Alive
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H80) <> 0 Then
            ' Setting Checked from code raises CheckedChanged, not Click, so none of these
            ' assignments runs the Click handlers or writes a register.
            CheckBox5.Checked = True
        Else : CheckBox5.Checked = False
        End If

        'BUCK1: PGOOD not forced 
        If (Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And &H20) <> 0 Then
            CheckBox1.Checked = True
        Else : CheckBox1.Checked = False
        End If

        'BUCK2: PGOOD not forced 
        If (Convert.ToByte(D35892.B2DTV1writeBox.Text, 16) And &H20) <> 0 Then
            CheckBox2.Checked = True
        Else : CheckBox2.Checked = False
        End If

        'BUCK3: PGOOD not forced 
        If (Convert.ToByte(D35892.B3DTV1writeBox.Text, 16) And &H20) <> 0 Then
            CheckBox3.Checked = True
        Else : CheckBox3.Checked = False
        End If

        'LDO2: PGOOD not forced
        If (Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And &H20) <> 0 Then
            CheckBox4.Checked = True
        Else : CheckBox4.Checked = False
        End If

        'check register box 5 (SCR2) bit  B1 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H1) <> 0 Then
            ' CheckBox6 to CheckBox12 each mirror one SCR2 bit, &H1 up to &H40, matching the
            ' Dontwait masks above.
            CheckBox6.Checked = True
        Else : CheckBox6.Checked = False
        End If

        'check register box 5 (SCR2) bit  B2 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H2) <> 0 Then
            CheckBox7.Checked = True
        Else : CheckBox7.Checked = False
        End If

        'check register box 5 (SCR2) bit  B3 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H4) <> 0 Then
            CheckBox8.Checked = True
        Else : CheckBox8.Checked = False
        End If

        'check register box 5 (SCR2) bit  BB waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H8) <> 0 Then
            CheckBox9.Checked = True
        Else : CheckBox9.Checked = False
        End If

        'check register box 5 (SCR2) bit  L2 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H10) <> 0 Then
            CheckBox10.Checked = True
        Else : CheckBox10.Checked = False
        End If


        'check register box 5 (SCR2) bit  L3 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H20) <> 0 Then
            CheckBox11.Checked = True
        Else : CheckBox11.Checked = False
        End If

        'check register box 5 (SCR2) bit  L4 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And &H40) <> 0 Then
            CheckBox12.Checked = True
        Else : CheckBox12.Checked = False
        End If

        'check register box 7 bit (L2DTV1) LDO2: Ignore PWR_ON and Keep Alive bit
        If (Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And &H80) <> 0 Then
            ' L2DTV1 is shared: bit 7 belongs to CheckBox13 and bit 5 to CheckBox4. Their handlers
            ' touch only their own bit, so either may be clicked first.
            CheckBox13.Checked = True
        Else : CheckBox13.Checked = False
        End If

        'check register box 9  (B3DTV2) , Bit 7: Buck 3: Ignore PWR_ON and Keep Alive
        If (Convert.ToByte(D35892.B3DTV2writeBox.Text, 16) And &H80) <> 0 Then
            CheckBox14.Checked = True
        Else : CheckBox14.Checked = False
        End If

        'check register box 10 (B2DTV2) , Bit 7: Buck 2: Ignore PWR_ON and Keep Alive
        If (Convert.ToByte(D35892.B2DTV2writeBox.Text, 16) And &H80) <> 0 Then
            CheckBox15.Checked = True
        Else : CheckBox15.Checked = False
        End If

        'check register box 11  (B1DTV2) , Bit 7: Buck 1: Ignore PWR_ON and Keep Alive
        If (Convert.ToByte(D35892.B1DTV2writeBox.Text, 16) And &H80) <> 0 Then
            CheckBox16.Checked = True
        Else : CheckBox16.Checked = False
        End If

    End Sub


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Closing a dialog shown with ShowDialog hides it, so the instance and its control state
        ' stay alive; under Mono only a close enables the main window again.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Rewrites bits 7-6 of B1DTV1 from the list index and keeps bits 5-0. The 8ns branch needs no
    ''' clearing, because ORing &amp;HC0 sets both bits whatever they held.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim value As Byte
        If ComboBox1.SelectedIndex = 0 Then
            
            'Set 1ns setting while leaving other unchanged
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And dvdt1nsmask
            

        ElseIf ComboBox1.SelectedIndex = 1 Then
           
            'Set 2ns setting while leaving other unchanged
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And dvdt1nsmask
            ' Example: &HE5 And &H3F = &H25, then Or &H40 = &H65 (2ns).
            value = value Or dvdt2nsmask
            


        ElseIf ComboBox1.SelectedIndex = 2 Then

            'Set 4ns setting while leaving other unchanged
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And dvdt1nsmask
            value = value Or dvdt4nsmask
           
        Else
            'Set 8ns setting while leaving other unchanged

            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) Or dvdt8nsmask


        End If
        ' Convert.ToString gives lowercase hex without leading zeros, so values below 16 are
        ' padded, e.g. 5 becomes "05", keeping every box at two uppercase digits.
        If value < 16 Then
            D35892.B1DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B1DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If

    End Sub

    ''' <summary>
    ''' When Click fires, Checked already holds the new state after the user's toggle, so a checked
    ''' box sets the bit and an unchecked one clears it.
    ''' </summary>
    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        Dim value As Byte

        If CheckBox5.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or KeepAliveONmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And KeepAliveOFFmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If

    End Sub

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Dim value As Byte

        ' PGOOD not forced low while slewing sets bit 5 through PGOODslewOFFmask. Unchecking
        ' clears it through PGOODslewONmask.
        If CheckBox1.Checked Then

            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.B1DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B1DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Dim value As Byte

        If CheckBox2.Checked Then

            value = Convert.ToByte(D35892.B2DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.B2DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.B2DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B2DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Dim value As Byte

        If CheckBox3.Checked Then

            value = Convert.ToByte(D35892.B3DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.B3DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.B3DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B3DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        Dim value As Byte

        If CheckBox4.Checked Then

            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.L2DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.L2DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        Dim value As Byte

        If CheckBox6.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or B1Dontwaitfor300mVmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B1Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        Dim value As Byte

        If CheckBox7.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or B2Dontwaitfor300mVmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B2Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        Dim value As Byte

        If CheckBox8.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or B3Dontwaitfor300mVmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B3Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        Dim value As Byte

        If CheckBox9.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or BBDontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And BBWaitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        Dim value As Byte

        If CheckBox10.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or LDO2Dontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO2Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        Dim value As Byte

        If CheckBox11.Checked Then
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or LDO3dontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO3Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.Click
        Dim value As Byte

        If CheckBox12.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or LDO4Dontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO4Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.Click
        Dim value As Byte

        If CheckBox13.Checked Then

            ' 128 and 127 are &H80 and &H7F: set or clear bit 7 only, as in CheckBox14 to
            ' CheckBox16.
            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) Or 128
        Else
            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And 127

        End If
        If value < 16 Then
            D35892.L2DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.L2DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.Click
        Dim value As Byte

        If CheckBox14.Checked Then

            value = Convert.ToByte(D35892.B3DTV2writeBox.Text, 16) Or 128
        Else
            value = Convert.ToByte(D35892.B3DTV2writeBox.Text, 16) And 127

        End If
        If value < 16 Then
            D35892.B3DTV2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B3DTV2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.Click
        Dim value As Byte

        If CheckBox15.Checked Then

            value = Convert.ToByte(D35892.B2DTV2writeBox.Text, 16) Or 128
        Else
            value = Convert.ToByte(D35892.B2DTV2writeBox.Text, 16) And 127

        End If
        If value < 16 Then
            D35892.B2DTV2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B2DTV2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub CheckBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.Click
        Dim value As Byte

        If CheckBox16.Checked Then

            value = Convert.ToByte(D35892.B1DTV2writeBox.Text, 16) Or 128
        Else
            value = Convert.ToByte(D35892.B1DTV2writeBox.Text, 16) And 127

        End If
        If value < 16 Then
            D35892.B1DTV2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B1DTV2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub
End Class
