' Shows and edits an Rup/Rlo resistor pair and two tolerances for each of six regulators (Buck 1,
' 2 and 3, Buck-Boost, LDO1 and LDO2), and turns each pair into output setpoints on the D35892
' form. The resistor and tolerance fields are filled by LoadStoredResistorValues or
' LoadDefaultResistorValues, and the Shown handler copies them into the text boxes and derives the
' sens boxes. Apply first runs one range check per regulator, and a check may put the stored pair
' back into its boxes. It then parses every box into the fields, computes each gain as Rup/Rlo +
' 1, refreshes the sens boxes and writes the setpoints into D35892's boxes.
Partial Public Class ResistorValuesform
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public WithEvents RupLDO2sens As System.Windows.Forms.TextBox
	Public WithEvents RupLDO2val As System.Windows.Forms.TextBox
	Public WithEvents RloLDO2senslabel As System.Windows.Forms.Label
	Public WithEvents B1RupTolLabel As System.Windows.Forms.Label
	Public WithEvents SenssumLDO2 As System.Windows.Forms.TextBox
	Public WithEvents RloLDO2sens As System.Windows.Forms.TextBox
#End Region 
	
	Private Sub ResistorValuesform_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Shown
        ' Each sens value is the ratio Rup/(Rup+Rlo) times one tolerance, rounded to two places.
        ' For example, Rup=10 and Rlo=10 give a ratio of 0.5, so a tolerance of 1 shows 0.5. The
        ' Rlo box uses the same Rup-based ratio, with only the tolerance swapped.
        RupB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RupB1tolerance, 2)
        RloB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RloB1tolerance, 2)
        RupB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RupB2tolerance, 2)
        RloB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RloB2tolerance, 2)
        RupB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RupB3tolerance, 2)
        RloB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RloB3tolerance, 2)
        RupBBsens.Text = Math.Round(RupBB / (RupBB + RloBB) * RupBBtolerance, 2)
        RloBBsens.Text = Math.Round(RupBB / (RupBB + RloBB) * RloBBtolerance, 2)
        RupLDO1sens.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1tolerance, 2)
        RloLDO1sens.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1tolerance, 2)
        RupLDO2sens.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2tolerance, 2)
        RloLDO2sens.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2tolerance, 2)
        ' The sum is rounded once, after the two unrounded terms are added, so it can differ from
        ' adding the two boxes above. With a ratio of 1/3 and both tolerances 1, each box shows
        ' 0.33 but the sum shows 0.67.
        SenssumB1.Text = Math.Round((RupB1 / (RupB1 + RloB1) * RupB1tolerance) + (RupB1 / (RupB1 + RloB1) * RloB1tolerance), 2)
        SenssumB2.Text = Math.Round((RupB2 / (RupB2 + RloB2) * RupB2tolerance) + (RupB2 / (RupB2 + RloB2) * RloB2tolerance), 2)
        SenssumB3.Text = Math.Round((RupB3 / (RupB3 + RloB3) * RupB3tolerance) + (RupB3 / (RupB3 + RloB3) * RloB3tolerance), 2)
        SenssumBB.Text = Math.Round((RupBB / (RupBB + RloBB) * RupBBtolerance) + (RupBB / (RupBB + RloBB) * RloBBtolerance), 2)
        SenssumLDO1.Text = Math.Round((RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1tolerance) + (RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1tolerance), 2)
        SenssumLDO2.Text = Math.Round((RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2tolerance) + (RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2tolerance), 2)
        ' The current fields are echoed into the editable boxes, so that Apply parses back the
        ' same values when nothing has been edited.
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
    End Sub
	''' <summary>
	''' Copies a stored record into the form's fields, taking each tolerance from the record's
	''' matching trnc member. No text box is touched here, because the Shown handler is what copies
	''' these fields into the boxes.
	''' </summary>
	Public Sub LoadStoredResistorValues(ByVal LoadArray As D35892.OBDEREN35892PersistentData)
        RupB1 = LoadArray.RupB1
        RloB1 = LoadArray.RloB1
        RupB2 = LoadArray.RupB2
        RloB2 = LoadArray.RloB2
        RupB3 = LoadArray.RupB3
        RloB3 = LoadArray.RloB3
        RupBB = LoadArray.RupBB
        RloBB = LoadArray.RloBB
        RupLDO1 = LoadArray.RupLDO1
        RloLDO1 = LoadArray.RloLDO1
        RupLDO2 = LoadArray.RupLDO2
        RloLDO2 = LoadArray.RloLDO2
        RupB1tolerance = LoadArray.RupB1trnc
        RloB1tolerance = LoadArray.RloB1trnc
        RupB2tolerance = LoadArray.RupB2trnc
        RloB2tolerance = LoadArray.RloB2trnc
        RupB3tolerance = LoadArray.RupB3trnc
        RloB3tolerance = LoadArray.RloB3trnc
        RupBBtolerance = LoadArray.RupBBtrnc
        RloBBtolerance = LoadArray.RloBBtrnc
        RupLDO1tolerance = LoadArray.RupLDO1trnc
        RloLDO1tolerance = LoadArray.RloLDO1trnc
        RupLDO2tolerance = LoadArray.RupLDO2trnc
        RloLDO2tolerance = LoadArray.RloLDO2trnc
	End Sub
	''' <summary>
	''' Resets every resistor and tolerance field from its def/deftol counterpart. Like the
	''' stored-values loader, it leaves the boxes for the Shown handler to fill.
	''' </summary>
	Public Sub LoadDefaultResistorValues()
        RupB1 = RupB1def
        RloB1 = RloB1def
        RupB2 = RupB2def
        RloB2 = RloB2def
        RupB3 = RupB3def
        RloB3 = RloB3def
        RupBB = RupBBdef
        RloBB = RloBBdef
        RupLDO1 = RupLDO1def
        RloLDO1 = RloLDO1def
        RupLDO2 = RupLDO2def
        RloLDO2 = RloLDO2def
        RupB1tolerance = RupB1deftol
        RloB1tolerance = RloB1deftol
        RupB2tolerance = RupB2deftol
        RloB2tolerance = RloB2deftol
        RupB3tolerance = RupB3deftol
        RloB3tolerance = RloB3deftol
        RupBBtolerance = RupBBdeftol
        RloBBtolerance = RloBBdeftol
        RupLDO1tolerance = RupLDO1deftol
        RloLDO1tolerance = RloLDO1deftol
        RupLDO2tolerance = RupLDO2deftol
        RloLDO2tolerance = RloLDO2deftol
	End Sub
    ''' <summary>
    ''' The steps run in a fixed order: range checks, parsing, gains, sens boxes, then setpoints.
    ''' Each later step reads what the earlier one wrote.
    ''' </summary>
    Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
        ' The checks must come before parsing, because a rejected pair is rewritten in its boxes
        ' with the current field values. The parse below then keeps the old pair for that
        ' regulator while still taking the other regulators' edits.
        errorcheckresrangeB1()
        errorcheckresrangeB2()
        errorcheckresrangeB3()
        errorcheckresrangeBB()
        errorcheckresrangeLDO1()
        errorcheckresrangeLDO2()
        ' CSng throws on text that isn't a number, which ends the handler with the fields partly
        ' updated. The tolerance boxes get no range check at all.
        RupB1 = CSng(RupB1val.Text)
        RloB1 = CSng(RloB1val.Text)
        RupB2 = CSng(RupB2val.Text)
        RloB2 = CSng(RloB2val.Text)
        RupB3 = CSng(RupB3val.Text)
        RloB3 = CSng(RloB3val.Text)
        RupBB = CSng(RupBBval.Text)
        RloBB = CSng(RloBBval.Text)
        RupLDO1 = CSng(RupLDO1val.Text)
        RloLDO1 = CSng(RloLDO1val.Text)
        RupLDO2 = CSng(RupLDO2val.Text)
        RloLDO2 = CSng(RloLDO2val.Text)
        RupB1tolerance = CSng(RupB1tol.Text)
        RloB1tolerance = CSng(RloB1tol.Text)
        RupB2tolerance = CSng(RupB2tol.Text)
        RloB2tolerance = CSng(RloB2tol.Text)
        RupB3tolerance = CSng(RupB3tol.Text)
        RloB3tolerance = CSng(RloB3tol.Text)
        RupBBtolerance = CSng(RupBBtol.Text)
        RloBBtolerance = CSng(RloBBtol.Text)
        RupLDO1tolerance = CSng(RupLDO1tol.Text)
        RloLDO1tolerance = CSng(RloLDO1tol.Text)
        RupLDO2tolerance = CSng(RupLDO2tol.Text)
        RloLDO2tolerance = CSng(RloLDO2tol.Text)


        ' The gain is Rup/Rlo + 1. For example, 30 over 10 gives 4, and the setpoint lines below
        ' multiply each Vref box by this gain.
        Vout1Mult = (RupB1 / RloB1) + 1
        Vout2Mult = (RupB2 / RloB2) + 1
        Vout3Mult = (RupB3 / RloB3) + 1
        Vout4Mult = (RupBB / RloBB) + 1
        Vout5Mult = (RupLDO1 / RloLDO1) + 1
        Vout6Mult = (RupLDO2 / RloLDO2) + 1
        ' These are the same formulas as in the Shown handler, repeated here so the sens boxes
        ' follow the values just parsed.
        RupB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RupB1tolerance, 2)
        RloB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RloB1tolerance, 2)
        RupB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RupB2tolerance, 2)
        RloB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RloB2tolerance, 2)
        RupB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RupB3tolerance, 2)
        RloB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RloB3tolerance, 2)
        RupBBsens.Text = Math.Round(RupBB / (RupBB + RloBB) * RupBBtolerance, 2)
        RloBBsens.Text = Math.Round(RupBB / (RupBB + RloBB) * RloBBtolerance, 2)
        RupLDO1sens.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1tolerance, 2)
        RloLDO1sens.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1tolerance, 2)
        RupLDO2sens.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2tolerance, 2)
        RloLDO2sens.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2tolerance, 2)
        SenssumB1.Text = Math.Round((RupB1 / (RupB1 + RloB1) * RupB1tolerance) + (RupB1 / (RupB1 + RloB1) * RloB1tolerance), 2)
        SenssumB2.Text = Math.Round((RupB2 / (RupB2 + RloB2) * RupB2tolerance) + (RupB2 / (RupB2 + RloB2) * RloB2tolerance), 2)
        SenssumB3.Text = Math.Round((RupB3 / (RupB3 + RloB3) * RupB3tolerance) + (RupB3 / (RupB3 + RloB3) * RloB3tolerance), 2)
        SenssumBB.Text = Math.Round((RupBB / (RupBB + RloBB) * RupBBtolerance) + (RupBB / (RupBB + RloBB) * RloBBtolerance), 2)
        SenssumLDO1.Text = Math.Round((RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1tolerance) + (RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1tolerance), 2)
        SenssumLDO2.Text = Math.Round((RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2tolerance) + (RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2tolerance), 2)
        ' Each setpoint is gain times the main window's Vref box, divided by 1000 (mV to V) and rounded
        ' to two places. A Vref box that CSng can't parse throws, leaving the earlier setpoints
        ' already updated.
        D35892.Buck1NORMSetBox.Text = Math.Round(Vout1Mult * CSng(D35892.Buck1NORMVrefBox.Text) / 1000, 2)
        D35892.Buck1STBYSetBox.Text = Math.Round(Vout1Mult * CSng(D35892.Buck1STBYVrefBox.Text) / 1000, 2)
        D35892.Buck2NORMSetBox.Text = Math.Round(Vout2Mult * CSng(D35892.Buck2NORMVrefBox.Text) / 1000, 2)
        D35892.Buck2STBYSetBox.Text = Math.Round(Vout2Mult * CSng(D35892.Buck2STBYVrefBox.Text) / 1000, 2)
        D35892.Buck3NORMSetBox.Text = Math.Round(Vout3Mult * CSng(D35892.Buck3NORMVrefBox.Text) / 1000, 2)
        D35892.Buck3STBYSetBox.Text = Math.Round(Vout3Mult * CSng(D35892.Buck3STBYVrefBox.Text) / 1000, 2)
        ' Buck-Boost and LDO1 each get a single setpoint from a single Vref box. The other
        ' regulators get a NORM and a STBY setpoint that share one gain.
        D35892.BuckBoostSetBox.Text = Math.Round(Vout4Mult * CSng(D35892.BuckBoostVrefBox.Text) / 1000, 2)
        D35892.LDO1SetBox.Text = Math.Round(Vout5Mult * CSng(D35892.LDO1VrefBox.Text) / 1000, 2)
        D35892.LDO2NORMSetBox.Text = Math.Round(Vout6Mult * CSng(D35892.LDO2NormVrefBox.Text) / 1000, 2)
        D35892.LDO2STBYSetBox.Text = Math.Round(Vout6Mult * CSng(D35892.LDO2STBYVrefBox.Text) / 1000, 2)

    End Sub
    ''' <summary>
    ''' The pair is checked as text before it is parsed. CDbl throws on a non-numeric box, so the
    ''' rest of Apply does not run.
    ''' </summary>
    Private Sub errorcheckresrangeB1()
        ' The gain g = 1 + Rup/Rlo is rejected if g*0.75 < 0.3625 or g*0.3625 > 5, which keeps g
        ' between about 0.483 and 13.79. Rup=10 and Rlo=10 give g=2, which passes. Rup=140 and
        ' Rlo=10 give g=15 and 5.44 > 5, which is rejected. An Rlo of 0 with a nonzero Rup divides
        ' to infinity and is also rejected. Or evaluates both sides.
        If ((1 + CDbl(RupB1val.Text) / CDbl(RloB1val.Text)) * 0.75 < 0.3625F Or (1 + CDbl(RupB1val.Text) / CDbl(RloB1val.Text)) * 0.3625 > 5) Then
            ' After the warning is closed, both boxes are reset to the stored fields, not just the
            ' one that was edited.
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck 1", "Warning", MessageBoxButtons.OK)
            RupB1val.Text = RupB1
            RloB1val.Text = RloB1
        End If
    End Sub
    ''' <summary>
    ''' Buck 2 uses the same limits and revert behaviour as Buck 1.
    ''' </summary>
    Private Sub errorcheckresrangeB2()
        If ((1 + CDbl(RupB2val.Text) / CDbl(RloB2val.Text)) * 0.75 < 0.3625F Or (1 + CDbl(RupB2val.Text) / CDbl(RloB2val.Text)) * 0.3625 > 5) Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck 2", "Warning", MessageBoxButtons.OK)
            RupB2val.Text = RupB2
            RloB2val.Text = RloB2
        End If
    End Sub
    ''' <summary>
    ''' Buck 3 uses the same limits and revert behaviour as Buck 1.
    ''' </summary>
    Private Sub errorcheckresrangeB3()
        If ((1 + CDbl(RupB3val.Text) / CDbl(RloB3val.Text)) * 0.75 < 0.3625F Or (1 + CDbl(RupB3val.Text) / CDbl(RloB3val.Text)) * 0.3625 > 5) Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck 3", "Warning", MessageBoxButtons.OK)
            RupB3val.Text = RupB3
            RloB3val.Text = RloB3
        End If
    End Sub
    ''' <summary>
    ''' Buck-Boost requires 2.5 &lt;= g*0.8 &lt;= 5, so g must lie between 3.125 and 6.25. For
    ''' example, Rup=30 and Rlo=10 give g=4 and 3.2, which passes, while Rup=20 and Rlo=10 give 2.4,
    ''' which is rejected.
    ''' </summary>
    Private Sub errorcheckresrangeBB()
        If ((1 + CDbl(RupBBval.Text) / CDbl(RloBBval.Text)) * 0.8 < 2.5 Or (1 + CDbl(RupBBval.Text) / CDbl(RloBBval.Text)) * 0.8 > 5) Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck-Boost", "Warning", MessageBoxButtons.OK)
            RupBBval.Text = RupBB
            RloBBval.Text = RloBB
        End If
    End Sub
    ''' <summary>
    ''' LDO1 requires 0.8 &lt;= g*0.8 &lt;= 5, so g must lie between 1 and 6.25. A positive pair
    ''' therefore fails only on the upper side, for example Rup=60 and Rlo=10 give g=7 and 5.6.
    ''' </summary>
    Private Sub errorcheckresrangeLDO1()
        If ((1 + CDbl(RupLDO1val.Text) / CDbl(RloLDO1val.Text)) * 0.8 < 0.8F Or (1 + CDbl(RupLDO1val.Text) / CDbl(RloLDO1val.Text)) * 0.8 > 5) Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator LDO1", "Warning", MessageBoxButtons.OK)
            RupLDO1val.Text = RupLDO1
            RloLDO1val.Text = RloLDO1
        End If
    End Sub
    ''' <summary>
    ''' LDO2 reuses Buck 1's 0.75 and 0.3625 limits, so g must again lie between about 0.483 and
    ''' 13.79.
    ''' </summary>
    Private Sub errorcheckresrangeLDO2()
        If ((1 + CDbl(RupLDO2val.Text) / CDbl(RloLDO2val.Text)) * 0.75 < 0.3625F Or (1 + CDbl(RupLDO2val.Text) / CDbl(RloLDO2val.Text)) * 0.3625 > 5) Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator LDO2", "Warning", MessageBoxButtons.OK)
            RupLDO2val.Text = RupLDO2
            RloLDO2val.Text = RloLDO2
        End If
    End Sub
End Class
