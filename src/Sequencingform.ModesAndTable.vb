' Drives the sequencing dialog for the device behind D3676: two toggle buttons move it between
' Normal, Direct and Sequence modes, a download button packs every row's sequencing settings into
' one table frame, and the Down combo boxes edit bit fields of the SQD1 and SQD2 hex write boxes.
' D3676.ModeTextBox holds the current mode as text and is the shared state the mode and download
' handlers check first. Direct and Sequence mode can each be entered only from Normal Mode, and
' the table can only be downloaded in Normal Mode. Every device command here is built as "sS", the
' address, "S" and command fields, closed by "pZ", then passed to D3676.DC590B.FTDIsend and
' followed by D3676.TestFTDIStatus(1). The CNTRL, SQD1 and SQD2 values live as two-digit hex text
' in D3676's write boxes, which these handlers read, mask and write back.
Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entering Direct Mode sets bits in the CNTRL write box and sends the mode switch. It then
    ''' sends one byte holding every rail whose button is already checked, and unlocks the dip
    ''' switch boxes and rail buttons. Leaving clears those CNTRL bits, sends a re-init frame, and
    ''' unchecks, disables and reddens all seven rail buttons. Setting Checked from inside this
    ''' handler raises CheckedChanged again, so the refusal path re-enters it with the button
    ''' unchecked.
    ''' </summary>
    Private Sub ButtonDirectMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ButtonDirectMode.CheckedChanged
        Dim CurrentlyOnString As String
        Dim Commandbyte As Byte

        If ButtonDirectMode.Checked = True Then
            If D3676.ModeTextBox.Text = "Normal Mode" Then
                D3676.ModeTextBox.Text = "Direct Mode"

                'enable SSEQM bit (CNTRL<5>)
                Commandbyte = Convert.ToByte(D3676.CNTRLwriteBox.Text, 16) Or DirectControl Or PWR_ONOnMask
                ' Keeps the box at two hex digits in lower case, as Convert.ToString writes them:
                ' 5 becomes "05", 0x25 stays "25".
                If Commandbyte < 16 Then
                    D3676.CNTRLwriteBox.Text = "0" + Convert.ToString(Commandbyte, 16)
                Else
                    D3676.CNTRLwriteBox.Text = Convert.ToString(Commandbyte, 16)
                End If

                D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICSetDirect & "pZ")
                D3676.TestFTDIStatus(1)

                'finds currently enabled rails then sends those to CONTROL register


                If ButtonB1.Checked = True Then
                    ' CurrentlyOn is only ORed into here and never cleared on this path, so any
                    ' bits it already held stay set; the leave branch below resets it to 0.
                    CurrentlyOn = CurrentlyOn Or B1On
                End If
                If ButtonB2.Checked = True Then
                    CurrentlyOn = CurrentlyOn Or B2On
                End If
                If ButtonB3.Checked = True Then
                    CurrentlyOn = CurrentlyOn Or B3On
                End If
                If ButtonB4.Checked = True Then
                    CurrentlyOn = CurrentlyOn Or B4On
                End If
                If ButtonLDO2.Checked = True Then
                    CurrentlyOn = CurrentlyOn Or LDO2On
                End If
                If ButtonLDO3.Checked = True Then
                    CurrentlyOn = CurrentlyOn Or LDO3On
                End If
                If ButtonLDO4.Checked = True Then
                    CurrentlyOn = CurrentlyOn Or LDO4On
                End If

                ' The PWR_ON mask is added whether or not any rail button is checked, so with no
                ' rails checked the byte holds only that mask.
                CurrentlyOn = CurrentlyOn Or PWR_ONOnMask
                If CurrentlyOn < 15 Then
                    CurrentlyOnString = "0" + Convert.ToString(CurrentlyOn, 16)
                Else
                    CurrentlyOnString = Convert.ToString(CurrentlyOn, 16)
                End If

                ' Sends the PICRegulatorsOnOff command with the rail mask as an extra hex field
                ' after it.
                D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
                D3676.TestFTDIStatus(1)

                ButtonDirectMode.BackColor = Color.Green
                ButtonDirectMode.Text = ("Direct Mode is enabled")

                ' All six dip switch boxes become usable and B1 is always enabled. Each other rail
                ' button is enabled only if its dip switch box is checked: box 1 gates B2, box 2
                ' gates B3, box 3 gates B4, and boxes 4 to 6 gate LDO2 to LDO4.
                dipswitchCheckBox1.Enabled = True
                dipswitchCheckBox2.Enabled = True
                dipswitchCheckBox3.Enabled = True
                dipswitchCheckBox4.Enabled = True
                dipswitchCheckBox5.Enabled = True
                dipswitchCheckBox6.Enabled = True
                ButtonB1.Enabled = True

                If (dipswitchCheckBox1.Checked = True) Then
                    ButtonB2.Enabled = True
                Else
                    ButtonB2.Enabled = False
                End If
                If (dipswitchCheckBox2.Checked = True) Then
                    ButtonB3.Enabled = True
                Else
                    ButtonB3.Enabled = False
                End If
                If (dipswitchCheckBox3.Checked = True) Then
                    ButtonB4.Enabled = True
                Else
                    ButtonB4.Enabled = False
                End If
                If (dipswitchCheckBox4.Checked = True) Then
                    ButtonLDO2.Enabled = True
                Else
                    ButtonLDO2.Enabled = False
                End If
                If (dipswitchCheckBox5.Checked = True) Then
                    ButtonLDO3.Enabled = True
                Else
                    ButtonLDO3.Enabled = False
                End If
                If (dipswitchCheckBox6.Checked = True) Then
                    ButtonLDO4.Enabled = True
                Else
                    ButtonLDO4.Enabled = False
                End If

            Else
                ' Setting Checked to False raises CheckedChanged again before the warning appears;
                ' that nested call lands in the ElseIf branch below.
                ButtonDirectMode.Checked = False
                MessageBox.Show("Must be in 'Normal Mode' to enable 'Direct Mode'", "Warning",
                                    MessageBoxButtons.OK)
            End If
        ElseIf D3676.ModeTextBox.Text <> "Sequence Mode" Then
            ' A refusal unchecks the button while sequence mode is on; then the mode stays as it is.
            D3676.ModeTextBox.Text = "Normal Mode"
            'disable SSEQM bit (CNTRL<5>)
            Commandbyte = (Convert.ToByte(D3676.CNTRLwriteBox.Text, 16) And PWR_ONOffMask And NoDirectControl)
            ' The AND with both clearing masks drops the PWR_ON and direct-control bits and keeps
            ' the rest of CNTRL; the result is padded to two hex digits as on entry.
            If Commandbyte < 16 Then
                D3676.CNTRLwriteBox.Text = "0" + Convert.ToString(Commandbyte, 16)
            Else
                D3676.CNTRLwriteBox.Text = Convert.ToString(Commandbyte, 16)
            End If

            ' Leaving Direct Mode sends the same PICReInit frame that ends Sequence Mode in the
            ' handler below.
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICReInit & "pZ")
            D3676.TestFTDIStatus(1)

            ButtonDirectMode.BackColor = Color.Red
            ButtonDirectMode.Text = ("Direct Mode is disabled")

            dipswitchCheckBox1.Enabled = False
            dipswitchCheckBox2.Enabled = False
            dipswitchCheckBox3.Enabled = False
            dipswitchCheckBox4.Enabled = False
            dipswitchCheckBox5.Enabled = False
            dipswitchCheckBox6.Enabled = False

            ' Every rail button is unchecked, disabled and set to red with its disabled label,
            ' whatever its dip switch box shows.
            ButtonB1.Checked = False
            ButtonB1.BackColor = Color.Red
            ButtonB1.Text = ("Buck 1 is disabled")
            ButtonB1.Enabled = False
            ButtonB2.Checked = False
            ButtonB2.BackColor = Color.Red
            ButtonB2.Text = ("Buck 2 is disabled")
            ButtonB2.Enabled = False
            ButtonB3.Checked = False
            ButtonB3.BackColor = Color.Red
            ButtonB3.Text = ("Buck 3 is disabled")
            ButtonB3.Enabled = False
            ButtonB4.Checked = False
            ButtonB4.BackColor = Color.Red
            ButtonB4.Text = ("Buck 4 is disabled")
            ButtonB4.Enabled = False

            ButtonLDO2.Checked = False
            ButtonLDO2.BackColor = Color.Red
            ButtonLDO2.Text = ("LDO2 is disabled")
            ButtonLDO2.Enabled = False
            ButtonLDO3.Checked = False
            ButtonLDO3.BackColor = Color.Red
            ButtonLDO3.Text = ("LDO3 is disabled")
            ButtonLDO3.Enabled = False
            ButtonLDO4.Checked = False
            ButtonLDO4.BackColor = Color.Red
            ButtonLDO4.Text = ("LDO4 is disabled")
            ButtonLDO4.Enabled = False

            ' Clears the shared rail mask, so the next entry into Direct Mode builds it from the
            ' checked buttons alone.
            CurrentlyOn = 0
        End If
    End Sub

    ''' <summary>
    ''' Sequence Mode can only be entered from Normal Mode. Entering stores in WriteAllmemory
    ''' whether D3676's auto update box was checked, unchecks that box, then sends PICSetSequence.
    ''' Leaving re-checks auto update only if entry had unchecked it, then sends PICReInit.
    ''' ModeTextBox is written after the send in both directions.
    ''' </summary>
    Private Sub ButtonSequenceMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ButtonSequenceMode.CheckedChanged
        If ButtonSequenceMode.Checked = True Then
            If D3676.ModeTextBox.Text = "Normal Mode" Then

                ' Both branches assign WriteAllmemory, so a True left from an earlier session
                ' cannot re-check the auto update box when this session ends.
                If D3676.checkAutoUpdateCommand.CheckState = CheckState.Checked Then
                    WriteAllmemory = True
                    D3676.checkAutoUpdateCommand.CheckState = CheckState.Unchecked
                Else
                    WriteAllmemory = False
                End If


                ' Unlike Direct Mode, entering Sequence Mode leaves the CNTRL write box untouched
                ' and sends only this one frame.
                D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICSetSequence & "pZ")
                D3676.TestFTDIStatus(1)
                ButtonSequenceMode.BackColor = Color.Green
                ButtonSequenceMode.Text = ("Sequence Mode is enabled")

                D3676.ModeTextBox.Text = "Sequence Mode"
            Else
                ' Here the warning is shown first and the button is unchecked afterwards, the
                ' reverse of the Direct Mode handler.
                MessageBox.Show("Must be in 'Normal Mode' to enable 'Sequence Mode'", "Warning",
                                    MessageBoxButtons.OK)
                ButtonSequenceMode.Checked = False
            End If
        ElseIf D3676.ModeTextBox.Text <> "Direct Mode" Then
            ' A refusal unchecks the button while direct mode is on; then the mode stays as it is.
            ' Auto update is turned back on only if entering sequence mode turned it off.
            If WriteAllmemory = True Then
                D3676.checkAutoUpdateCommand.CheckState = CheckState.Checked
            End If
            ' Same re-init frame that is used to leave Direct Mode.
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICReInit & "pZ")
            D3676.TestFTDIStatus(1)
            ButtonSequenceMode.BackColor = Color.Red
            ButtonSequenceMode.Text = ("Sequence Mode is disabled")

            D3676.ModeTextBox.Text = "Normal Mode"

        End If
    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        ' Ending the dialog through its DialogResult hides it, keeping the form instance and its
        ' settings for the next time it is shown, and gives the main window back.
        Me.DialogResult = DialogResult.OK
    End Sub
    ''' <summary>
    ''' Builds one load-table frame from the eight rows of the dialog (B1 to B4, LDO2 to LDO4, then
    ''' PWRON) and sends it, but only in Normal Mode. After a fixed "S00", each row adds three
    ''' fields in this order: control code, delay index, threshold byte. Each field is "S" plus two
    ''' upper-case hex digits, so the frame carries 25 bytes after the command before "pZ".
    ''' </summary>
    Private Sub DownloadTableButton_Click(sender As System.Object, e As System.EventArgs) Handles DownloadTableButton.Click
        Dim CtrlSetting As Byte = 0
        Dim DelayA As Byte = 0
        Dim TempResult As Integer
        Dim ThresholdValue As Byte = 0
        Dim TableFrame As String
        TableFrame = ""
        Dim AllControlNotWake As Boolean

        ' True when none of the seven rail input lists has index 1 selected, the choice the
        ' warning calls WAKE; PWRONInputComboBox is not part of this test.
        AllControlNotWake = Not (B1InputComboBox.SelectedIndex = 1 Or B2InputComboBox.SelectedIndex = 1 Or B3InputComboBox.SelectedIndex = 1 Or B4InputComboBox.SelectedIndex = 1 Or LDO2InputComboBox.SelectedIndex = 1 Or LDO3InputComboBox.SelectedIndex = 1 Or LDO4InputComboBox.SelectedIndex = 1)

        If D3676.ModeTextBox.Text = "Normal Mode" Then
            If AllControlNotWake = True Then
                ' The DialogResult is kept as a number: OK lets the download go on, Cancel ends
                ' the handler with nothing sent.
                TempResult = MessageBox.Show("No control inputs are 'WAKE'!" + System.Environment.NewLine + "Press OK to continue anyway", "Warning",
                                    MessageBoxButtons.OKCancel)
            Else
                ' 0 equals DialogResult.None, which the test below accepts, so no prompt means the
                ' download goes ahead.
                TempResult = 0
            End If

            If TempResult = 0 Or TempResult = DialogResult.OK Then
                ' Repeats the Leave handlers' '#' to '0' replacement, so every threshold text is
                ' cleaned right before CSng parses it below.
                B1ThresholdTextBox.Text = B1ThresholdTextBox.Text.Replace("#", "0")
                B2ThresholdTextBox.Text = B2ThresholdTextBox.Text.Replace("#", "0")
                B3ThresholdTextBox.Text = B3ThresholdTextBox.Text.Replace("#", "0")
                B4ThresholdTextBox.Text = B4ThresholdTextBox.Text.Replace("#", "0")
                LDO2ThresholdTextBox.Text = LDO2ThresholdTextBox.Text.Replace("#", "0")
                LDO3ThresholdTextBox.Text = LDO3ThresholdTextBox.Text.Replace("#", "0")
                LDO4ThresholdTextBox.Text = LDO4ThresholdTextBox.Text.Replace("#", "0")
                PWRONThresholdTextBox.Text = PWRONThresholdTextBox.Text.Replace("#", "0")


                ' S00 is a fixed byte placed after the load-table command, ahead of the first
                ' row's three fields.
                TableFrame = "sS" & D3676.WritePICAddr & "S" & D3676.PICLoadTable & "S00"

                ' The threshold text is scaled to a byte of 256 steps over 0 to 4.096 (2 x 2.048).
                ' For example, 1.024 gives 1.024 / 4.096 x 256 = 64 (0x40), and 2.048 gives 128.
                ' From 4.088 up the value rounds to 256, and any result outside 0 to 255 makes
                ' Convert.ToByte throw; non-numeric text makes CSng throw.
                ThresholdValue = Convert.ToByte(Math.Round(CSng(B1ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                ' SelectedIndex goes straight into a Byte, so a list with nothing selected (index
                ' -1) throws OverflowException here and for the delay below.
                CtrlSetting = B1InputComboBox.SelectedIndex
                DelayA = B1DelayComboBox.SelectedIndex
                ' Control code from the input index: index 0 keeps code 0 and halves the
                ' threshold, and index 1 becomes 9. Indices 2 to 4 pass through, and from 5 up
                ' each index is raised by one, so B1 never sends code 5.
                If B1InputComboBox.SelectedIndex = 0 Then
                    ' '/' is floating division and the result is rounded back into the Byte half
                    ' to even. So 64 gives 32, 65 gives 32.5 stored as 32, and 67 gives 33.5
                    ' stored as 34.
                    ThresholdValue = ThresholdValue / 2
                ElseIf B1InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                ElseIf B1InputComboBox.SelectedIndex > 4 Then
                    CtrlSetting += 1
                End If
                ' Each field is two upper-case hex digits: 9 becomes "09" and 64 becomes "40".
                ' With index 1, delay index 3 and threshold 1.024, B1 adds "S09S03S40".
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If


                ThresholdValue = Convert.ToByte(Math.Round(CSng(B2ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = B2InputComboBox.SelectedIndex
                DelayA = B2DelayComboBox.SelectedIndex
                ' Same mapping as B1 except the shift starts above index 5, so code 6 is the one
                ' B2 never sends.
                If B2InputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf B2InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                ElseIf B2InputComboBox.SelectedIndex > 5 Then
                    CtrlSetting += 1
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If


                ThresholdValue = Convert.ToByte(Math.Round(CSng(B3ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = B3InputComboBox.SelectedIndex
                DelayA = B3DelayComboBox.SelectedIndex
                ' The shift starts above index 6, so B3 never sends code 7.
                If B3InputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf B3InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                ElseIf B3InputComboBox.SelectedIndex > 6 Then
                    CtrlSetting += 1
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If

                ThresholdValue = Convert.ToByte(Math.Round(CSng(B4ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = B4InputComboBox.SelectedIndex
                DelayA = B4DelayComboBox.SelectedIndex
                ' B4 has no shifting branch: every index other than 0 and 1 is sent unchanged.
                If B4InputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf B4InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If

                ThresholdValue = Convert.ToByte(Math.Round(CSng(LDO2ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = LDO2InputComboBox.SelectedIndex
                DelayA = LDO2DelayComboBox.SelectedIndex
                ' The shift starts above index 1, so every index from 2 is raised by one and LDO2
                ' never sends code 2.
                If LDO2InputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf LDO2InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                ElseIf LDO2InputComboBox.SelectedIndex > 1 Then
                    CtrlSetting += 1
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If

                ThresholdValue = Convert.ToByte(Math.Round(CSng(LDO3ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = LDO3InputComboBox.SelectedIndex
                DelayA = LDO3DelayComboBox.SelectedIndex
                ' The shift starts above index 2, so LDO3 never sends code 3.
                If LDO3InputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf LDO3InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                ElseIf LDO3InputComboBox.SelectedIndex > 2 Then
                    CtrlSetting += 1
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If

                ThresholdValue = Convert.ToByte(Math.Round(CSng(LDO4ThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = LDO4InputComboBox.SelectedIndex
                DelayA = LDO4DelayComboBox.SelectedIndex
                ' The shift starts above index 3, so LDO4 never sends code 4.
                If LDO4InputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf LDO4InputComboBox.SelectedIndex = 1 Then
                    CtrlSetting = 9
                ElseIf LDO4InputComboBox.SelectedIndex > 3 Then
                    CtrlSetting += 1
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If

                ThresholdValue = Convert.ToByte(Math.Round(CSng(PWRONThresholdTextBox.Text) / (2.048 * 2) * 256, 0))
                CtrlSetting = PWRONInputComboBox.SelectedIndex
                DelayA = (PWRONDelayComboBox.SelectedIndex)
                ' PWRON has no mapping to 9: index 0 gives code 0 with a halved threshold, and
                ' every other index is raised by one. So index 1 becomes 2, and code 1 is never
                ' sent.
                If PWRONInputComboBox.SelectedIndex = 0 Then
                    ThresholdValue = ThresholdValue / 2
                ElseIf PWRONInputComboBox.SelectedIndex > 0 Then
                    CtrlSetting += 1
                End If
                If CtrlSetting < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(CtrlSetting, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(CtrlSetting, 16).ToUpper
                End If
                If DelayA < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(DelayA, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(DelayA, 16).ToUpper
                End If
                If ThresholdValue < 16 Then
                    TableFrame = TableFrame + "S" + "0" + Convert.ToString(ThresholdValue, 16).ToUpper
                Else
                    TableFrame = TableFrame + "S" + Convert.ToString(ThresholdValue, 16).ToUpper
                End If

                ' The frame reaches FTDIsend only if every conversion above succeeded, since an
                ' exception leaves the handler before the send.
                TableFrame = TableFrame + "pZ"

                D3676.DC590B.FTDIsend(TableFrame)
                D3676.TestFTDIStatus(1)
            End If
        Else
            MessageBox.Show("Must be in 'Normal Mode' to download a Sequence table", "Warning",
                                MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' When focus leaves a threshold box, every '#' in its text becomes '0', so the box shows the
    ''' text the download will parse; the seven Leave handlers below do the same for their own
    ''' boxes.
    ''' </summary>
    Private Sub B1ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles B1ThresholdTextBox.Leave
        B1ThresholdTextBox.Text = B1ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub B2ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles B2ThresholdTextBox.Leave
        B2ThresholdTextBox.Text = B2ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub B3ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles B3ThresholdTextBox.Leave
        B3ThresholdTextBox.Text = B3ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub B4ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles B4ThresholdTextBox.Leave
        B4ThresholdTextBox.Text = B4ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub LDO2ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles LDO2ThresholdTextBox.Leave
        LDO2ThresholdTextBox.Text = LDO2ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub LDO3ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles LDO3ThresholdTextBox.Leave
        LDO3ThresholdTextBox.Text = LDO3ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub LDO4ThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles LDO4ThresholdTextBox.Leave
        LDO4ThresholdTextBox.Text = LDO4ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub PWRONThresholdTextBox_Leave(sender As Object, e As System.EventArgs) Handles PWRONThresholdTextBox.Leave
        PWRONThresholdTextBox.Text = PWRONThresholdTextBox.Text.Replace("#", "0")
    End Sub

    ''' <summary>
    ''' Writes the Buck 1 index into bits 0-1 of the SQD1 write box: &amp;HFC clears those bits and
    ''' the index is ORed in. Only the text changes; nothing is sent to the device. For example,
    ''' "1b" with index 2 gives 0x18 Or 2 = 0x1A, written "1a". An index above 3 would reach into
    ''' the next field's bits.
    ''' </summary>
    Private Sub ComboBuck1Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBuck1Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD1writeBox.Text, 16)
        CommandByte = CommandByte And &HFC
        CommandByte = CommandByte Or ComboBuck1Down.SelectedIndex
        ' Padded to two lower-case hex digits like the CNTRL box; Convert.ToByte reads either case
        ' back.
        If CommandByte < 16 Then
            D3676.SQD1writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD1writeBox.Text = Convert.ToString(CommandByte, 16)
        End If
    End Sub
    ''' <summary>
    ''' Same edit on bits 2-3 of SQD1: &amp;HF3 clears them and the index is shifted left by 2. So
    ''' "1b" with index 1 gives 0x13 Or 4 = 0x17.
    ''' </summary>
    Private Sub ComboBuck2Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBuck2Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD1writeBox.Text, 16)
        CommandByte = CommandByte And &HF3
        CommandByte = CommandByte Or (ComboBuck2Down.SelectedIndex << 2)
        If CommandByte < 16 Then
            D3676.SQD1writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD1writeBox.Text = Convert.ToString(CommandByte, 16)
        End If
    End Sub
    ''' <summary>
    ''' Bits 4-5 of SQD1, cleared by &amp;HCF with the index shifted left by 4; index 3 adds 0x30.
    ''' </summary>
    Private Sub ComboBuck3Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBuck3Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD1writeBox.Text, 16)
        CommandByte = CommandByte And &HCF
        CommandByte = CommandByte Or (ComboBuck3Down.SelectedIndex << 4)
        If CommandByte < 16 Then
            D3676.SQD1writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD1writeBox.Text = Convert.ToString(CommandByte, 16)

        End If
    End Sub

    ''' <summary>
    ''' Bits 6-7 of SQD1, cleared by &amp;H3F with the index shifted left by 6; index 3 sets 0xC0,
    ''' and the four Buck fields together fill the byte.
    ''' </summary>
    Private Sub ComboBuck4Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBuck4Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD1writeBox.Text, 16)
        CommandByte = CommandByte And &H3F
        CommandByte = CommandByte Or (ComboBuck4Down.SelectedIndex << 6)
        If CommandByte < 16 Then
            D3676.SQD1writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD1writeBox.Text = Convert.ToString(CommandByte, 16)
        End If
    End Sub

    ''' <summary>
    ''' The same two-bit scheme on the SQD2 write box, with LDO2 in bits 0-1.
    ''' </summary>
    Private Sub ComboLDO2Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboLDO2Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD2writeBox.Text, 16)
        CommandByte = CommandByte And &HFC
        CommandByte = CommandByte Or ComboLDO2Down.SelectedIndex
        If CommandByte < 16 Then
            D3676.SQD2writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD2writeBox.Text = Convert.ToString(CommandByte, 16)
        End If
    End Sub
    ''' <summary>
    ''' LDO3 goes into bits 2-3 of SQD2, cleared by &amp;HF3 with the index shifted left by 2.
    ''' </summary>
    Private Sub ComboLDO3Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboLDO3Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD2writeBox.Text, 16)
        CommandByte = CommandByte And &HF3
        CommandByte = CommandByte Or (ComboLDO3Down.SelectedIndex << 2)
        If CommandByte < 16 Then
            D3676.SQD2writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD2writeBox.Text = Convert.ToString(CommandByte, 16)
        End If
    End Sub
    ''' <summary>
    ''' LDO4 goes into bits 4-5 of SQD2; no handler here writes bits 6-7 of SQD2, so they keep
    ''' whatever the box held.
    ''' </summary>
    Private Sub ComboLDO4Down_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboLDO4Down.SelectedIndexChanged
        Dim CommandByte As Byte
        CommandByte = Convert.ToByte(D3676.SQD2writeBox.Text, 16)
        CommandByte = CommandByte And &HCF
        CommandByte = CommandByte Or (ComboLDO4Down.SelectedIndex << 4)
        If CommandByte < 16 Then
            D3676.SQD2writeBox.Text = "0" + Convert.ToString(CommandByte, 16)
        Else
            D3676.SQD2writeBox.Text = Convert.ToString(CommandByte, 16)
        End If
    End Sub

End Class
