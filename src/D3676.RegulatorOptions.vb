' Edits register values that are held as two-digit hex text in write boxes on this form, and talks
' to the regulator through DC590B for interrupt polling, interrupt clearing and hard reset. Every
' bit-field handler follows the same path: it parses a write box into a Byte, clears or sets its
' own bits with And/Or masks, and writes the result back as two lowercase hex digits. The BUCKn
' boxes are shared by the mode, frequency, phase and dv/dt controls of buck n, so each handler
' must keep the bits it does not own. The DVBnA and CNTRL boxes work the same way. None of the
' option or combo handlers sends anything to the device; they change only text and, for the
' standby options, the selected tab. The combo handlers do nothing while Initing is True.
Partial Public Class D3676
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Switches between automatic and manual updating. When the box is checked, the manual update
    ''' button is disabled and its click handler runs once straight away. When it is unchecked, the
    ''' button is enabled again.
    ''' </summary>
    Private Sub checkAutoUpdateCommand_click(sender As Object, e As EventArgs) Handles checkAutoUpdateCommand.Click

        If checkAutoUpdateCommand.CheckState = System.Windows.Forms.CheckState.Checked Then

            ' ColorTranslator.FromOle reads &HC0FFC0 in blue-green-red byte order, which gives a
            ' light green. PollIRQB uses the same color for "No Interrupt Pending".
            checkAutoUpdateCommand.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
            checkAutoUpdateCommand.Text = "Auto Update Enabled"
            commandUpdatecommand.Enabled = False
            ' Calling the handler directly runs it even though the button was just disabled, so
            ' turning auto update on also performs one update immediately.
            commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
        Else
            ' &H8000000F has its high bit set, so FromOle treats it as a system color index rather
            ' than an RGB value. This returns the box to a standard control color.
            checkAutoUpdateCommand.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            checkAutoUpdateCommand.Text = "Auto Update Disabled"
            commandUpdatecommand.Enabled = True

        End If

    End Sub


    ''' <summary>
    ''' Reads one byte over the DC590B link from GPIOReadAddr and shows whether bit 3 reports a
    ''' pending interrupt. The result is written to the text and color of InterruptFlag. It is
    ''' called after an interrupt clear, so the indicator reflects the clear.
    ''' </summary>
    Private Sub PollIRQB()

        Dim TempReadByte As Byte

        ' When Linduino is True the whole poll is skipped, and InterruptFlag keeps whatever text
        ' and color it had before.
        If Linduino = False Then

            ' The mux is switched before the read and switched back after it, as the trailing
            ' comments on these two sends show. The read command must stay between them.
            DC590B.FTDIsend("MX")        'MUX_SDA1_SCL1
            DC590B.FTDIsend("sS" & GPIOReadAddr & "Rp")
            ' Two characters are requested, which is one byte in hex, and the Substring below
            ' takes exactly those two.
            DC590B.FTDIreceive(2)
            DC590B.FTDIsend("MI")        'MUX_INTVCC


            ' Convert.ToByte with base 16 throws if the buffer holds fewer than two characters or
            ' text that is not hex.
            TempReadByte = Convert.ToByte(DC590B.strReadBuffer.Substring(0, 2), 16)

            ' Bit 3 is active low. A reading of f7 gives f7 And 8 = 0, so an interrupt is shown as
            ' pending; a reading of ff gives 8, so none is shown.
            If (TempReadByte And 8) = 0 Then

                InterruptFlag.Text = "Interrupt Pending"
                ' In FromOle's blue-green-red order, &HC0C0FF is a light red, which contrasts with
                ' the light green used for no interrupt.
                InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)

            Else

                InterruptFlag.Text = "No Interrupt Pending"
                InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)

            End If
        End If
    End Sub


    ' Clear Fault Registers
    Private Sub comClearInterrupt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comClearInterrupt.Click

        'Clear All FAULT and STATUS REGISTER
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676CLIRQ & "S00p")
        ' Polling right after the clear refreshes InterruptFlag. When Linduino is True the poll
        ' does nothing, so the indicator is left as it was.
        PollIRQB()

    End Sub

    ' Hard Reset Function
    Private Sub comHardReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles comHardReset.Click

        ' Writes 00 to Reg3676HRST at Write3676Addr with a single send. No poll follows, so
        ' InterruptFlag is not refreshed after a hard reset.
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676HRST & "S00p")

    End Sub


    ''' <summary>
    ''' Puts buck 1 into burst mode in BUCK1writeBox. The two mode bits are cleared first and the
    ''' burst pattern is Or'd in after, so a previous forced setting is removed rather than combined
    ''' with burst.
    ''' </summary>
    Private Sub optBuck1Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck1Burst.Click

        Dim TempBuck1Burst As Byte

        ' eventSender is typed Object, so Checked is resolved at run time. The handler acts only
        ' when the clicked button ends up checked, and the inner test repeats this check on the
        ' named control.
        If eventSender.Checked Then

            If optBuck1Burst.Checked = True Then

                ' Convert.ToByte with base 16 throws for text that is not hex and for values above
                ' ff. The box must therefore hold a valid byte before the option is clicked.
                TempBuck1Burst = Convert.ToByte(BUCK1writeBox.Text, 16)
                ' BuckSkipMask is &H9F, which clears bits 5 and 6 (the two mode bits) and keeps every
                ' other bit. Burst then sets bit 5. For example, "c5" And 9f = 85, then Or 20 gives
                ' "a5".
                TempBuck1Burst = BuckSkipMask And TempBuck1Burst
                TempBuck1Burst = BuckBurstMask Or TempBuck1Burst

                ' Convert.ToString(value, 16) gives no leading zero and uses lowercase letters, so
                ' values 0 to f are padded to keep two digits. For example, 5 becomes "05" rather
                ' than "5".
                If TempBuck1Burst < 16 Then
                    BUCK1writeBox.Text = "0" & Convert.ToString(TempBuck1Burst, 16)
                Else
                    BUCK1writeBox.Text = Convert.ToString(TempBuck1Burst, 16)
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Forced mode for buck 1. The same clear step as burst runs, then BuckContMask is Or'd in, so
    ''' switching between burst and forced never leaves both patterns set.
    ''' </summary>
    Private Sub optBuck1Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck1Forced.Click

        Dim TempBuck1Forced As Byte

        If eventSender.Checked Then

            If optBuck1Forced.Checked = True Then

                TempBuck1Forced = Convert.ToByte(BUCK1writeBox.Text, 16)
                ' Clearing before the Or matters: without it, a box already in burst would keep
                ' its burst bit as well.
                TempBuck1Forced = BuckSkipMask And TempBuck1Forced
                TempBuck1Forced = BuckContMask Or TempBuck1Forced

                If TempBuck1Forced < 16 Then
                    BUCK1writeBox.Text = "0" & Convert.ToString(TempBuck1Forced, 16)
                Else
                    BUCK1writeBox.Text = Convert.ToString(TempBuck1Forced, 16)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Skip mode is the state with both mode bits cleared, so only the And step is needed and no Or
    ''' follows.
    ''' </summary>
    Private Sub optBuck1skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck1skip.Click

        Dim TempBuck1skip As Byte

        If eventSender.Checked Then

            If optBuck1skip.Checked = True Then

                TempBuck1skip = Convert.ToByte(BUCK1writeBox.Text, 16)
                ' Every other bit of BUCK1, including the frequency, phase and dv/dt bits set by
                ' the combo handlers below, survives this And.
                TempBuck1skip = BuckSkipMask And TempBuck1skip

                If TempBuck1skip < 16 Then
                    BUCK1writeBox.Text = "0" & Convert.ToString(TempBuck1skip, 16)
                Else
                    BUCK1writeBox.Text = Convert.ToString(TempBuck1skip, 16)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Burst for buck 2, with the same edit as buck 1 applied to BUCK2writeBox. Each buck has its
    ''' own box, so the handlers for one buck never change another buck's value.
    ''' </summary>
    Private Sub optBuck2Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck2Burst.Click

        Dim TempBuck2Burst As Byte

        If eventSender.Checked Then

            If optBuck2Burst.Checked = True Then

                TempBuck2Burst = Convert.ToByte(BUCK2writeBox.Text, 16)
                ' The mode bits are cleared before the burst pattern is set, for the same reason
                ' as in the buck 1 handler.
                TempBuck2Burst = BuckSkipMask And TempBuck2Burst
                TempBuck2Burst = BuckBurstMask Or TempBuck2Burst

                If TempBuck2Burst < 16 Then
                    BUCK2writeBox.Text = "0" & Convert.ToString(TempBuck2Burst, 16)

                Else
                    BUCK2writeBox.Text = Convert.ToString(TempBuck2Burst, 16)

                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Forced mode for buck 2: the mode bits are cleared, then BuckContMask is Or'd in.
    ''' </summary>
    Private Sub optBuck2Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck2Forced.Click

        Dim TempBuck2Forced As Byte

        If eventSender.Checked Then

            If optBuck2Forced.Checked = True Then

                TempBuck2Forced = Convert.ToByte(BUCK2writeBox.Text, 16)
                TempBuck2Forced = BuckSkipMask And TempBuck2Forced
                TempBuck2Forced = BuckContMask Or TempBuck2Forced

                If TempBuck2Forced < 16 Then
                    BUCK2writeBox.Text = "0" & Convert.ToString(TempBuck2Forced, 16)

                Else
                    BUCK2writeBox.Text = Convert.ToString(TempBuck2Forced, 16)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Skip mode for buck 2: only the mode bits are cleared, and the rest of BUCK2 is kept.
    ''' </summary>
    Private Sub optBuck2skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck2Skip.Click
        Dim TempBuck2skip As Byte

        If eventSender.Checked Then

            If optBuck2Skip.Checked = True Then

                TempBuck2skip = Convert.ToByte(BUCK2writeBox.Text, 16)
                TempBuck2skip = BuckSkipMask And TempBuck2skip

                If TempBuck2skip < 16 Then
                    BUCK2writeBox.Text = "0" & Convert.ToString(TempBuck2skip, 16)

                Else
                    BUCK2writeBox.Text = Convert.ToString(TempBuck2skip, 16)

                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Burst for buck 3, working on BUCK3writeBox.
    ''' </summary>
    Private Sub optBuck3Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck3Burst.Click

        Dim TempBuck3Burst As Byte
        If eventSender.Checked Then

            If optBuck3Burst.Checked = True Then

                TempBuck3Burst = Convert.ToByte(BUCK3writeBox.Text, 16)
                TempBuck3Burst = BuckSkipMask And TempBuck3Burst
                TempBuck3Burst = BuckBurstMask Or TempBuck3Burst

                If TempBuck3Burst < 16 Then
                    BUCK3writeBox.Text = "0" & Convert.ToString(TempBuck3Burst, 16)

                Else
                    BUCK3writeBox.Text = Convert.ToString(TempBuck3Burst, 16)

                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Forced mode for buck 3: the mode bits are cleared, then BuckContMask is Or'd in.
    ''' </summary>
    Private Sub optBuck3Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck3Forced.Click

        Dim TempBuck3Forced As Byte

        If eventSender.Checked Then

            If optBuck3Forced.Checked = True Then

                TempBuck3Forced = Convert.ToByte(BUCK3writeBox.Text, 16)
                TempBuck3Forced = BuckSkipMask And TempBuck3Forced
                TempBuck3Forced = BuckContMask Or TempBuck3Forced

                If TempBuck3Forced < 16 Then
                    BUCK3writeBox.Text = "0" & Convert.ToString(TempBuck3Forced, 16)

                Else
                    BUCK3writeBox.Text = Convert.ToString(TempBuck3Forced, 16)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Skip mode for buck 3: the mode bits are left cleared.
    ''' </summary>
    Private Sub optBuck3skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck3Skip.Click
        Dim TempBuck3skip As Byte

        If eventSender.Checked Then

            If optBuck3Skip.Checked = True Then

                TempBuck3skip = Convert.ToByte(BUCK3writeBox.Text, 16)
                TempBuck3skip = BuckSkipMask And TempBuck3skip

                If TempBuck3skip < 16 Then
                    BUCK3writeBox.Text = "0" & Convert.ToString(TempBuck3skip, 16)

                Else
                    BUCK3writeBox.Text = Convert.ToString(TempBuck3skip, 16)

                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Burst for buck 4, working on BUCK4writeBox.
    ''' </summary>
    Private Sub optBuck4Burst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck4Burst.Click

        Dim TempBuck4Burst As Byte

        If eventSender.Checked Then

            If optBuck4Burst.Checked = True Then

                TempBuck4Burst = Convert.ToByte(BUCK4writeBox.Text, 16)
                TempBuck4Burst = BuckSkipMask And TempBuck4Burst
                TempBuck4Burst = BuckBurstMask Or TempBuck4Burst

                If TempBuck4Burst < 16 Then
                    BUCK4writeBox.Text = "0" & Convert.ToString(TempBuck4Burst, 16)

                Else
                    BUCK4writeBox.Text = Convert.ToString(TempBuck4Burst, 16)

                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' Forced mode for buck 4: the mode bits are cleared, then BuckContMask is Or'd in.
    ''' </summary>
    Private Sub optBuck4Forced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck4Forced.Click

        Dim TempBuck4Forced As Byte

        If eventSender.Checked Then

            If optBuck4Forced.Checked = True Then

                TempBuck4Forced = Convert.ToByte(BUCK4writeBox.Text, 16)
                TempBuck4Forced = BuckSkipMask And TempBuck4Forced
                TempBuck4Forced = BuckContMask Or TempBuck4Forced

                If TempBuck4Forced < 16 Then
                    BUCK4writeBox.Text = "0" & Convert.ToString(TempBuck4Forced, 16)

                Else
                    BUCK4writeBox.Text = Convert.ToString(TempBuck4Forced, 16)

                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Skip mode for buck 4: the mode bits are left cleared.
    ''' </summary>
    Private Sub optBuck4skip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBuck4Skip.Click
        Dim TempBuck4skip As Byte

        If eventSender.Checked Then

            If optBuck4Skip.Checked = True Then

                TempBuck4skip = Convert.ToByte(BUCK4writeBox.Text, 16)
                TempBuck4skip = BuckSkipMask And TempBuck4skip

                If TempBuck4skip < 16 Then
                    BUCK4writeBox.Text = "0" & Convert.ToString(TempBuck4skip, 16)

                Else
                    BUCK4writeBox.Text = Convert.ToString(TempBuck4skip, 16)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Clears the standby-select bit in DVB1AwriteBox and shows TabPage1. The matching Stby handler
    ''' sets the bit and shows TabPage2, so the visible tab follows the chosen setting.
    ''' </summary>
    Private Sub OptBuck1Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck1Norm.Click

        Dim DVB1A_Value As Byte

        If eventSender.Checked Then


            ' The box is parsed before the inner Checked test, so text that is not hex throws even
            ' when the later edit would be skipped.
            DVB1A_Value = Convert.ToByte(DVB1AwriteBox.Text, 16)

            If OptBuck1Norm.Checked = True Then

                ' BuckNormSelMask is &HDF, which clears only bit 5, the standby bit, and leaves the
                ' rest of DVB1A. For example, "3f" becomes "1f".
                DVB1A_Value = DVB1A_Value And BuckNormSelMask

            End If

            ' The value is rewritten and the tab switched even when the inner test fails. In that
            ' case the text is only normalized, so "A" becomes "0a".
            If DVB1A_Value < 16 Then
                DVB1AwriteBox.Text = "0" & Convert.ToString(DVB1A_Value, 16)
            Else
                DVB1AwriteBox.Text = Convert.ToString(DVB1A_Value, 16)
            End If
            TabControl1.SelectedTab = TabPage1

        End If


    End Sub

    ''' <summary>
    ''' Sets the standby-select bit in DVB1A and shows TabPage2.
    ''' </summary>
    Private Sub OptBuck1Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck1Stby.Click

        Dim DVB1A_Value As Byte

        If eventSender.Checked Then


            DVB1A_Value = Convert.ToByte(DVB1AwriteBox.Text, 16)

            If OptBuck1Stby.Checked = True Then

                ' The Or sets only the bits in BuckStbySelMask and keeps the others. Clicking
                ' again changes nothing, because Or-ing the same bits twice gives the same value.
                DVB1A_Value = DVB1A_Value Or BuckStbySelMask

            End If

            If DVB1A_Value < 16 Then
                DVB1AwriteBox.Text = "0" & Convert.ToString(DVB1A_Value, 16)
            Else
                DVB1AwriteBox.Text = Convert.ToString(DVB1A_Value, 16)
            End If
            TabControl1.SelectedTab = TabPage2

        End If
    End Sub

    ''' <summary>
    ''' Normal setting for buck 2. It clears the standby bit in DVB2AwriteBox and shows TabPage3 of
    ''' TabControl2.
    ''' </summary>
    Private Sub OptBuck2Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck2Norm.Click

        Dim DVB2A_Value As Byte

        If eventSender.Checked Then


            DVB2A_Value = Convert.ToByte(DVB2AwriteBox.Text, 16)

            If OptBuck2Norm.Checked = True Then

                DVB2A_Value = DVB2A_Value And BuckNormSelMask

            End If

            If DVB2A_Value < 16 Then
                DVB2AwriteBox.Text = "0" & Convert.ToString(DVB2A_Value, 16)
            Else
                DVB2AwriteBox.Text = Convert.ToString(DVB2A_Value, 16)
            End If
            TabControl2.SelectedTab = TabPage3

        End If

    End Sub

    ''' <summary>
    ''' Standby setting for buck 2. It sets the bit in DVB2A and shows TabPage4.
    ''' </summary>
    Private Sub OptBuck2Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck2Stby.Click

        Dim DVB2A_Value As Byte

        If eventSender.Checked Then


            DVB2A_Value = Convert.ToByte(DVB2AwriteBox.Text, 16)

            If OptBuck2Stby.Checked = True Then

                DVB2A_Value = DVB2A_Value Or BuckStbySelMask

            End If

            If DVB2A_Value < 16 Then
                DVB2AwriteBox.Text = "0" & Convert.ToString(DVB2A_Value, 16)
            Else
                DVB2AwriteBox.Text = Convert.ToString(DVB2A_Value, 16)
            End If
            TabControl2.SelectedTab = TabPage4
        End If
    End Sub

    ''' <summary>
    ''' Normal setting for buck 3. It clears the standby bit in DVB3A and shows TabPage5 of
    ''' TabControl3.
    ''' </summary>
    Private Sub OptBuck3Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck3Norm.Click

        Dim DVB3A_Value As Byte

        If eventSender.Checked Then


            DVB3A_Value = Convert.ToByte(DVB3AwriteBox.Text, 16)

            If OptBuck3Norm.Checked = True Then

                DVB3A_Value = DVB3A_Value And BuckNormSelMask

            End If

            If DVB3A_Value < 16 Then
                DVB3AwriteBox.Text = "0" & Convert.ToString(DVB3A_Value, 16)
            Else
                DVB3AwriteBox.Text = Convert.ToString(DVB3A_Value, 16)
            End If
            TabControl3.SelectedTab = TabPage5
        End If

    End Sub

    ''' <summary>
    ''' Standby setting for buck 3. It sets the bit in DVB3A and shows TabPage6.
    ''' </summary>
    Private Sub OptBuck3Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck3Stby.Click

        Dim DVB3A_Value As Byte

        If eventSender.Checked Then


            DVB3A_Value = Convert.ToByte(DVB3AwriteBox.Text, 16)

            If OptBuck3Stby.Checked = True Then

                DVB3A_Value = DVB3A_Value Or BuckStbySelMask

            End If

            If DVB3A_Value < 16 Then
                DVB3AwriteBox.Text = "0" & Convert.ToString(DVB3A_Value, 16)
            Else
                DVB3AwriteBox.Text = Convert.ToString(DVB3A_Value, 16)
            End If
            TabControl3.SelectedTab = TabPage6
        End If
    End Sub

    ''' <summary>
    ''' Normal setting for buck 4. It clears the standby bit in DVB4A and shows TabPage7 of
    ''' TabControl4.
    ''' </summary>
    Private Sub OptBuck4Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck4Norm.Click

        Dim DVB4A_Value As Byte

        If eventSender.Checked Then


            DVB4A_Value = Convert.ToByte(DVB4AwriteBox.Text, 16)

            If OptBuck4Norm.Checked = True Then

                DVB4A_Value = DVB4A_Value And BuckNormSelMask

            End If

            If DVB4A_Value < 16 Then
                DVB4AwriteBox.Text = "0" & Convert.ToString(DVB4A_Value, 16)
            Else
                DVB4AwriteBox.Text = Convert.ToString(DVB4A_Value, 16)
            End If
            TabControl4.SelectedTab = TabPage7
        End If
    End Sub

    ''' <summary>
    ''' Standby setting for buck 4. It sets the bit in DVB4A and shows TabPage8.
    ''' </summary>
    Private Sub OptBuck4Stby_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBuck4Stby.Click

        Dim DVB4A_Value As Byte

        If eventSender.Checked Then


            DVB4A_Value = Convert.ToByte(DVB4AwriteBox.Text, 16)

            If OptBuck4Stby.Checked = True Then

                DVB4A_Value = DVB4A_Value Or BuckStbySelMask

            End If

            If DVB4A_Value < 16 Then
                DVB4AwriteBox.Text = "0" & Convert.ToString(DVB4A_Value, 16)
            Else
                DVB4AwriteBox.Text = Convert.ToString(DVB4A_Value, 16)
            End If
            TabControl4.SelectedTab = TabPage8

        End If
    End Sub

    ''' <summary>
    ''' Sets the frequency bit of BUCK1: index 0 Ors BuckFreq1125 in, and index 1 Ands with
    ''' BuckFreq225 to clear it. Any other index, including -1 for no selection, leaves the value as
    ''' it is and only reformats it.
    ''' </summary>
    Private Sub ComboBoxBuck1Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck1Freq.SelectedIndexChanged

        Dim TempBuck1Freq1 As Byte

        ' While Initing is True the handler does nothing, so setting SelectedIndex from code
        ' during setup does not rewrite the write box.
        If Initing = False Then

            TempBuck1Freq1 = Convert.ToByte(BUCK1writeBox.Text, 16)

            If ComboBoxBuck1Freq.SelectedIndex = 0 Then

                ' The polarity here is the reverse of the phase and dv/dt combos: for frequency
                ' the first entry sets the bit, while for those the first entry clears it.
                TempBuck1Freq1 = BuckFreq1125 Or TempBuck1Freq1
            ElseIf ComboBoxBuck1Freq.SelectedIndex = 1 Then
                TempBuck1Freq1 = BuckFreq225 And TempBuck1Freq1
            End If

            If TempBuck1Freq1 < 16 Then
                BUCK1writeBox.Text = "0" & Convert.ToString(TempBuck1Freq1, 16)

            Else
                BUCK1writeBox.Text = Convert.ToString(TempBuck1Freq1, 16)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Frequency bit for buck 2, edited in BUCK2writeBox by the same rule as buck 1.
    ''' </summary>
    Private Sub ComboBoxBuck2Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck2Freq.SelectedIndexChanged
        Dim TempBuck2Freq1 As Byte

        If Initing = False Then

            TempBuck2Freq1 = Convert.ToByte(BUCK2writeBox.Text, 16)

            If ComboBoxBuck2Freq.SelectedIndex = 0 Then

                TempBuck2Freq1 = BuckFreq1125 Or TempBuck2Freq1
            ElseIf ComboBoxBuck2Freq.SelectedIndex = 1 Then
                TempBuck2Freq1 = BuckFreq225 And TempBuck2Freq1
            End If

            If TempBuck2Freq1 < 16 Then
                BUCK2writeBox.Text = "0" & Convert.ToString(TempBuck2Freq1, 16)

            Else
                BUCK2writeBox.Text = Convert.ToString(TempBuck2Freq1, 16)

            End If

        End If

    End Sub


    ''' <summary>
    ''' Frequency bit for buck 3, edited in BUCK3writeBox; index 0 sets the bit and index 1 clears
    ''' it.
    ''' </summary>
    Private Sub ComboBoxBuck3Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck3Freq.SelectedIndexChanged

        Dim TempBuck3Freq1 As Byte

        If Initing = False Then

            TempBuck3Freq1 = Convert.ToByte(BUCK3writeBox.Text, 16)

            If ComboBoxBuck3Freq.SelectedIndex = 0 Then

                TempBuck3Freq1 = BuckFreq1125 Or TempBuck3Freq1
            ElseIf ComboBoxBuck3Freq.SelectedIndex = 1 Then
                TempBuck3Freq1 = BuckFreq225 And TempBuck3Freq1
            End If

            If TempBuck3Freq1 < 16 Then
                BUCK3writeBox.Text = "0" & Convert.ToString(TempBuck3Freq1, 16)

            Else
                BUCK3writeBox.Text = Convert.ToString(TempBuck3Freq1, 16)

            End If

        End If

    End Sub



    ''' <summary>
    ''' Frequency bit for buck 4, edited in BUCK4writeBox; other bits are kept.
    ''' </summary>
    Private Sub ComboBoxBuck4Freq_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck4Freq.SelectedIndexChanged

        Dim TempBuck4Freq1 As Byte

        If Initing = False Then

            TempBuck4Freq1 = Convert.ToByte(BUCK4writeBox.Text, 16)

            If ComboBoxBuck4Freq.SelectedIndex = 0 Then

                TempBuck4Freq1 = BuckFreq1125 Or TempBuck4Freq1
            ElseIf ComboBoxBuck4Freq.SelectedIndex = 1 Then
                TempBuck4Freq1 = BuckFreq225 And TempBuck4Freq1
            End If

            If TempBuck4Freq1 < 16 Then
                BUCK4writeBox.Text = "0" & Convert.ToString(TempBuck4Freq1, 16)

            Else
                BUCK4writeBox.Text = Convert.ToString(TempBuck4Freq1, 16)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Sets the phase bit of BUCK1: index 0 clears it by And-ing with BuckPhase1, and index 1 sets
    ''' it by Or-ing in Buckphase2. Other indexes leave the value unchanged.
    ''' </summary>
    Private Sub ComboboxBuck1Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboboxBuck1Phase.SelectedIndexChanged

        Dim TempBuck1Phase As Byte

        If Initing = False Then

            TempBuck1Phase = Convert.ToByte(BUCK1writeBox.Text, 16)


            If ComboboxBuck1Phase.SelectedIndex = 0 Then

                TempBuck1Phase = BuckPhase1 And TempBuck1Phase
            ElseIf ComboboxBuck1Phase.SelectedIndex = 1 Then
                TempBuck1Phase = Buckphase2 Or TempBuck1Phase

            End If

            If TempBuck1Phase < 16 Then
                BUCK1writeBox.Text = "0" & Convert.ToString(TempBuck1Phase, 16)
            Else
                BUCK1writeBox.Text = Convert.ToString(TempBuck1Phase, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Phase bit for buck 2, edited in BUCK2writeBox.
    ''' </summary>
    Private Sub ComboBoxBuck2Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck2Phase.SelectedIndexChanged

        Dim TempBuck2Phase As Byte

        If Initing = False Then

            TempBuck2Phase = Convert.ToByte(BUCK2writeBox.Text, 16)


            If ComboBoxBuck2Phase.SelectedIndex = 0 Then

                TempBuck2Phase = BuckPhase1 And TempBuck2Phase
            ElseIf ComboBoxBuck2Phase.SelectedIndex = 1 Then
                TempBuck2Phase = Buckphase2 Or TempBuck2Phase

            End If

            If TempBuck2Phase < 16 Then
                BUCK2writeBox.Text = "0" & Convert.ToString(TempBuck2Phase, 16)
            Else
                BUCK2writeBox.Text = Convert.ToString(TempBuck2Phase, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Phase bit for buck 3, edited in BUCK3writeBox.
    ''' </summary>
    Private Sub ComboBoxBuck3Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck3Phase.SelectedIndexChanged

        Dim TempBuck3Phase As Byte

        If Initing = False Then

            TempBuck3Phase = Convert.ToByte(BUCK3writeBox.Text, 16)


            If ComboBoxBuck3Phase.SelectedIndex = 0 Then

                TempBuck3Phase = BuckPhase1 And TempBuck3Phase
            ElseIf ComboBoxBuck3Phase.SelectedIndex = 1 Then
                TempBuck3Phase = Buckphase2 Or TempBuck3Phase

            End If

            If TempBuck3Phase < 16 Then
                BUCK3writeBox.Text = "0" & Convert.ToString(TempBuck3Phase, 16)
            Else
                BUCK3writeBox.Text = Convert.ToString(TempBuck3Phase, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Phase bit for buck 4, edited in BUCK4writeBox.
    ''' </summary>
    Private Sub ComboBoxBuck4Phase_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxBuck4Phase.SelectedIndexChanged

        Dim TempBuck4Phase As Byte

        If Initing = False Then

            TempBuck4Phase = Convert.ToByte(BUCK4writeBox.Text, 16)


            If ComboBoxBuck4Phase.SelectedIndex = 0 Then

                TempBuck4Phase = BuckPhase1 And TempBuck4Phase
            ElseIf ComboBoxBuck4Phase.SelectedIndex = 1 Then
                TempBuck4Phase = Buckphase2 Or TempBuck4Phase

            End If

            If TempBuck4Phase < 16 Then
                BUCK4writeBox.Text = "0" & Convert.ToString(TempBuck4Phase, 16)
            Else
                BUCK4writeBox.Text = Convert.ToString(TempBuck4Phase, 16)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sets the dv/dt bit of BUCK1: index 0 clears it with dvdtSlowMask, and index 1 sets it with
    ''' dvdtFastMask. This handler uses the same Initing guard as the other combos.
    ''' </summary>
    Private Sub ComboBoxdvdtBuck1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxdvdtBuck1.SelectedIndexChanged
        Dim dvdtBuck1_Temp As Byte

        If Initing = False Then

            dvdtBuck1_Temp = Convert.ToByte(BUCK1writeBox.Text, 16)

            If ComboBoxdvdtBuck1.SelectedIndex = 0 Then

                dvdtBuck1_Temp = dvdtSlowMask And dvdtBuck1_Temp
            ElseIf ComboBoxdvdtBuck1.SelectedIndex = 1 Then
                dvdtBuck1_Temp = dvdtFastMask Or dvdtBuck1_Temp

            End If

            If dvdtBuck1_Temp < 16 Then
                BUCK1writeBox.Text = "0" & Convert.ToString(dvdtBuck1_Temp, 16)
            Else
                BUCK1writeBox.Text = Convert.ToString(dvdtBuck1_Temp, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' dv/dt bit for buck 2, edited in BUCK2writeBox.
    ''' </summary>
    Private Sub ComboBoxdvdtBuck2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxdvdtBuck2.SelectedIndexChanged
        Dim dvdtBuck2_Temp As Byte

        If Initing = False Then

            dvdtBuck2_Temp = Convert.ToByte(BUCK2writeBox.Text, 16)

            If ComboBoxdvdtBuck2.SelectedIndex = 0 Then

                dvdtBuck2_Temp = dvdtSlowMask And dvdtBuck2_Temp
            ElseIf ComboBoxdvdtBuck2.SelectedIndex = 1 Then
                dvdtBuck2_Temp = dvdtFastMask Or dvdtBuck2_Temp

            End If

            If dvdtBuck2_Temp < 16 Then
                BUCK2writeBox.Text = "0" & Convert.ToString(dvdtBuck2_Temp, 16)
            Else
                BUCK2writeBox.Text = Convert.ToString(dvdtBuck2_Temp, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' dv/dt bit for buck 3, edited in BUCK3writeBox.
    ''' </summary>
    Private Sub ComboBoxdvdtBuck3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxdvdtBuck3.SelectedIndexChanged
        Dim dvdtBuck3_Temp As Byte

        If Initing = False Then

            dvdtBuck3_Temp = Convert.ToByte(BUCK3writeBox.Text, 16)

            If ComboBoxdvdtBuck3.SelectedIndex = 0 Then

                dvdtBuck3_Temp = dvdtSlowMask And dvdtBuck3_Temp
            ElseIf ComboBoxdvdtBuck3.SelectedIndex = 1 Then
                dvdtBuck3_Temp = dvdtFastMask Or dvdtBuck3_Temp

            End If

            If dvdtBuck3_Temp < 16 Then
                BUCK3writeBox.Text = "0" & Convert.ToString(dvdtBuck3_Temp, 16)
            Else
                BUCK3writeBox.Text = Convert.ToString(dvdtBuck3_Temp, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' dv/dt bit for buck 4, edited in BUCK4writeBox.
    ''' </summary>
    Private Sub ComboBoxdvdtBuck4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxdvdtBuck4.SelectedIndexChanged
        Dim dvdtBuck4_Temp As Byte

        If Initing = False Then

            dvdtBuck4_Temp = Convert.ToByte(BUCK4writeBox.Text, 16)

            If ComboBoxdvdtBuck4.SelectedIndex = 0 Then

                dvdtBuck4_Temp = dvdtSlowMask And dvdtBuck4_Temp
            ElseIf ComboBoxdvdtBuck4.SelectedIndex = 1 Then
                dvdtBuck4_Temp = dvdtFastMask Or dvdtBuck4_Temp

            End If

            If dvdtBuck4_Temp < 16 Then
                BUCK4writeBox.Text = "0" & Convert.ToString(dvdtBuck4_Temp, 16)
            Else
                BUCK4writeBox.Text = Convert.ToString(dvdtBuck4_Temp, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the UV warning combo index into a three-bit field of CNTRLwriteBox. ComboOTWarning
    ''' shares the same box, but its field does not overlap this one.
    ''' </summary>
    Private Sub ComboUVWarning_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboUVWarning.SelectedIndexChanged

        Dim UVWarn_Temp As Byte

        If Initing = False Then

            UVWarn_Temp = Convert.ToByte(CNTRLwriteBox.Text, 16)

            ' &HE3 is 1110 0011 in binary, so this clears bits 2 to 4 and keeps the other five
            ' bits.
            UVWarn_Temp = UVWarn_Temp And &HE3

            ' The index is shifted into bits 2 to 4, and indexes 0 to 7 fit the field. For
            ' example, CNTRL ff And e3 gives e3; index 3 shifted left by 2 is 0c, so the box
            ' becomes ef.
            UVWarn_Temp = UVWarn_Temp Or (ComboUVWarning.SelectedIndex << 2)

            If UVWarn_Temp < 16 Then
                CNTRLwriteBox.Text = "0" & Convert.ToString(UVWarn_Temp, 16)
            Else
                CNTRLwriteBox.Text = Convert.ToString(UVWarn_Temp, 16)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Puts the OT warning combo index into bits 0 and 1 of CNTRLwriteBox and leaves the UV field
    ''' untouched.
    ''' </summary>
    Private Sub ComboOTWarning_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboOTWarning.SelectedIndexChanged


        Dim OTWarn_Temp As Byte

        If Initing = False Then

            OTWarn_Temp = Convert.ToByte(CNTRLwriteBox.Text, 16)

            ' &HFC clears only bits 0 and 1.
            OTWarn_Temp = OTWarn_Temp And &HFC

            ' The index goes straight into bits 0 and 1 with no shift, and indexes 0 to 3 fit the
            ' field. For example, 57 And fc gives 54, and index 2 makes it 56.
            OTWarn_Temp = OTWarn_Temp Or (ComboOTWarning.SelectedIndex)

            If OTWarn_Temp < 16 Then
                CNTRLwriteBox.Text = "0" & Convert.ToString(OTWarn_Temp, 16)
            Else
                CNTRLwriteBox.Text = Convert.ToString(OTWarn_Temp, 16)
            End If

        End If
    End Sub

End Class
