' Keeps a sequencing dialog's controls in step with the D35892 form and with a row of dip-switch
' check boxes. Each time the dialog is shown, the Shown handler copies D35892's actual-value boxes
' into the direct and table text boxes. It then gates the rail buttons on the dip switches and
' ButtonDirectMode, and paints each button green or red from its Checked state. The dip-switch
' Click handlers re-gate single buttons as the user toggles them. ButtonB1's Click handler updates
' the shared CurrentlyOn bit mask and shows it as hex on D35892. It also sends that mask through
' D35892.DC590B unless auto update is checked.
Partial Class Sequencingform
    Inherits System.Windows.Forms.Form

    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents B1TableActualTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents DownloadTableButton As System.Windows.Forms.Button

    ''' <summary>
    ''' The dialog is closed after each use, so Shown refreshes these copies and button states at
    ''' every opening.
    ''' </summary>
    Private Sub Sequencingform_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        D35892.CheckLDO4OnOff.Checked = False       'unchecks LDO4 control on main form
        B1DirectActual.Text = D35892.Buck1ActualBox.Text
        B2DirectActual.Text = D35892.Buck2ActualBox.Text
        B3DirectActual.Text = D35892.Buck3ActualBox.Text
        BBDirectActual.Text = D35892.BuckBoostActualBox.Text
        LDO2DirectActual.Text = D35892.LDO2ActualBox.Text
        LDO3DirectActual.Text = D35892.LDO3ActualBox.Text
        LDO4DirectActual.Text = D35892.LDO4ActualBox.Text
        ' A rail button is enabled only when both its dip switch and ButtonDirectMode are checked.
        ' Switches 1 to 5 map to Buck 1, Buck 2, BuckBoost, LDO2 and LDO3 in that order, so Buck 3
        ' and LDO4 have no switch here.
        If dipswitchCheckBox1.Checked = True And ButtonDirectMode.Checked = True Then
            ButtonB1.Enabled = True
        Else
            ButtonB1.Enabled = False
        End If
        If dipswitchCheckBox2.Checked = True And ButtonDirectMode.Checked = True Then
            ButtonB2.Enabled = True
        Else
            ButtonB2.Enabled = False
        End If
        If dipswitchCheckBox3.Checked = True And ButtonDirectMode.Checked = True Then
            ButtonBB.Enabled = True
        Else
            ButtonBB.Enabled = False
        End If
        If dipswitchCheckBox4.Checked = True And ButtonDirectMode.Checked = True Then
            ButtonLDO2.Enabled = True
        Else
            ButtonLDO2.Enabled = False
        End If
        If dipswitchCheckBox5.Checked = True And ButtonDirectMode.Checked = True Then
            ButtonLDO3.Enabled = True
        Else
            ButtonLDO3.Enabled = False
        End If

        ' Colours and captions come from Checked alone, whether or not the button is enabled, so a
        ' disabled button still shows its rail's last state.
        If ButtonB1.Checked = True Then      'button turns green if state is true.
            ButtonB1.BackColor = Color.Green
            ButtonB1.Text = "Buck 1 is enabled"
        Else 'button is red if state is false.
            ButtonB1.BackColor = Color.Red
            ButtonB1.Text = "Buck 1 is disabled"
        End If
        If ButtonB2.Checked = True Then      'button turns green if state is true.
            ButtonB2.BackColor = Color.Green
            ButtonB2.Text = "Buck 2 is enabled"
        Else 'button is red if state is false.
            ButtonB2.BackColor = Color.Red
            ButtonB2.Text = "Buck 2 is disabled"
        End If
        If ButtonB3.Checked = True Then      'button turns green if state is true.
            ButtonB3.BackColor = Color.Green
            ButtonB3.Text = "Buck 3 is enabled"
        Else 'button is red if state is false.
            ButtonB3.BackColor = Color.Red
            ButtonB3.Text = "Buck 3 is disabled"
        End If
        If ButtonBB.Checked = True Then      'button turns green if state is true.
            ButtonBB.BackColor = Color.Green
            ButtonBB.Text = "BuckBoost is enabled"
        Else 'button is red if state is false.
            ButtonBB.BackColor = Color.Red
            ButtonBB.Text = "BuckBoost is disabled"
        End If
        If ButtonLDO2.Checked = True Then      'button turns green if state is true.
            ButtonLDO2.BackColor = Color.Green
            ButtonLDO2.Text = "LDO2 is enabled"
        Else 'button is red if state is false.
            ButtonLDO2.BackColor = Color.Red
            ButtonLDO2.Text = "LDO2 is disabled"
        End If
        If ButtonLDO3.Checked = True Then      'button turns green if state is true.
            ButtonLDO3.BackColor = Color.Green
            ButtonLDO3.Text = "LDO3 is enabled"
        Else 'button is red if state is false.
            ButtonLDO3.BackColor = Color.Red
            ButtonLDO3.Text = "LDO3 is disabled"
        End If
        If ButtonLDO4.Checked = True Then      'button turns green if state is true.
            ButtonLDO4.BackColor = Color.Green
            ButtonLDO4.Text = "LDO4 is enabled"
        Else 'button is red if state is false.
            ButtonLDO4.BackColor = Color.Red
            ButtonLDO4.Text = "LDO4 is disabled"
        End If

        ' Direct mode gates the dip switches themselves, and Buck 3 and LDO4 follow direct mode
        ' only. With direct mode off, all five switches are disabled, so the user cannot click
        ' them and their Click handlers below don't run from the mouse.
        If ButtonDirectMode.Checked = True Then
            dipswitchCheckBox1.Enabled = True
            dipswitchCheckBox2.Enabled = True
            dipswitchCheckBox3.Enabled = True
            dipswitchCheckBox4.Enabled = True
            dipswitchCheckBox5.Enabled = True
            ButtonB3.Enabled = True
            ButtonLDO4.Enabled = True
        Else
            dipswitchCheckBox1.Enabled = False
            dipswitchCheckBox2.Enabled = False
            dipswitchCheckBox3.Enabled = False
            dipswitchCheckBox4.Enabled = False
            dipswitchCheckBox5.Enabled = False
            ButtonB3.Enabled = False
            ButtonLDO4.Enabled = False
        End If

        ' The direct and table copies of each actual value are taken from the same D35892 box, so
        ' both views open showing identical text.
        B1DirectActual.Text = D35892.Buck1ActualBox.Text
        B1TableActualTextBox.Text = D35892.Buck1ActualBox.Text
        B2DirectActual.Text = D35892.Buck2ActualBox.Text
        B2TableActualTextBox.Text = D35892.Buck2ActualBox.Text
        B3DirectActual.Text = D35892.Buck3ActualBox.Text
        B3TableActualTextBox.Text = D35892.Buck3ActualBox.Text
        BBDirectActual.Text = D35892.BuckBoostActualBox.Text
        BBTableActualTextBox.Text = D35892.BuckBoostActualBox.Text

        LDO2DirectActual.Text = D35892.LDO2ActualBox.Text
        LDO2TableActualTextBox.Text = D35892.LDO2ActualBox.Text
        LDO3DirectActual.Text = D35892.LDO3ActualBox.Text
        LDO3TableActualTextBox.Text = D35892.LDO3ActualBox.Text
        LDO4DirectActual.Text = D35892.LDO4ActualBox.Text
        LDO4TableActualTextBox.Text = D35892.LDO4ActualBox.Text
    End Sub

    ''' <summary>
    ''' Enables ButtonB1 from this switch alone. ButtonDirectMode is not read here; the switch
    ''' itself is enabled only when Shown found direct mode on.
    ''' </summary>
    Private Sub dipswitchCheckBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox1.Click
        If dipswitchCheckBox1.Checked = True Then
            ButtonB1.Enabled = True
        Else
            ButtonB1.Enabled = False
        End If
    End Sub

    Private Sub dipswitchCheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox2.Click
        If dipswitchCheckBox2.Checked = True Then
            ButtonB2.Enabled = True
        Else
            ButtonB2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switch 3 drives the BuckBoost button, not Buck 3, which has no switch.
    ''' </summary>
    Private Sub dipswitchCheckBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox3.Click
        If dipswitchCheckBox3.Checked = True Then
            ButtonBB.Enabled = True
        Else
            ButtonBB.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switch 4 drives the LDO2 button.
    ''' </summary>
    Private Sub dipswitchCheckBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox4.Click
        If dipswitchCheckBox4.Checked = True Then
            ButtonLDO2.Enabled = True
        Else
            ButtonLDO2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switch 5 drives the LDO3 button; LDO4 has no switch.
    ''' </summary>
    Private Sub dipswitchCheckBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox5.Click
        If dipswitchCheckBox5.Checked = True Then
            ButtonLDO3.Enabled = True
        Else
            ButtonLDO3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps the shared CurrentlyOn mask and D35892's write box in step with Buck 1's toggle. It
    ''' sends the new mask over the FTDI link only when auto update is off.
    ''' </summary>
    Private Sub ButtonB1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonB1.Click
        If ButtonB1.Checked = True Then      'button turns green if state is true.
            ButtonB1.BackColor = Color.Green
            ButtonB1.Text = "Buck 1 is enabled"
            ' OR sets the bits that B1On has and leaves every other rail's bits untouched. In the
            ' Else branch, AND with B1Off keeps only the bits that B1Off has set.
            CurrentlyOn = CurrentlyOn Or B1On
        Else 'button is red if state is false.
            ButtonB1.BackColor = Color.Red
            ButtonB1.Text = "Buck 1 is disabled"
            CurrentlyOn = CurrentlyOn And B1Off
        End If
        ' Pads to two uppercase hex digits: CurrentlyOn = 5 gives "05", and &H1A gives "1A".
        ' Values of &H100 or more are not padded and give three or more digits.
        If CurrentlyOn < &H10 Then
            sendstring = "0" + Convert.ToString(CurrentlyOn, 16).ToUpper
        Else
            sendstring = Convert.ToString(CurrentlyOn, 16).ToUpper
        End If
        ' The hex text is written to D35892's box whether or not it is sent.
        D35892.OVENwriteBox.Text = sendstring
        ' When auto update is checked, nothing is sent here. Otherwise the hex digits are placed
        ' between a fixed prefix and suffix, passed to FTDIsend, and TestFTDIStatus(1) is called
        ' straight after.
        If D35892.checkAutoUpdateCommand.Checked = False Then
            D35892.DC590B.FTDIsend("sS6ES0FS" + sendstring + "pZ")
            D35892.TestFTDIStatus(1)
        End If
    End Sub

End Class
