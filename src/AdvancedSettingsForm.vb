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

    Const KeepAliveONmask As Byte = &H80
    Const KeepAliveOFFmask As Byte = &H7F

    Const PGOODResetONmask As Byte = &H7F
    Const PGOODResetOFFmask As Byte = &H80

    ''' <summary>
    ''' SCR2 bits 0 to 6 belong to Buck 1, Buck 2, Buck 3, BuckBoost, LDO2, LDO3 and LDO4 in that
    ''' order, driven by B1Waitfor300mVCheckBox to LDO4Waitfor300mVCheckBox.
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
        Dim dvdtcode As Byte
        ' Keeps only bits 7-6, e.g. &HA5 And &HC0 = &H80, which selects index 2 (4ns).
        ' Convert.ToByte throws if the box text is not a hex number up to FF.
        dvdtcode = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And &HC0

        'set dvdtComboBox (Buck Boost) to current setting
        If dvdtcode = dvdt8nsmask Then
            ' Setting SelectedIndex here raises ComboBox1_SelectedIndexChanged, which writes
            ' B1DTV1 back with the same bits 7-6 and bits 5-0 untouched. The text may change only
            ' in form (uppercase, two digits), so the B1PGOODslewCheckBox read below still sees the same bit
            ' 5.
            dvdtComboBox.SelectedIndex = 3
        ElseIf dvdtcode = dvdt4nsmask Then
            dvdtComboBox.SelectedIndex = 2
        ElseIf dvdtcode = dvdt2nsmask Then
            dvdtComboBox.SelectedIndex = 1
        Else
            ' Bits 7-6 equal to 00 land here, which is the same code dvdt1nsmask produces for 1ns.
            dvdtComboBox.SelectedIndex = 0 'Defaults to 1ns if 00 is returned 
            '(although should never be, don't think 00 will actually write)
        End If

            

        'PGOOD Timeout Hard Shutdown
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And PGOODResetOFFmask) <> 0 Then
            ' Setting Checked from code raises CheckedChanged, not Click, so none of these
            ' assignments runs the Click handlers or writes a register.
            PGOODTimeoutCheckBox.Checked = True
        Else : PGOODTimeoutCheckBox.Checked = False
        End If

        'BUCK1: PGOOD not forced 
        If (Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And PGOODslewOFFmask) <> 0 Then
            B1PGOODslewCheckBox.Checked = True
        Else : B1PGOODslewCheckBox.Checked = False
        End If

        'BUCK2: PGOOD not forced 
        If (Convert.ToByte(D35892.B2DTV1writeBox.Text, 16) And PGOODslewOFFmask) <> 0 Then
            B2PGOODslewCheckBox.Checked = True
        Else : B2PGOODslewCheckBox.Checked = False
        End If

        'BUCK3: PGOOD not forced 
        If (Convert.ToByte(D35892.B3DTV1writeBox.Text, 16) And PGOODslewOFFmask) <> 0 Then
            B3PGOODslewCheckBox.Checked = True
        Else : B3PGOODslewCheckBox.Checked = False
        End If

        'LDO2: PGOOD not forced
        If (Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And PGOODslewOFFmask) <> 0 Then
            LDO2PGOODslewCheckBox.Checked = True
        Else : LDO2PGOODslewCheckBox.Checked = False
        End If

        'check register box 5 (SCR2) bit  B1 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B1Dontwaitfor300mVmask) <> 0 Then
            ' B1Waitfor300mVCheckBox to LDO4Waitfor300mVCheckBox each mirror one SCR2 bit, &H1 up to &H40, matching the
            ' Dontwait masks above.
            B1Waitfor300mVCheckBox.Checked = True
        Else : B1Waitfor300mVCheckBox.Checked = False
        End If

        'check register box 5 (SCR2) bit  B2 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B2Dontwaitfor300mVmask) <> 0 Then
            B2Waitfor300mVCheckBox.Checked = True
        Else : B2Waitfor300mVCheckBox.Checked = False
        End If

        'check register box 5 (SCR2) bit  B3 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B3Dontwaitfor300mVmask) <> 0 Then
            B3Waitfor300mVCheckBox.Checked = True
        Else : B3Waitfor300mVCheckBox.Checked = False
        End If

        'check register box 5 (SCR2) bit  BB waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And BBDontwaitfor300mVMask) <> 0 Then
            BBWaitfor300mVCheckBox.Checked = True
        Else : BBWaitfor300mVCheckBox.Checked = False
        End If

        'check register box 5 (SCR2) bit  L2 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO2Dontwaitfor300mVMask) <> 0 Then
            LDO2Waitfor300mVCheckBox.Checked = True
        Else : LDO2Waitfor300mVCheckBox.Checked = False
        End If


        'check register box 5 (SCR2) bit  L3 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO3dontwaitfor300mVMask) <> 0 Then
            LDO3Waitfor300mVCheckBox.Checked = True
        Else : LDO3Waitfor300mVCheckBox.Checked = False
        End If

        'check register box 5 (SCR2) bit  L4 waits for <300mV
        If (Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO4Dontwaitfor300mVMask) <> 0 Then
            LDO4Waitfor300mVCheckBox.Checked = True
        Else : LDO4Waitfor300mVCheckBox.Checked = False
        End If

        'check register box 7 bit (L2DTV1) LDO2: Ignore PWR_ON and Keep Alive bit
        If (Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And KeepAliveONmask) <> 0 Then
            ' L2DTV1 is shared: bit 7 belongs to LDO2KeepAliveCheckBox and bit 5 to LDO2PGOODslewCheckBox. Their handlers
            ' touch only their own bit, so either may be clicked first.
            LDO2KeepAliveCheckBox.Checked = True
        Else : LDO2KeepAliveCheckBox.Checked = False
        End If

        'check register box 9  (B3DTV2) , Bit 7: Buck 3: Ignore PWR_ON and Keep Alive
        If (Convert.ToByte(D35892.B3DTV2writeBox.Text, 16) And KeepAliveONmask) <> 0 Then
            B3KeepAliveCheckBox.Checked = True
        Else : B3KeepAliveCheckBox.Checked = False
        End If

        'check register box 10 (B2DTV2) , Bit 7: Buck 2: Ignore PWR_ON and Keep Alive
        If (Convert.ToByte(D35892.B2DTV2writeBox.Text, 16) And KeepAliveONmask) <> 0 Then
            B2KeepAliveCheckBox.Checked = True
        Else : B2KeepAliveCheckBox.Checked = False
        End If

        'check register box 11  (B1DTV2) , Bit 7: Buck 1: Ignore PWR_ON and Keep Alive
        If (Convert.ToByte(D35892.B1DTV2writeBox.Text, 16) And KeepAliveONmask) <> 0 Then
            B1KeepAliveCheckBox.Checked = True
        Else : B1KeepAliveCheckBox.Checked = False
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
    Private Sub dvdtComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dvdtComboBox.SelectedIndexChanged
        Dim value As Byte
        If dvdtComboBox.SelectedIndex = 0 Then
            
            'Set 1ns setting while leaving other unchanged
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And dvdt1nsmask
            

        ElseIf dvdtComboBox.SelectedIndex = 1 Then
           
            'Set 2ns setting while leaving other unchanged
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And dvdt1nsmask
            ' Example: &HE5 And &H3F = &H25, then Or &H40 = &H65 (2ns).
            value = value Or dvdt2nsmask
            


        ElseIf dvdtComboBox.SelectedIndex = 2 Then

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
    Private Sub PGOODTimeoutCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PGOODTimeoutCheckBox.Click
        Dim value As Byte

        If PGOODTimeoutCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or PGOODResetOFFmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And PGOODResetONmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If

    End Sub

    Private Sub B1PGOODslewCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1PGOODslewCheckBox.Click
        Dim value As Byte

        ' PGOOD not forced low while slewing sets bit 5 through PGOODslewOFFmask. Unchecking
        ' clears it through PGOODslewONmask.
        If B1PGOODslewCheckBox.Checked Then

            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.B1DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.B1DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B1DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B2PGOODslewCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2PGOODslewCheckBox.Click
        Dim value As Byte

        If B2PGOODslewCheckBox.Checked Then

            value = Convert.ToByte(D35892.B2DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.B2DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.B2DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B2DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B3PGOODslewCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3PGOODslewCheckBox.Click
        Dim value As Byte

        If B3PGOODslewCheckBox.Checked Then

            value = Convert.ToByte(D35892.B3DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.B3DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.B3DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B3DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub LDO2PGOODslewCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO2PGOODslewCheckBox.Click
        Dim value As Byte

        If LDO2PGOODslewCheckBox.Checked Then

            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And PGOODslewONmask

        End If
        If value < 16 Then
            D35892.L2DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.L2DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B1Waitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1Waitfor300mVCheckBox.Click
        Dim value As Byte

        If B1Waitfor300mVCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or B1Dontwaitfor300mVmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B1Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B2Waitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2Waitfor300mVCheckBox.Click
        Dim value As Byte

        If B2Waitfor300mVCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or B2Dontwaitfor300mVmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B2Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B3Waitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3Waitfor300mVCheckBox.Click
        Dim value As Byte

        If B3Waitfor300mVCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or B3Dontwaitfor300mVmask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And B3Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub BBWaitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBWaitfor300mVCheckBox.Click
        Dim value As Byte

        If BBWaitfor300mVCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or BBDontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And BBWaitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub LDO2Waitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO2Waitfor300mVCheckBox.Click
        Dim value As Byte

        If LDO2Waitfor300mVCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or LDO2Dontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO2Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub LDO3Waitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO3Waitfor300mVCheckBox.Click
        Dim value As Byte

        If LDO3Waitfor300mVCheckBox.Checked Then
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or LDO3dontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO3Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub LDO4Waitfor300mVCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO4Waitfor300mVCheckBox.Click
        Dim value As Byte

        If LDO4Waitfor300mVCheckBox.Checked Then

            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) Or LDO4Dontwaitfor300mVMask
        Else
            value = Convert.ToByte(D35892.SCR2writeBox.Text, 16) And LDO4Waitfor300mVmask

        End If
        If value < 16 Then
            D35892.SCR2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.SCR2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub LDO2KeepAliveCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO2KeepAliveCheckBox.Click
        Dim value As Byte

        If LDO2KeepAliveCheckBox.Checked Then

            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) Or KeepAliveONmask
        Else
            value = Convert.ToByte(D35892.L2DTV1writeBox.Text, 16) And KeepAliveOFFmask

        End If
        If value < 16 Then
            D35892.L2DTV1writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.L2DTV1writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B3KeepAliveCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3KeepAliveCheckBox.Click
        Dim value As Byte

        If B3KeepAliveCheckBox.Checked Then

            value = Convert.ToByte(D35892.B3DTV2writeBox.Text, 16) Or KeepAliveONmask
        Else
            value = Convert.ToByte(D35892.B3DTV2writeBox.Text, 16) And KeepAliveOFFmask

        End If
        If value < 16 Then
            D35892.B3DTV2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B3DTV2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B2KeepAliveCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2KeepAliveCheckBox.Click
        Dim value As Byte

        If B2KeepAliveCheckBox.Checked Then

            value = Convert.ToByte(D35892.B2DTV2writeBox.Text, 16) Or KeepAliveONmask
        Else
            value = Convert.ToByte(D35892.B2DTV2writeBox.Text, 16) And KeepAliveOFFmask

        End If
        If value < 16 Then
            D35892.B2DTV2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B2DTV2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub

    Private Sub B1KeepAliveCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1KeepAliveCheckBox.Click
        Dim value As Byte

        If B1KeepAliveCheckBox.Checked Then

            value = Convert.ToByte(D35892.B1DTV2writeBox.Text, 16) Or KeepAliveONmask
        Else
            value = Convert.ToByte(D35892.B1DTV2writeBox.Text, 16) And KeepAliveOFFmask

        End If
        If value < 16 Then
            D35892.B1DTV2writeBox.Text = "0" & Convert.ToString(value, 16).ToUpper()
        Else : D35892.B1DTV2writeBox.Text = Convert.ToString(value, 16).ToUpper()
        End If
    End Sub
End Class
