' Runs the dialog's buttons and tabs, which edit the voltage-divider resistor values and
' tolerances for six outputs: Buck 1, Buck 2, Buck 3, Buck-Boost, LDO1 and LDO2. Each output has
' its own tab, and the text boxes on it hold an upper and a lower resistor value with a tolerance
' for each. Cancel and StoreCurrentResistorValues both read the same stored fields, which hold the
' last applied values, so unapplied text box edits reach neither of them. OK runs cmdApply_Click
' before it closes the dialog.
Imports System.Windows.Forms

Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the last applied values back into every tab, not just the visible one, so edits made
    ''' since the last Apply are discarded. Closing a dialog shown with ShowDialog hides it, so this
    ''' instance and its stored fields stay alive for the next show.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        RupB1val.Text = RupB1
        RloB1val.Text = RloB1
        RupB2val.Text = RupB2
        RloB2val.Text = RloB2
        RupB3val.Text = RupB3
        RloB3val.Text = RloB3
        RupBBval.Text = RupBB
        RloBBval.Text = RloBB
        RupLDO1val.Text = RupLDO1
        RloLDO1val.Text = RloLDO1
        RupLDO2val.Text = RupLDO2
        RloLDO2val.Text = RloLDO2
        ' The tolerance boxes are restored from the tolerance fields, which are kept apart from the
        ' resistor values.
        RupB1tol.Text = RupB1tolerance
        RloB1tol.Text = RloB1tolerance
        RupB2tol.Text = RupB2tolerance
        RloB2tol.Text = RloB2tolerance
        RupB3tol.Text = RupB3tolerance
        RloB3tol.Text = RloB3tolerance
        RupBBtol.Text = RupBBtolerance
        RloBBtol.Text = RloBBtolerance
        RupLDO1tol.Text = RupLDO1tolerance
        RloLDO1tol.Text = RloLDO1tolerance
        RupLDO2tol.Text = RupLDO2tolerance
        RloLDO2tol.Text = RloLDO2tolerance
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Apply handler is passed cmdApply as its sender, so it sees the same sender as a real
    ''' click on the Apply button.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' Apply must run before Close so the stored fields hold the edited values once the dialog
        ' is gone.
        cmdApply_Click(cmdApply, New System.EventArgs())
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets only the tab being shown, and only its text boxes: the stored fields keep their old
    ''' values until Apply or OK runs, and Cancel undoes the reset. Any index outside 0 to 5 matches
    ''' no case, so nothing changes. For example, on tab 3 the Buck-Boost boxes become "1000" and
    ''' "316".
    ''' </summary>
    Private Sub RestoreRdefaults_Click(sender As Object, e As System.EventArgs) Handles RestoreRdefaults.Click

        ' The index order (B1, B2, B3, BB, LDO1, LDO2) must match the tab order.
        ' TabControl1_SelectedIndexChanged uses the same mapping, so reordering the tabs means
        ' changing both Select Case blocks.
        Select Case TabControl1.SelectedIndex
        Case 0
            RupB1val.Text = RupB1def
            RloB1val.Text = RloB1def
            RupB1tol.Text = RupB1deftol
            RloB1tol.Text = RloB1deftol
        Case 1
            RupB2val.Text = RupB2def
            RloB2val.Text = RloB2def
            RupB2tol.Text = RupB2deftol
            RloB2tol.Text = RloB2deftol
        Case 2
            RupB3val.Text = RupB3def
            RloB3val.Text = RloB3def
            RupB3tol.Text = RupB3deftol
            RloB3tol.Text = RloB3deftol
        Case 3
            RupBBval.Text = RupBBdef
            RloBBval.Text = RloBBdef
            RupBBtol.Text = RupBBdeftol
            RloBBtol.Text = RloBBdeftol
        Case 4
            RupLDO1val.Text = RupLDO1def
            RloLDO1val.Text = RloLDO1def
            RupLDO1tol.Text = RupLDO1deftol
            RloLDO1tol.Text = RloLDO1deftol
        Case 5
            RupLDO2val.Text = RupLDO2def
            RloLDO2val.Text = RloLDO2def
            RupLDO2tol.Text = RupLDO2deftol
            RloLDO2tol.Text = RloLDO2deftol
        End Select

    End Sub

    ''' <summary>
    ''' Labels the shared output box with the name of the rail on the selected tab. No other field
    ''' or box is changed.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Select Case TabControl1.SelectedIndex
        Case 0
            TxtVOUTx.Text = "Buck 1"
        Case 1
            TxtVOUTx.Text = "Buck 2"
        Case 2
            TxtVOUTx.Text = "Buck 3"
        Case 3
            TxtVOUTx.Text = "Buck-Boost"
        Case 4
            TxtVOUTx.Text = "LDO1"
        Case 5
            TxtVOUTx.Text = "LDO2"
        End Select
    End Sub
    ''' <summary>
    ''' Default values are Single constants, and each is turned into text when it is assigned to a
    ''' Text property, so 715 shows as "715".
    ''' </summary>
    Private Const RupB2def As Single = 715
    Private Const RloB2def As Single = 422
    Private Const RupB3def As Single = 681
    Private Const RloB3def As Single = 787


    Private Const RupBBdef As Single = 1000
    Private Const RloBBdef As Single = 316


    Private Const RupLDO1def As Single = 511
    Private Const RloLDO1def As Single = 1020

    ''' <summary>
    ''' Copies the stored fields into the given object, not the text box contents, so it saves the
    ''' values as of the last Apply. Each tolerance field goes to the member of the same name ending
    ''' in trnc; for example, RupB1tolerance goes to RupB1trnc.
    ''' </summary>
    Public Sub StoreCurrentResistorValues(ByVal SaveArray As D35892.OBDEREN35892PersistentData)

        SaveArray.RupB1 = RupB1
        SaveArray.RloB1 = RloB1
        SaveArray.RupB2 = RupB2
        SaveArray.RloB2 = RloB2
        SaveArray.RupB3 = RupB3
        SaveArray.RloB3 = RloB3
        SaveArray.RupBB = RupBB
        SaveArray.RloBB = RloBB
        SaveArray.RupLDO1 = RupLDO1
        SaveArray.RloLDO1 = RloLDO1
        SaveArray.RupLDO2 = RupLDO2
        SaveArray.RloLDO2 = RloLDO2

        SaveArray.RupB1trnc = RupB1tolerance
        SaveArray.RloB1trnc = RloB1tolerance
        SaveArray.RupB2trnc = RupB2tolerance
        SaveArray.RloB2trnc = RloB2tolerance
        SaveArray.RupB3trnc = RupB3tolerance
        SaveArray.RloB3trnc = RloB3tolerance
        SaveArray.RupBBtrnc = RupBBtolerance
        SaveArray.RloBBtrnc = RloBBtolerance
        SaveArray.RupLDO1trnc = RupLDO1tolerance
        SaveArray.RloLDO1trnc = RloLDO1tolerance
        SaveArray.RupLDO2trnc = RupLDO2tolerance
        SaveArray.RloLDO2trnc = RloLDO2tolerance

    End Sub


    Public Sub ResistorValues35892_FormClosed(ByVal eventSender As Object, ByVal eventArgs As FormClosedEventArgs) Handles Me.FormClosed


    End Sub
End Class
