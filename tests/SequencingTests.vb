''' <summary>The sequencing dialog: direct mode, sequence mode, the sequence table and power-down order.</summary>
Public Class SequencingTests

    <Fact>
    Public Sub ShowingTheDialogMirrorsTheMainWindow()
        OnUi(Sub()
                 ' The voltages string passed to Start sets what the board reports. The dialog's
                 ' Actual boxes show these values.
                 Dim window As D3676 = Start("FTD2XX_VOLTAGES=00 00 20 00 00 50 00 00 00 00 00")
                 ' SQD1 keeps two bits per buck, with Buck 1 lowest. E4 = 11 10 01 00 gives Buck 4
                 ' to Buck 1 the indexes 3, 2, 1, 0. SQD2 does the same for LDO2 to LDO4 from bit
                 ' 0, so 24 gives 0, 1, 2.
                 window.SQD1writeBox.Text = "E4"
                 window.SQD2writeBox.Text = "24"
                 Wait(300)
                 Modal(Sub() Click(window.CommandSequencing),
                       Sub()
                           Dim dialog As Sequencingform = window.Sequencing3676
                           Assert.Equal({0, 1, 2, 3}, {dialog.ComboBuck1Down.SelectedIndex, dialog.ComboBuck2Down.SelectedIndex,
                                                      dialog.ComboBuck3Down.SelectedIndex, dialog.ComboBuck4Down.SelectedIndex})
                           Assert.Equal({0, 1, 2}, {dialog.ComboLDO2Down.SelectedIndex, dialog.ComboLDO3Down.SelectedIndex, dialog.ComboLDO4Down.SelectedIndex})
                           Assert.Equal("1.28", dialog.B1DirectActual.Text)
                           Assert.Equal("0.51", dialog.LDO2TableActualTextBox.Text)
                           ' In Normal mode the rail buttons and dip switches are disabled. The
                           ' button text follows the rail's register, so BUCK1 at 00 reads
                           ' disabled.
                           Assert.False(dialog.ButtonB1.Enabled)
                           Assert.False(dialog.dipswitchCheckBox1.Enabled)
                           Assert.Equal("Buck 1 is disabled", dialog.ButtonB1.Text)
                           Click(dialog.cmdOK)
                       End Sub)
                 AssertReopensAndClosesWithOk(window, window.CommandSequencing, window.Sequencing3676, window.Sequencing3676.cmdOK)
             End Sub)
    End Sub

    <Fact>
    Public Sub DirectModeSwitchesRailsFromNormalModeOnly()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As Sequencingform = window.Sequencing3676
                 ' Command auto update is turned off first, so only the mode writes are captured.
                 ' The dialog does not need to be shown for its buttons to act.
                 Click(window.checkAutoUpdateCommand)
                 Dim mark As Integer = Written().Count
                 Click(dialog.ButtonDirectMode)
                 Assert.Equal("Direct Mode", window.ModeTextBox.Text)
                 Assert.Equal("a0", window.CNTRLwriteBox.Text)
                 ' Both writes go to 6E rather than the 78 used by the register boxes. Register 0F
                 ' is set to 80.
                 Assert.Equal({"sS6ES0BpZ", "sS6ES0FS80pZ"}, WrittenSince(mark))

                 mark = Written().Count
                 Dim refused As String = Nothing
                 ' Sequence mode is refused outside Normal mode. The mode text stays, and the 0C
                 ' write that ends a mode is not sent.
                 Modal(Sub() Click(dialog.ButtonSequenceMode), Sub() refused = Answer(DialogResult.OK))
                 Assert.Contains("Must be in 'Normal Mode' to enable 'Sequence Mode'", refused)
                 Assert.Equal("Direct Mode", window.ModeTextBox.Text)
                 Assert.DoesNotContain("sS6ES0CpZ", WrittenSince(mark))

                 ' The first dip switch enables the Buck 2 button. Toggling that button flips
                 ' BUCK2 between 80 and 00 and sends 0F as 82, then 80.
                 Click(dialog.dipswitchCheckBox1)
                 Assert.True(dialog.ButtonB2.Enabled)
                 mark = Written().Count
                 Click(dialog.ButtonB2)
                 Assert.Equal("80", window.BUCK2writeBox.Text)
                 Assert.Equal("Buck 2 is enabled", dialog.ButtonB2.Text)
                 Click(dialog.ButtonB2)
                 Assert.Equal("00", window.BUCK2writeBox.Text)
                 Assert.Equal({"sS6ES0FS82pZ", "sS6ES0FS80pZ"}, WrittenSince(mark))

                 mark = Written().Count
                 ' A second click on direct mode returns to Normal. CNTRL goes back to 00, 0C is
                 ' sent and the rail button is disabled again.
                 Click(dialog.ButtonDirectMode)
                 Assert.Equal("Normal Mode", window.ModeTextBox.Text)
                 Assert.Equal("00", window.CNTRLwriteBox.Text)
                 Assert.Contains("sS6ES0CpZ", WrittenSince(mark))
                 Assert.False(dialog.ButtonB2.Enabled)

                 ' The mode is read from the mode text box, so writing Sequence Mode there is
                 ' enough to get direct mode refused and its button left unchecked.
                 window.ModeTextBox.Text = "Sequence Mode"
                 Dim said As String = Nothing
                 Modal(Sub() Click(dialog.ButtonDirectMode), Sub() said = Answer(DialogResult.OK))
                 Assert.Contains("Must be in 'Normal Mode' to enable 'Direct Mode'", said)
                 Assert.False(dialog.ButtonDirectMode.Checked)
                 Assert.Equal("Sequence Mode", window.ModeTextBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SequenceModeHoldsAutoUpdateUntilTheBoardEndsIt()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Modal(Sub() Click(window.CommandSequencing),
                       Sub()
                           Dim dialog As Sequencingform = window.Sequencing3676
                           Dim mark As Integer = Written().Count
                           ' Sequence mode turns command auto update off while it lasts and sends
                           ' 0A. A second click sends 0C and turns auto update back on.
                           Click(dialog.ButtonSequenceMode)
                           Assert.Equal("Sequence Mode", window.ModeTextBox.Text)
                           Assert.False(window.checkAutoUpdateCommand.Checked)
                           Assert.Contains("sS6ES0ApZ", WrittenSince(mark))
                           Click(dialog.ButtonSequenceMode)
                           Assert.Equal("Normal Mode", window.ModeTextBox.Text)
                           Assert.True(window.checkAutoUpdateCommand.Checked)
                           Assert.Contains("sS6ES0CpZ", WrittenSince(mark))

                           Click(dialog.ButtonSequenceMode)
                           ' After replugging with these voltages, the sequence ends without any
                           ' click. The window returns to Normal, releases the button, restores
                           ' auto update and shows power-on as On.
                           Replug("FTD2XX_VOLTAGES=00 00 00 00 00 00 00 00 00 FF 01")
                           Wait(400)
                           Assert.Equal("Normal Mode", window.ModeTextBox.Text)
                           Assert.False(dialog.ButtonSequenceMode.Checked)
                           Assert.True(window.checkAutoUpdateCommand.Checked)
                           Assert.Equal("On", dialog.PWRONTableActualTextBox.Text)
                           Click(dialog.cmdOK)
                       End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub DownloadTableSendsTheTableAndAsksWithoutWake()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As Sequencingform = window.Sequencing3676
                 ' Download sends the whole table as one write starting at register 0D. The edited
                 ' delay and thresholds are among its bytes.
                 dialog.B1ThresholdTextBox.Text = "1.024"
                 dialog.LDO4ThresholdTextBox.Text = "2.048"
                 dialog.B1DelayComboBox.SelectedIndex = 3
                 Dim mark As Integer = Written().Count
                 Click(dialog.DownloadTableButton)
                 Assert.Equal({"sS6ES0DS00" & "S00S03S20" & "S09S00S00" & "S02S00S00" & "S03S00S00" &
                               "S05S00S00" & "S06S00S00" & "S07S00S80" & "S08S00S00" & "pZ"}, WrittenSince(mark))

                 ' Changing only Buck 2's input raises the no-WAKE warning, so it was the only
                 ' WAKE input before. Answering Cancel stops the table write.
                 dialog.B2InputComboBox.SelectedIndex = 2
                 mark = Written().Count
                 Dim said As String = Nothing
                 Modal(Sub() Click(dialog.DownloadTableButton), Sub() said = Answer(DialogResult.Cancel))
                 Assert.Contains("No control inputs are 'WAKE'!", said)
                 Assert.DoesNotContain(WrittenSince(mark), Function(sent) sent.StartsWith("sS6ES0D"))
             End Sub)
    End Sub

    <Fact>
    Public Sub PowerDownListsSetOnlyTheirOwnField()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim dialog As Sequencingform = window.Sequencing3676
                 window.SQD1writeBox.Text = "E4"
                 window.SQD2writeBox.Text = "C3"
                 ' Each list rewrites only its own two bits. Buck 2 index 3 sets bits 2-3 of E4 to
                 ' 11, giving EC. LDO3 index 2 sets bits 2-3 of C3 to 10, giving CB, with the top
                 ' bits untouched.
                 dialog.ComboBuck2Down.SelectedIndex = 3
                 dialog.ComboLDO3Down.SelectedIndex = 2
                 Assert.Equal("ec", window.SQD1writeBox.Text)
                 Assert.Equal("cb", window.SQD2writeBox.Text)
             End Sub)
    End Sub

End Class
