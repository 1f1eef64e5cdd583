''' <summary>The main window's register boxes and the controls that set their bits.</summary>
Public Class RegisterControlTests

    ''' <summary>
    ''' The address-to-box map ties each register to its box. Later tests rely on two entries from
    ''' it: 0D is DVB2B and 14 is USER.
    ''' </summary>
    <Fact>
    Public Sub EachWriteBoxSendsItsOwnRegister()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim boxes As New Dictionary(Of String, TextBox) From {
                     {"01", window.BUCK1writeBox}, {"05", window.LDOAwriteBox}, {"0D", window.DVB2BwriteBox},
                     {"0E", window.DVB3AwriteBox}, {"0F", window.DVB3BwriteBox}, {"10", window.DVB4AwriteBox},
                     {"11", window.DVB4BwriteBox}, {"12", window.MSKIRQwriteBox}, {"13", window.MSKPGwriteBox},
                     {"14", window.USERwriteBox}}
                 For Each register As KeyValuePair(Of String, TextBox) In boxes
                     ' The count is taken before each edit, so the check sees only what that edit
                     ' sent. Each box must send exactly one write of 0B, to its own register and
                     ' to no other.
                     Dim mark As Integer = Written().Count
                     register.Value.Text = "0B"
                     Assert.Equal({"sS78S" & register.Key & "S0BpZ"}, WrittenSince(mark))
                 Next
                 ' The pause lets the values reach the read boxes. The two read boxes format
                 ' differently: DVB3A shows lower case without a leading zero, while USER keeps
                 ' two digits.
                 Wait(300)
                 Assert.Equal("b", window.DVB3AreadBox.Text)
                 Assert.Equal("0B", window.USERreadBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub WithAutoUpdateOffTheBoxesWaitForUpdate()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 ' Command auto update starts on, so this click turns it off. The Update button
                 ' becomes usable and box edits are held back.
                 Click(window.checkAutoUpdateCommand)
                 Assert.True(window.commandUpdatecommand.Enabled)
                 Dim mark As Integer = Written().Count
                 window.BUCK2writeBox.Text = "05"
                 window.CNTRLwriteBox.Text = "03"
                 window.BUCK4writeBox.Text = "20"
                 Assert.Empty(WrittenSince(mark))
                 Click(window.commandUpdatecommand)
                 Dim sent As List(Of String) = WrittenSince(mark)
                 ' Update sends every register, not only the edited ones: 20 writes, among them
                 ' the three held values.
                 Assert.Equal(20, sent.Count)
                 Assert.Contains("sS78S02S05pZ", sent)
                 Assert.Contains("sS78S09S03pZ", sent)
                 Assert.Contains("sS78S04S20pZ", sent)
             End Sub)
    End Sub

    <Fact>
    Public Sub DacSliderSetsTheLowBitsAndShowsTheVoltages()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim slider As VScrollBar = window.Buck1NormDACslider
                 window.DVB1AwriteBox.Text = "F9"
                 ' OnScroll is not public, so reflection raises the same end-of-scroll event a
                 ' drag would, at value 10.
                 slider.GetType().GetMethod("OnScroll", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                     Invoke(slider, {New ScrollEventArgs(ScrollEventType.EndScroll, 10)})
                 ' The slider is inverted. Value 10 puts 31 - 10 = 21 = 15 hex in the low five
                 ' bits, and the E0 bits of F9 stay, giving F5. The setpoint matches 0.675 × (1000
                 ' / 280 + 1) ≈ 3.086 with the default resistors.
                 Assert.Equal("f5", window.DVB1AwriteBox.Text)
                 Assert.Equal("675", window.Buck1NORMVrefBox.Text)
                 Assert.Equal("3.086", window.Buck1NORMSetBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub BuckControlsSetTheirBitsAndLoadShowsThemBack()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 ' The three mode options share one field of BUCK1: Burst gives 20, Forced 40 and
                 ' skip 00.
                 Click(window.optBuck1Burst)
                 Assert.Equal("20", window.BUCK1writeBox.Text)
                 Click(window.optBuck1Forced)
                 Assert.Equal("40", window.BUCK1writeBox.Text)
                 Click(window.optBuck1skip)
                 Assert.Equal("00", window.BUCK1writeBox.Text)
                 window.ComboBoxBuck1Freq.SelectedIndex = 0
                 window.ComboboxBuck1Phase.SelectedIndex = 1
                 window.ComboBoxdvdtBuck1.SelectedIndex = 1
                 ' With the mode at 00, these three list choices together give 0D. That is the
                 ' same pattern later decoded from BUCK3.
                 Assert.Equal("0d", window.BUCK1writeBox.Text)
                 Click(window.OptBuck1Stby)
                 ' Standby sets the 20 bit of DVB1A (19 becomes 39) and selects the second tab.
                 ' Normal clears it and goes back to the first tab.
                 Assert.Equal("39", window.DVB1AwriteBox.Text)
                 Assert.Same(window.TabPage2, window.TabControl1.SelectedTab)
                 Click(window.OptBuck1Norm)
                 Assert.Equal("19", window.DVB1AwriteBox.Text)
                 Assert.Same(window.TabPage1, window.TabControl1.SelectedTab)
                 window.CNTRLwriteBox.Text = "E0"
                 window.ComboUVWarning.SelectedIndex = 3
                 window.ComboOTWarning.SelectedIndex = 2
                 ' The two warning lists fill only the low four bits of CNTRL, so E0 becomes EE.
                 Assert.Equal("ee", window.CNTRLwriteBox.Text)

                 ' 4D holds 40 (Forced) and 0D (the list choices above). 3A holds 20 (standby) and
                 ' low bits 1A, which put the slider at 31 - 26 = 5.
                 window.BUCK3writeBox.Text = "4D"
                 window.DVB3AwriteBox.Text = "3A"
                 Click(window.CommandStoreCurrent)
                 ' Defaults clear BUCK3 to skip, so the checks below can pass only if Load Stored
                 ' restores the stored values.
                 Click(window.commandLoadDefaults)
                 Assert.True(window.optBuck3Skip.Checked)
                 Click(window.commandLoadStored)
                 Assert.True(window.optBuck3Forced.Checked)
                 Assert.True(window.OptBuck3Stby.Checked)
                 Assert.Equal(1, window.ComboBoxBuck3Phase.SelectedIndex)
                 Assert.Equal(0, window.ComboBoxBuck3Freq.SelectedIndex)
                 Assert.Equal(1, window.ComboBoxdvdtBuck3.SelectedIndex)
                 Assert.Equal(31 - &H1A, window.Buck3NormDACslider.Value)
                 Assert.Equal(3, window.ComboUVWarning.SelectedIndex)
                 Assert.Equal(2, window.ComboOTWarning.SelectedIndex)
             End Sub)
    End Sub

    <Fact>
    Public Sub AutoUpdateCheckBoxesSwitchTimerAndButtons()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 ' Turning status auto update off stops Timer1 and hands reading to the Readback
                 ' button. Turning it back on sends a read of register 17 at once.
                 Click(window.checkAutoUpdateStatus)
                 Assert.False(window.Timer1.Enabled)
                 Assert.True(window.commandStatusReadback.Enabled)
                 Assert.Equal("Auto Update Disabled", window.InterruptFlag.Text)
                 Dim mark As Integer = Written().Count
                 Click(window.checkAutoUpdateStatus)
                 Assert.True(window.Timer1.Enabled)
                 Assert.False(window.commandStatusReadback.Enabled)
                 Assert.Contains("sS78S17sS79Rp", WrittenSince(mark))

                 Click(window.checkAutoUpdateCommand)
                 mark = Written().Count
                 ' Re-enabling command auto update disables Update and writes the boxes out. This
                 ' shows as register 14 (USER) sent with its current 00.
                 Click(window.checkAutoUpdateCommand)
                 Assert.False(window.commandUpdatecommand.Enabled)
                 Assert.Contains("sS78S14S00pZ", WrittenSince(mark))
             End Sub)
    End Sub

    <Fact>
    Public Sub AdvancedSettingsShowAndToggleSingleBits()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 ' These three values decide what the advanced dialog shows when it opens.
                 window.DVB1BwriteBox.Text = "39"
                 window.USERwriteBox.Text = "01"
                 window.CNTRLwriteBox.Text = "40"
                 Dim sent As List(Of String) = Nothing
                 Modal(Sub() Click(window.CommandAdvanced),
                       Sub()
                           Dim advanced As AdvancedSettingsForm = window.AdvancedSettings3676
                           Assert.True(advanced.CheckBox1.Checked)
                           Assert.False(advanced.CheckBox2.Checked)
                           Assert.True(advanced.CheckBox5.Checked)
                           Assert.Equal(1, advanced.ComboHardResetTime.SelectedIndex)
                           Dim mark As Integer = Written().Count
                           ' Ticking CheckBox2 sends exactly one write, 39 to register 0D. That
                           ' value is also left in the DVB2B box after OK.
                           Click(advanced.CheckBox2)
                           sent = WrittenSince(mark)
                           Click(advanced.cmdOK)
                       End Sub)
                 Assert.Equal("39", window.DVB2BwriteBox.Text)
                 Assert.Equal({"sS78S0DS39pZ"}, sent)
                 AssertReopensAndClosesWithOk(window, window.CommandAdvanced, window.AdvancedSettings3676, window.AdvancedSettings3676.cmdOK)
             End Sub)
    End Sub

End Class
