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
        ' The tolerance boxes are restored from the trnc fields, which are kept apart from the
        ' resistor values.
        RupB1tol.Text = RupB1trnc
        RloB1tol.Text = RloB1trnc
        RupB2tol.Text = RupB2trnc
        RloB2tol.Text = RloB2trnc
        RupB3tol.Text = RupB3trnc
        RloB3tol.Text = RloB3trnc
        RupBBtol.Text = RupBBtrnc
        RloBBtol.Text = RloBBtrnc
        RupLDO1tol.Text = RupLDO1trnc
        RloLDO1tol.Text = RloLDO1trnc
        RupLDO2tol.Text = RupLDO2trnc
        RloLDO2tol.Text = RloLDO2trnc
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' Apply must run before Close so the stored fields hold the edited values once the dialog
        ' is gone.
        cmdApply_Click(cmdApply, New System.EventArgs())
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets only the tab being shown. The stored fields change only when Apply runs, so Cancel
    ''' afterwards still brings the previous values back.
    ''' </summary>
    Private Sub RestoreRdefaults_Click(sender As Object, e As System.EventArgs) Handles RestoreRdefaults.Click

        ' Case numbers follow the tab order, the same order used for the output labels below. A
        ' tab inserted or moved must be renumbered in both places.
        Select Case TabControl1.SelectedIndex
        Case 0
            ' Tabs 0 and 5 take literal defaults (604 and 768) instead of named constants. Every
            ' tab restores a tolerance of 1.
            RupB1val.Text = 604
            RloB1val.Text = 768
            RupB1tol.Text = 1
            RloB1tol.Text = 1
        Case 1
            RupB2val.Text = RupB2def
            RloB2val.Text = RloB2def
            RupB2tol.Text = 1
            RloB2tol.Text = 1
        Case 2
            RupB3val.Text = RupB3def
            RloB3val.Text = RloB3def
            RupB3tol.Text = 1
            RloB3tol.Text = 1
        Case 3
            RupBBval.Text = RupBBdef
            RloBBval.Text = RloBBdef
            RupBBtol.Text = 1
            RloBBtol.Text = 1
        Case 4
            RupLDO1val.Text = RupLDO1def
            RloLDO1val.Text = RloLDO1def
            RupLDO1tol.Text = 1
            RloLDO1tol.Text = 1
        Case 5
            RupLDO2val.Text = 604
            RloLDO2val.Text = 768
            RupLDO2tol.Text = 1
            RloLDO2tol.Text = 1
        End Select

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Keeps the output label in step with the tab shown. An index outside 0 to 5 leaves the
        ' label unchanged.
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
    ''' Defaults for tabs 1 to 4 only.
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
    ''' Copies the stored fields rather than the text boxes, so edits that were never applied are
    ''' not saved.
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

        SaveArray.RupB1trnc = RupB1trnc
        SaveArray.RloB1trnc = RloB1trnc
        SaveArray.RupB2trnc = RupB2trnc
        SaveArray.RloB2trnc = RloB2trnc
        SaveArray.RupB3trnc = RupB3trnc
        SaveArray.RloB3trnc = RloB3trnc
        SaveArray.RupBBtrnc = RupBBtrnc
        SaveArray.RloBBtrnc = RloBBtrnc
        SaveArray.RupLDO1trnc = RupLDO1trnc
        SaveArray.RloLDO1trnc = RloLDO1trnc
        SaveArray.RupLDO2trnc = RupLDO2trnc
        SaveArray.RloLDO2trnc = RloLDO2trnc

    End Sub


    Public Sub ResistorValues35892_FormClosed(ByVal eventSender As Object, ByVal eventArgs As FormClosedEventArgs) Handles Me.FormClosed


    End Sub
End Class
