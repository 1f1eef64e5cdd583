''' <summary>The resistor network dialog: showing, applying, checking, cancelling and restoring values.</summary>
Public Class ResistorNetworkTests

    <Fact>
    Public Sub ShowingTheDialogDisplaysTheLoadedValues()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Modal(Sub() Click(window.CommandResistorNetwork),
                       Sub()
                           Dim dialog As ResistorValuesform = window.ResistorValues3676
                           ' The two sensitivities of a pair add up to the shown sum: 0.78 + 0.78
                           ' = 1.56.
                           Assert.Equal({"1000", "280", "1", "1"}, {dialog.RupB1val.Text, dialog.RloB1val.Text, dialog.RupB1tol.Text, dialog.RloB1tol.Text})
                           Assert.Equal({"0.78", "0.78", "1.56"}, {dialog.RupB1sens.Text, dialog.RloB1sens.Text, dialog.SenssumB1.Text})
                           Assert.Equal({"732", "1100"}, {dialog.RupLDO4val.Text, dialog.RloLDO4val.Text})
                           Click(dialog.cmdCancel)
                       End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub ApplyAndOkChangeTheMultipliersAndSetVoltages()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As ResistorValuesform = window.ResistorValues3676
                 Modal(Sub() Click(window.CommandResistorNetwork),
                       Sub()
                           dialog.RupB1val.Text = "2000"
                           ' Apply takes effect while the dialog stays open. The multiplier
                           ' becomes 2000 / 280 + 1 ≈ 8.14, and the Buck 1 setpoint on the main
                           ' window follows it.
                           Click(dialog.cmdApply)
                           ' The expected value is worked out in Single, so it compares exactly
                           ' with the stored multiplier.
                           Assert.Equal(2000.0F / 280 + 1, dialog.Vout1Mult)
                           Assert.Equal("5.9", window.Buck1NORMSetBox.Text)
                           Assert.True(dialog.Visible)
                           dialog.RloLDO1val.Text = "1000"
                           ' This edit is only checked after OK closes the dialog. With 1000 as
                           ' the lower resistor the multiplier is exactly 2, so the upper LDO1
                           ' resistor is 1000 as well.
                           Click(dialog.cmdOK)
                       End Sub)
                 Assert.False(dialog.Visible)
                 Assert.Equal(2.0F, dialog.Vout5Mult)
                 Assert.Equal("1.45", window.LDO1SetBox.Text)
                 AssertReopensAndClosesWithOk(window, window.CommandResistorNetwork, dialog, dialog.cmdOK)
             End Sub)
    End Sub

    <Fact>
    Public Sub PairOutsideTheRangeIsRefusedAndPutBack()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As ResistorValuesform = window.ResistorValues3676
                 Dim said As String = Nothing
                 Modal(Sub() Click(window.CommandResistorNetwork),
                       Sub()
                           dialog.RupB2val.Text = "100000"
                           dialog.RloB2val.Text = "10"
                           ' A ratio of 100000 to 10 is outside the Buck 2 range. Apply shows a
                           ' message, which the test acknowledges before cancelling.
                           Modal(Sub() Click(dialog.cmdApply), Sub() said = Answer(DialogResult.OK))
                           Click(dialog.cmdCancel)
                       End Sub)
                 Assert.Contains("operating range of regulator Buck 2", said)
                 ' The refused pair goes back to the last accepted values. The multiplier stays at
                 ' 1000 / 1100 + 1 ≈ 1.91.
                 Assert.Equal({"1000", "1100"}, {dialog.RupB2val.Text, dialog.RloB2val.Text})
                 Assert.Equal(1000.0F / 1100 + 1, dialog.Vout2Mult)

                 Modal(Sub() Click(window.CommandResistorNetwork),
                       Sub()
                           dialog.RloLDO1val.Text = ""
                           dialog.RupB3tol.Text = "x"
                           ' OK with a blank resistor and a non-numeric tolerance also warns. Both
                           ' fields are put back: LDO1 to 316 and the tolerance to 1.
                           Modal(Sub() Click(dialog.cmdOK), Sub() said = Answer(DialogResult.OK))
                       End Sub)
                 Assert.Contains("operating range of regulator LDO1", said)
                 Assert.Equal({"316", "1"}, {dialog.RloLDO1val.Text, dialog.RupB3tol.Text})
                 ' RupB3trnc holds the restored tolerance, 1.
                 Assert.Equal(1.0F, dialog.RupB3trnc)
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheAppliedValues()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As ResistorValuesform = window.ResistorValues3676
                 Modal(Sub() Click(window.CommandResistorNetwork),
                       Sub()
                           dialog.RupB3val.Text = "5"
                           dialog.RloLDO2tol.Text = "2"
                           ' Cancel hides the dialog and leaves the main window enabled. Unapplied
                           ' edits go back to their loaded text.
                           Click(dialog.cmdCancel)
                       End Sub)
                 Assert.False(dialog.Visible)
                 Assert.True(window.Enabled)
                 Assert.Equal({"1000", "1"}, {dialog.RupB3val.Text, dialog.RloLDO2tol.Text})
             End Sub)
    End Sub

    <Fact>
    Public Sub RestoreDefaultsFillsOnlyTheSelectedTab()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As ResistorValuesform = window.ResistorValues3676
                 Modal(Sub() Click(window.CommandResistorNetwork),
                       Sub()
                           dialog.RupB2val.Text = "1500"
                           Click(dialog.cmdApply)
                           dialog.RupB1val.Text = "1500"
                           dialog.TabControl1.SelectedIndex = 1
                           Assert.Equal("Buck 2", dialog.TxtVOUTx.Text)
                           ' Restore Defaults refills only the selected tab, Buck 2 at index 1, so
                           ' the Buck 1 edit stays. Only the text changes: RupB2 still holds the
                           ' 1500 applied earlier.
                           Click(dialog.RestoreRdefaults)
                           Assert.Equal("1000", dialog.RupB2val.Text)
                           Assert.Equal("1500", dialog.RupB1val.Text)
                           Assert.Equal(1500, dialog.RupB2)
                           dialog.RupLDO4val.Text = "900"
                           ' Index 6 is the LDO4 tab; its upper resistor default is 732.
                           dialog.TabControl1.SelectedIndex = 6
                           Assert.Equal("LDO4", dialog.TxtVOUTx.Text)
                           Click(dialog.RestoreRdefaults)
                           Assert.Equal("732", dialog.RupLDO4val.Text)
                           Click(dialog.cmdCancel)
                       End Sub)
             End Sub)
    End Sub

End Class
