' Edits seven resistor-divider pairs, each an upper and a lower resistor with a tolerance for
' each, and turns the applied pairs into output multipliers, tolerance sensitivities and
' set-voltage readouts on the D3676 form. The form-level fields such as RupB1 and RupB1trnc hold
' the last applied values, while the text boxes hold edits not yet applied. Apply range-checks
' each pair and rolls a rejected pair's boxes back from those fields. Only then does it copy the
' boxes into the fields and recompute every display. Cancel copies the fields back into the boxes,
' OK runs Apply before closing, and StoreCurrentResistorValues saves the fields, not the boxes.
Imports System.Math

Partial Public Class ResistorValuesform
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Runs in a fixed order: the seven range checks, then parsing into the stored fields, then
  ''' tolerances, multipliers, sensitivity boxes and last the D3676 set-voltage boxes. Each pair is
  ''' handled on its own, so one rejected pair keeps its old values while the others take their new
  ''' ones.
  ''' </summary>
  Public Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
    errorcheckresrange1()
    errorcheckresrange2()
    errorcheckresrange3()
    errorcheckresrange4()
    errorcheckresrange5()
    errorcheckresrange6()
    errorcheckresrange7()
    ' The checks above must run first. Each one either accepted numeric text or put the last
    ' applied values back into both boxes, so these CSng calls get numeric text. The rollback text
    ' comes from these same fields, which at that point still hold the previous Apply's values.
    RupB1 = CSng(RupB1val.Text)
    RloB1 = CSng(RloB1val.Text)
    RupB2 = CSng(RupB2val.Text)
    RloB2 = CSng(RloB2val.Text)
    RupB3 = CSng(RupB3val.Text)
    RloB3 = CSng(RloB3val.Text)
    RupB4 = CSng(RupB4val.Text)
    RloB4 = CSng(RloB4val.Text)
    RupLDO1 = CSng(RupLDO1val.Text)
    RloLDO1 = CSng(RloLDO1val.Text)
    RupLDO2 = CSng(RupLDO2val.Text)
    RloLDO2 = CSng(RloLDO2val.Text)
    RupLDO4 = CSng(RupLDO4val.Text)
    RloLDO4 = CSng(RloLDO4val.Text)
    ' Tolerance boxes go through no range check. Any value CSng accepts is stored, and a box that
    ' is not a number is put back to the last applied tolerance.
    If IsNumeric(RupB1tol.Text) Then RupB1trnc = CSng(RupB1tol.Text) Else RupB1tol.Text = CStr(RupB1trnc)
    If IsNumeric(RloB1tol.Text) Then RloB1trnc = CSng(RloB1tol.Text) Else RloB1tol.Text = CStr(RloB1trnc)
    If IsNumeric(RupB2tol.Text) Then RupB2trnc = CSng(RupB2tol.Text) Else RupB2tol.Text = CStr(RupB2trnc)
    If IsNumeric(RloB2tol.Text) Then RloB2trnc = CSng(RloB2tol.Text) Else RloB2tol.Text = CStr(RloB2trnc)
    If IsNumeric(RupB3tol.Text) Then RupB3trnc = CSng(RupB3tol.Text) Else RupB3tol.Text = CStr(RupB3trnc)
    If IsNumeric(RloB3tol.Text) Then RloB3trnc = CSng(RloB3tol.Text) Else RloB3tol.Text = CStr(RloB3trnc)
    If IsNumeric(RupB4tol.Text) Then RupB4trnc = CSng(RupB4tol.Text) Else RupB4tol.Text = CStr(RupB4trnc)
    If IsNumeric(RloB4tol.Text) Then RloB4trnc = CSng(RloB4tol.Text) Else RloB4tol.Text = CStr(RloB4trnc)
    If IsNumeric(RupLDO1tol.Text) Then RupLDO1trnc = CSng(RupLDO1tol.Text) Else RupLDO1tol.Text = CStr(RupLDO1trnc)
    If IsNumeric(RloLDO1tol.Text) Then RloLDO1trnc = CSng(RloLDO1tol.Text) Else RloLDO1tol.Text = CStr(RloLDO1trnc)
    If IsNumeric(RupLDO2tol.Text) Then RupLDO2trnc = CSng(RupLDO2tol.Text) Else RupLDO2tol.Text = CStr(RupLDO2trnc)
    If IsNumeric(RloLDO2tol.Text) Then RloLDO2trnc = CSng(RloLDO2tol.Text) Else RloLDO2tol.Text = CStr(RloLDO2trnc)
    If IsNumeric(RupLDO4tol.Text) Then RupLDO4trnc = CSng(RupLDO4tol.Text) Else RupLDO4tol.Text = CStr(RupLDO4trnc)
    If IsNumeric(RloLDO4tol.Text) Then RloLDO4trnc = CSng(RloLDO4tol.Text) Else RloLDO4tol.Text = CStr(RloLDO4trnc)


    ' The multiplier is 1 + Rup/Rlo, computed in Single. With the tab 1 defaults of 1000 and 1100,
    ' this gives 1000/1100 + 1, about 1.909.
    Vout1Mult = RupB1 / RloB1 + 1
    Vout2Mult = RupB2 / RloB2 + 1
    Vout3Mult = RupB3 / RloB3 + 1
    Vout4Mult = RupB4 / RloB4 + 1
    Vout5Mult = RupLDO1 / RloLDO1 + 1
    Vout6Mult = RupLDO2 / RloLDO2 + 1
    Vout7Mult = RupLDO4 / RloLDO4 + 1

    ' Each resistor's sensitivity is its tolerance scaled by Rup/(Rup+Rlo), and both boxes of a
    ' pair use that same factor with the upper or lower tolerance. For 1000 and 1100 with
    ' tolerances of 1.0, 1000/2100 * 1 is about 0.476, shown as 0.48 after rounding to two
    ' decimals.
    RupB1sens.Text = CStr(Round(RupB1 / (RupB1 + RloB1) * RupB1trnc, 2))
    RloB1sens.Text = CStr(Round(RupB1 / (RupB1 + RloB1) * RloB1trnc, 2))
    RupB2sens.Text = CStr(Round(RupB2 / (RupB2 + RloB2) * RupB2trnc, 2))
    RloB2sens.Text = CStr(Round(RupB2 / (RupB2 + RloB2) * RloB2trnc, 2))
    RupB3sens.Text = CStr(Round(RupB3 / (RupB3 + RloB3) * RupB3trnc, 2))
    RloB3sens.Text = CStr(Round(RupB3 / (RupB3 + RloB3) * RloB3trnc, 2))
    RupB4sens.Text = CStr(Round(RupB4 / (RupB4 + RloB4) * RupB4trnc, 2))
    RloB4sens.Text = CStr(Round(RupB4 / (RupB4 + RloB4) * RloB4trnc, 2))
    RupLDO1sens.Text = CStr(Round(RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1trnc, 2))
    RloLDO1sens.Text = CStr(Round(RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1trnc, 2))
    RupLDO2sens.Text = CStr(Round(RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2trnc, 2))
    RloLDO2sens.Text = CStr(Round(RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2trnc, 2))
    RupLDO4sens.Text = CStr(Round(RupLDO4 / (RupLDO4 + RloLDO4) * RupLDO4trnc, 2))
    RloLDO4sens.Text = CStr(Round(RupLDO4 / (RupLDO4 + RloLDO4) * RloLDO4trnc, 2))

    ' The sum is the shared factor times both tolerances added, rounded once, so it can differ in
    ' the last digit from adding the two rounded boxes. For 1000, 1100 and tolerances of 1.0 each,
    ' it is 0.952, shown as 0.95, while the two boxes above read 0.48 each.
    SenssumB1.Text = CStr(Round(RupB1 / (RupB1 + RloB1) * RupB1trnc + RupB1 / (RupB1 + RloB1) * RloB1trnc, 2))
    SenssumB2.Text = CStr(Round(RupB2 / (RupB2 + RloB2) * RupB2trnc + RupB2 / (RupB2 + RloB2) * RloB2trnc, 2))
    SenssumB3.Text = CStr(Round(RupB3 / (RupB3 + RloB3) * RupB3trnc + RupB3 / (RupB3 + RloB3) * RloB3trnc, 2))
    ' SenssumBB is fed from the B4 pair.
    SenssumBB.Text = CStr(Round(RupB4 / (RupB4 + RloB4) * RupB4trnc + RupB4 / (RupB4 + RloB4) * RloB4trnc, 2))
    SenssumLDO1.Text = CStr(Round(RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1trnc + RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1trnc, 2))
    SenssumLDO2.Text = CStr(Round(RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2trnc + RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2trnc, 2))
    SenssumLDO4.Text = CStr(Round(RupLDO4 / (RupLDO4 + RloLDO4) * RupLDO4trnc + RupLDO4 / (RupLDO4 + RloLDO4) * RloLDO4trnc, 2))

    ' Each set voltage is the pair's multiplier times the number in the matching D3676 Vref box,
    ' divided by 1000 and rounded to two decimals, and NORM and STBY of one buck share a
    ' multiplier. A multiplier of about 1.909 with a Vref box holding 800 gives 1.527, shown as
    ' 1.53. CSng throws InvalidCastException if a Vref box does not hold a number.
    D3676.Buck1NORMSetBox.Text = CStr(Round(Vout1Mult * CSng(D3676.Buck1NORMVrefBox.Text) / 1000, 2))
    D3676.Buck1STBYSetBox.Text = CStr(Round(Vout1Mult * CSng(D3676.Buck1STBYVrefBox.Text) / 1000, 2))
    D3676.Buck2NORMSetBox.Text = CStr(Round(Vout2Mult * CSng(D3676.Buck2NORMVrefBox.Text) / 1000, 2))
    D3676.Buck2STBYSetBox.Text = CStr(Round(Vout2Mult * CSng(D3676.Buck2STBYVrefBox.Text) / 1000, 2))
    D3676.Buck3NORMSetBox.Text = CStr(Round(Vout3Mult * CSng(D3676.Buck3NORMVrefBox.Text) / 1000, 2))
    D3676.Buck3STBYSetBox.Text = CStr(Round(Vout3Mult * CSng(D3676.Buck3STBYVrefBox.Text) / 1000, 2))
    D3676.Buck4NORMSetBox.Text = CStr(Round(Vout4Mult * CSng(D3676.Buck4NORMVrefBox.Text) / 1000, 2))
    D3676.Buck4STBYSetBox.Text = CStr(Round(Vout4Mult * CSng(D3676.Buck4STBYVrefBox.Text) / 1000, 2))

    ' The three LDO boxes use Vout5Mult to Vout7Mult, taken from the LDO1, LDO2 and LDO4 pairs,
    ' and have no STBY variant.
    D3676.LDO1SetBox.Text = CStr(Round(Vout5Mult * CSng(D3676.LDO1VrefBox.Text) / 1000, 2))
    D3676.LDO2SetBox.Text = CStr(Round(Vout6Mult * CSng(D3676.LDO2VrefBox.Text) / 1000, 2))
    D3676.LDO4SetBox.Text = CStr(Round(Vout7Mult * CSng(D3676.LDO4VrefBox.Text) / 1000, 2))
  End Sub

  ''' <summary>
  ''' A rejection resets both boxes of the pair, even when only one was wrong, and the modal warning
  ''' blocks until it is dismissed. For positive resistors the multiplier is at least 1, so the
  ''' lower test (below 0.55) fires only when the ratio is negative.
  ''' </summary>
  Private Sub errorcheckresrange1()
    ' This rejects a pair when the multiplier (1 + Rup/Rlo) times 0.3625 exceeds 5, which means a
    ' multiplier above about 13.79. An Rlo of "0" with a positive Rup gives an infinite ratio in
    ' Double, so that pair is rejected too, and so is a pair with a box that is empty or not a
    ' number.
    If Not IsNumeric(RupB1val.Text) OrElse Not IsNumeric(RloB1val.Text) OrElse ((1 + CDbl(RupB1val.Text) / CDbl(RloB1val.Text)) * 0.75 < 0.4125F Or (1 + CDbl(RupB1val.Text) / CDbl(RloB1val.Text)) * 0.3625 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck 1", "Warning", MessageBoxButtons.OK)
      RupB1val.Text = CStr(RupB1)
      RloB1val.Text = CStr(RloB1)
    End If
  End Sub

  ''' <summary>
  ''' Uses the same tests and bounds as errorcheckresrange1, applied to the B2 boxes and rolled back
  ''' from RupB2 and RloB2.
  ''' </summary>
  Private Sub errorcheckresrange2()
    If Not IsNumeric(RupB2val.Text) OrElse Not IsNumeric(RloB2val.Text) OrElse ((1 + CDbl(RupB2val.Text) / CDbl(RloB2val.Text)) * 0.75 < 0.4125F Or (1 + CDbl(RupB2val.Text) / CDbl(RloB2val.Text)) * 0.3625 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck 2", "Warning", MessageBoxButtons.OK)
      RupB2val.Text = CStr(RupB2)
      RloB2val.Text = CStr(RloB2)
    End If
  End Sub

  ''' <summary>
  ''' Uses the same tests and bounds as errorcheckresrange1, applied to the B3 boxes and rolled back
  ''' from RupB3 and RloB3.
  ''' </summary>
  Private Sub errorcheckresrange3()
    If Not IsNumeric(RupB3val.Text) OrElse Not IsNumeric(RloB3val.Text) OrElse ((1 + CDbl(RupB3val.Text) / CDbl(RloB3val.Text)) * 0.75 < 0.4125F Or (1 + CDbl(RupB3val.Text) / CDbl(RloB3val.Text)) * 0.3625 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck 3", "Warning", MessageBoxButtons.OK)
      RupB3val.Text = CStr(RupB3)
      RloB3val.Text = CStr(RloB3)
    End If
  End Sub

  ''' <summary>
  ''' Here both tests scale by 0.8, so the accepted multiplier runs from about 0.516 to 6.25. Rup
  ''' 6000 with Rlo 1000 gives 7 * 0.8 = 5.6, which is over 5 and rejected, though the same pair
  ''' passes the Buck 1 check.
  ''' </summary>
  Private Sub errorcheckresrange4()
    If Not IsNumeric(RupB4val.Text) OrElse Not IsNumeric(RloB4val.Text) OrElse ((1 + CDbl(RupB4val.Text) / CDbl(RloB4val.Text)) * 0.8 < 0.4125F Or (1 + CDbl(RupB4val.Text) / CDbl(RloB4val.Text)) * 0.8 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator Buck-Boost", "Warning", MessageBoxButtons.OK)
      RupB4val.Text = CStr(RupB4)
      RloB4val.Text = CStr(RloB4)
    End If
  End Sub

  ''' <summary>
  ''' The lower test is 0.8 * multiplier below 0.8, so it rejects any multiplier below 1, which
  ''' means a negative ratio. The upper limit is 6.25, as for the B4 pair.
  ''' </summary>
  Private Sub errorcheckresrange5()
    If Not IsNumeric(RupLDO1val.Text) OrElse Not IsNumeric(RloLDO1val.Text) OrElse ((1 + CDbl(RupLDO1val.Text) / CDbl(RloLDO1val.Text)) * 0.8 < 0.8F Or (1 + CDbl(RupLDO1val.Text) / CDbl(RloLDO1val.Text)) * 0.8 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator LDO1", "Warning", MessageBoxButtons.OK)
      RupLDO1val.Text = CStr(RupLDO1)
      RloLDO1val.Text = CStr(RloLDO1)
    End If
  End Sub

  ''' <summary>
  ''' The lower test compares 0.75 times the multiplier with 0.8, so the multiplier must reach about
  ''' 1.0667, an Rup/Rlo of at least about 0.0667. Rup 50 with Rlo 1000 gives 1.05 * 0.75 = 0.7875
  ''' and is rejected here, while LDO1 accepts it at 1.05 * 0.8 = 0.84. The upper limit is the 13.79
  ''' of the Buck 1 to 3 checks.
  ''' </summary>
  Private Sub errorcheckresrange6()
    If Not IsNumeric(RupLDO2val.Text) OrElse Not IsNumeric(RloLDO2val.Text) OrElse ((1 + CDbl(RupLDO2val.Text) / CDbl(RloLDO2val.Text)) * 0.75 < 0.8F Or (1 + CDbl(RupLDO2val.Text) / CDbl(RloLDO2val.Text)) * 0.3625 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator LDO2", "Warning", MessageBoxButtons.OK)
      RupLDO2val.Text = CStr(RupLDO2)
      RloLDO2val.Text = CStr(RloLDO2)
    End If
  End Sub

  ''' <summary>
  ''' Uses the same bounds as errorcheckresrange6, for the LDO4 boxes, rolled back from RupLDO4 and
  ''' RloLDO4.
  ''' </summary>
  Private Sub errorcheckresrange7()
    If Not IsNumeric(RupLDO4val.Text) OrElse Not IsNumeric(RloLDO4val.Text) OrElse ((1 + CDbl(RupLDO4val.Text) / CDbl(RloLDO4val.Text)) * 0.75 < 0.8F Or (1 + CDbl(RupLDO4val.Text) / CDbl(RloLDO4val.Text)) * 0.3625 > 5) Then
      MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator LDO4", "Warning", MessageBoxButtons.OK)
      RupLDO4val.Text = CStr(RupLDO4)
      RloLDO4val.Text = CStr(RloLDO4)
    End If
  End Sub

  Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
    ' Edits are thrown away by refilling every box from the last applied values. Ending the dialog
    ' through its DialogResult hides it and keeps those values for the next time it is shown.
    RupB1val.Text = CStr(RupB1)
    RloB1val.Text = CStr(RloB1)
    RupB2val.Text = CStr(RupB2)
    RloB2val.Text = CStr(RloB2)
    RupB3val.Text = CStr(RupB3)
    RloB3val.Text = CStr(RloB3)
    RupB4val.Text = CStr(RupB4)
    RloB4val.Text = CStr(RloB4)
    RupLDO1val.Text = CStr(RupLDO1)
    RloLDO1val.Text = CStr(RloLDO1)
    RupLDO2val.Text = CStr(RupLDO2)
    RloLDO2val.Text = CStr(RloLDO2)
    RupLDO4val.Text = CStr(RupLDO4)
    RloLDO4val.Text = CStr(RloLDO4)

    ' Tolerance boxes are restored from the trnc fields the same way. The sensitivity and
    ' set-voltage displays are left untouched.
    RupB1tol.Text = CStr(RupB1trnc)
    RloB1tol.Text = CStr(RloB1trnc)
    RupB2tol.Text = CStr(RupB2trnc)
    RloB2tol.Text = CStr(RloB2trnc)
    RupB3tol.Text = CStr(RupB3trnc)
    RloB3tol.Text = CStr(RloB3trnc)
    RupB4tol.Text = CStr(RupB4trnc)
    RloB4tol.Text = CStr(RloB4trnc)
    RupLDO1tol.Text = CStr(RupLDO1trnc)
    RloLDO1tol.Text = CStr(RloLDO1trnc)
    RupLDO2tol.Text = CStr(RupLDO2trnc)
    RloLDO2tol.Text = CStr(RloLDO2trnc)
    RupLDO4tol.Text = CStr(RupLDO4trnc)
    RloLDO4tol.Text = CStr(RloLDO4trnc)

    Me.DialogResult = DialogResult.Cancel
  End Sub

  Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
    ' OK applies first and then ends the dialog, so a rejected pair still applies its previous values.
    cmdApply_Click(cmdApply, New System.EventArgs())
    ' Apply's warnings are modal, so any rejection message has already been dismissed when the
    ' dialog result is set.
    Me.DialogResult = DialogResult.OK
  End Sub

  Private Sub RestoreRdefaults_Click(sender As Object, e As EventArgs) Handles RestoreRdefaults.Click
    ' This writes only the text boxes of the selected tab. The stored values change only on Apply
    ' or OK, and Cancel puts the previous values back.
    Select Case TabControl1.SelectedIndex
      ' Indices 0 to 6 follow the same pair order as the range checks and the labels in
      ' TabControl1_SelectedIndexChanged. The defaults are not range checked here; that happens on
      ' the next Apply. Tab 1's 1000 and 1100 give a multiplier near 1.909, inside the Buck 2
      ' limits of 0.55 to 13.79. Tab 6 takes its upper value from RupLDO4def with a fixed 1100
      ' lower, the reverse of tabs 0, 3, 4 and 5.
      Case 0
        RupB1val.Text = CStr(1000.0F)
        RloB1val.Text = CStr(RloB1def)
        RupB1tol.Text = CStr(1.0F)
        RloB1tol.Text = CStr(1.0F)
      Case 1
        RupB2val.Text = CStr(1000.0F)
        RloB2val.Text = CStr(1100.0F)
        RupB2tol.Text = CStr(1.0F)
        RloB2tol.Text = CStr(1.0F)
      Case 2
        RupB3val.Text = CStr(1000.0F)
        RloB3val.Text = CStr(1100.0F)
        RupB3tol.Text = CStr(1.0F)
        RloB3tol.Text = CStr(1.0F)
      Case 3
        RupB4val.Text = CStr(1000.0F)
        RloB4val.Text = CStr(RloB4def)
        RupB4tol.Text = CStr(1.0F)
        RloB4tol.Text = CStr(1.0F)
      Case 4
        RupLDO1val.Text = CStr(1000.0F)
        RloLDO1val.Text = CStr(RloLDO1def)
        RupLDO1tol.Text = CStr(1.0F)
        RloLDO1tol.Text = CStr(1.0F)
      Case 5
        RupLDO2val.Text = CStr(1000.0F)
        RloLDO2val.Text = CStr(RloLDO2def)
        RupLDO2tol.Text = CStr(1.0F)
        RloLDO2tol.Text = CStr(1.0F)
      Case 6
        RupLDO4val.Text = CStr(RupLDO4def)
        RloLDO4val.Text = CStr(1100.0F)
        RupLDO4tol.Text = CStr(1.0F)
        RloLDO4tol.Text = CStr(1.0F)
    End Select
  End Sub

  Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

    ' Sets TxtVOUTx to the regulator name of the chosen tab. An index outside 0 to 6 leaves the
    ' text as it was.
    Select Case TabControl1.SelectedIndex
      Case 0
        TxtVOUTx.Text = "Buck 1"
      Case 1
        TxtVOUTx.Text = "Buck 2"
      Case 2
        TxtVOUTx.Text = "Buck 3"
      Case 3
        TxtVOUTx.Text = "Buck 4"
      Case 4
        TxtVOUTx.Text = "LDO1"
      Case 5
        TxtVOUTx.Text = "LDO2"
      Case 6
        TxtVOUTx.Text = "LDO4"
    End Select
  End Sub

  ''' <summary>
  ''' Reads the applied fields rather than the text boxes, so edits not yet applied are not saved.
  ''' The 28 assignments cover each pair's two resistors and two tolerances.
  ''' </summary>
  Public Sub StoreCurrentResistorValues(ByVal SaveArray As D3676.LTC3676PersistentData)

    SaveArray.RupB1 = RupB1
    SaveArray.RloB1 = RloB1
    SaveArray.RupB2 = RupB2
    SaveArray.RloB2 = RloB2
    SaveArray.RupB3 = RupB3
    SaveArray.RloB3 = RloB3
    SaveArray.RupB4 = RupB4
    SaveArray.RloB4 = RloB4
    SaveArray.RupLDO1 = RupLDO1
    SaveArray.RloLDO1 = RloLDO1
    SaveArray.RupLDO2 = RupLDO2
    SaveArray.RloLDO2 = RloLDO2
    SaveArray.RupLDO4 = RupLDO4
    SaveArray.RloLDO4 = RloLDO4

    SaveArray.RupB1trnc = RupB1trnc
    SaveArray.RloB1trnc = RloB1trnc
    SaveArray.RupB2trnc = RupB2trnc
    SaveArray.RloB2trnc = RloB2trnc
    SaveArray.RupB3trnc = RupB3trnc
    SaveArray.RloB3trnc = RloB3trnc
    SaveArray.RupB4trnc = RupB4trnc
    SaveArray.RloB4trnc = RloB4trnc
    SaveArray.RupLDO1trnc = RupLDO1trnc
    SaveArray.RloLDO1trnc = RloLDO1trnc
    SaveArray.RupLDO2trnc = RupLDO2trnc
    SaveArray.RloLDO2trnc = RloLDO2trnc
    SaveArray.RupLDO4trnc = RupLDO4trnc
    SaveArray.RloLDO4trnc = RloLDO4trnc
  End Sub

  ''' <summary>
  ''' Nothing happens on close, so the applied fields keep their values for later calls such as
  ''' StoreCurrentResistorValues.
  ''' </summary>
  Public Sub ResistorValuesform_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
  End Sub
End Class
