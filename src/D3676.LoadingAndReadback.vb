Partial Class D3676
    Inherits System.Windows.Forms.Form
#Region "Loading, Readback and Dialogs"
    ''' <summary>
    ''' Resets every write box to its Reg3676*Def default and the resistor network to its defaults,
    ''' then recomputes the multipliers and LDO set-points. The order matters because each
    ''' multiplier reads the resistor values just loaded, and each set-point reads a multiplier. It
    ''' ends by writing all registers to the board, clearing the interrupt, reading back and calling
    ''' updateknobs.
    ''' </summary>
    Private Sub commandLoadDefaults_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandLoadDefaults.Click
        BUCK1writeBox.Text = Reg3676BUCK1Def
        BUCK2writeBox.Text = Reg3676BUCK2Def
        BUCK3writeBox.Text = Reg3676BUCK3Def
        BUCK4writeBox.Text = Reg3676BUCK4Def
        LDOAwriteBox.Text = Reg3676LDOADef
        LDOBwriteBox.Text = Reg3676LDOBDef
        SQD1writeBox.Text = Reg3676SQD1Def
        SQD2writeBox.Text = Reg3676SQD2Def
        CNTRLwriteBox.Text = Reg3676CNTRLDef
        DVB1AwriteBox.Text = Reg3676DVB1ADef
        DVB1BwriteBox.Text = Reg3676DVB1BDef
        DVB2AwriteBox.Text = Reg3676DVB2ADef
        DVB2BwriteBox.Text = Reg3676DVB2BDef
        DVB3AwriteBox.Text = Reg3676DVB3ADef
        DVB3BwriteBox.Text = Reg3676DVB3BDef
        DVB4AwriteBox.Text = Reg3676DVB4ADef
        DVB4BwriteBox.Text = Reg3676DVB4BDef
        MSKIRQwriteBox.Text = Reg3676MSKIRQDef
        MSKPGwriteBox.Text = Reg3676MSKPGDef
        USERwriteBox.Text = Reg3676USERDef

        ResistorValues3676.LoadDefaultResistorValues()

        'set configuration
        checkAutoUpdateCommand.CheckState = System.Windows.Forms.CheckState.Checked
        ' With auto update on, the manual Update and Readback buttons are disabled. Their handlers
        ' are still invoked directly below, because a direct method call does not depend on a
        ' button's Enabled state.
        commandUpdatecommand.Enabled = False
        checkAutoUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        commandStatusReadback.Enabled = False

        OptStartupLoadStored.Checked = False
        OptStartupLoadDefault.Checked = True
        OptShutdownStoreCurrent.Checked = False
        OptShutdownStoreNone.Checked = True

        ' Each multiplier is the divider ratio Rup / Rlo + 1. For example, Rup 200 and Rlo 100
        ' give 3.
        ResistorValues3676.Vout1Mult = (ResistorValues3676.RupB1 / ResistorValues3676.RloB1) + 1
        ResistorValues3676.Vout2Mult = (ResistorValues3676.RupB2 / ResistorValues3676.RloB2) + 1
        ResistorValues3676.Vout3Mult = (ResistorValues3676.RupB3 / ResistorValues3676.RloB3) + 1
        ResistorValues3676.Vout4Mult = (ResistorValues3676.RupB4 / ResistorValues3676.RloB4) + 1

        ' Only three LDO multipliers are computed: Vout5Mult and Vout6Mult use the LDO1 and LDO2
        ' resistors, and Vout7Mult uses the LDO4 pair. LDO3 gets a fixed text instead.
        ResistorValues3676.Vout5Mult = (ResistorValues3676.RupLDO1 / ResistorValues3676.RloLDO1) + 1
        ResistorValues3676.Vout6Mult = (ResistorValues3676.RupLDO2 / ResistorValues3676.RloLDO2) + 1
        ResistorValues3676.Vout7Mult = (ResistorValues3676.RupLDO4 / ResistorValues3676.RloLDO4) + 1

        ' Each set-point is the multiplier times the Vref box number divided by 1000, rounded to
        ' three places. A multiplier of 2.25 with a Vref box of "800" gives 1800 / 1000 = 1.8,
        ' shown as "1.8" because CStr drops trailing zeros. CSng throws if the Vref box text is
        ' not numeric.
        LDO1SetBox.Text = CStr(System.Math.Round((ResistorValues3676.Vout5Mult * CSng(LDO1VrefBox.Text)) / 1000, 3))
        LDO2SetBox.Text = CStr(System.Math.Round((ResistorValues3676.Vout6Mult * CSng(LDO2VrefBox.Text)) / 1000, 3))
        LDO3SetBox.Text = "1.800" ' fixed value
        LDO4SetBox.Text = CStr(System.Math.Round((ResistorValues3676.Vout7Mult * CSng(LDO4VrefBox.Text)) / 1000, 3))

        ' Registers are written before the interrupt is cleared and the readback runs, so the read
        ' boxes and parsed flags reflect the values just sent. updateknobs is called last.
        commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
        comClearInterrupt_Click(comClearInterrupt, New System.EventArgs())

        commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())

        updateknobs()

    End Sub

    ''' <summary>
    ''' Runs the same sequence as commandLoadDefaults_Click, but every write box, the resistor
    ''' values and the option check boxes come from the LTC3676PersistentData object deserialized
    ''' from LTC3676Data.dat, a path resolved against the current directory. If the file is missing,
    ''' only a warning is shown and no box, register or option changes.
    ''' </summary>
    Private Sub commandLoadStored_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandLoadStored.Click

        If System.IO.File.Exists("LTC3676Data.dat") Then

            Dim Data As LTC3676PersistentData
            ' The Using block closes the stream before any register is sent. A corrupt or
            ' incompatible file makes Deserialize or the CType cast throw before any box is
            ' changed.
            Using BinaryStream As System.IO.Stream = New System.IO.FileStream("LTC3676Data.dat", IO.FileMode.Open)

                Dim BinaryParser As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

                Data = CType(BinaryParser.Deserialize(BinaryStream), LTC3676PersistentData)

                BinaryStream.Close()
            End Using

            BUCK1writeBox.Text = Data.BUCK1regval
            BUCK2writeBox.Text = Data.BUCK2regval
            BUCK3writeBox.Text = Data.BUCK3regval
            BUCK4writeBox.Text = Data.BUCK4regval
            LDOAwriteBox.Text = Data.LDOAregval
            LDOBwriteBox.Text = Data.LDOBregval
            SQD1writeBox.Text = Data.SQD1regval
            SQD2writeBox.Text = Data.SQD2regval
            CNTRLwriteBox.Text = Data.CNTRLregval
            DVB1AwriteBox.Text = Data.DVB1Aregval
            DVB1BwriteBox.Text = Data.DVB1Bregval
            DVB2AwriteBox.Text = Data.DVB2Aregval
            DVB2BwriteBox.Text = Data.DVB2Bregval
            DVB3AwriteBox.Text = Data.DVB3Aregval
            DVB3BwriteBox.Text = Data.DVB3Bregval
            DVB4AwriteBox.Text = Data.DVB4Aregval
            DVB4BwriteBox.Text = Data.DVB4Bregval
            MSKIRQwriteBox.Text = Data.MSKIRQregval
            MSKPGwriteBox.Text = Data.MSKPGregval
            USERwriteBox.Text = Data.USERregval

            ' Resistor values are restored before the multipliers below are recomputed from them.
            ResistorValues3676.LoadStoredResistorValues(Data)

            'set configuration
            OptStartupLoadStored.Checked = Data.SaveConfig

            checkAutoUpdateStatus.Checked = Data.UpdateStatus
            checkAutoUpdateCommand.Checked = Data.UpdateCommand
            OptShutdownStoreCurrent.Checked = Data.ShutdownSave

            ResistorValues3676.Vout1Mult = (ResistorValues3676.RupB1 / ResistorValues3676.RloB1) + 1
            ResistorValues3676.Vout2Mult = (ResistorValues3676.RupB2 / ResistorValues3676.RloB2) + 1
            ResistorValues3676.Vout3Mult = (ResistorValues3676.RupB3 / ResistorValues3676.RloB3) + 1
            ResistorValues3676.Vout4Mult = (ResistorValues3676.RupB4 / ResistorValues3676.RloB4) + 1

            ResistorValues3676.Vout5Mult = (ResistorValues3676.RupLDO1 / ResistorValues3676.RloLDO1) + 1
            ResistorValues3676.Vout6Mult = (ResistorValues3676.RupLDO2 / ResistorValues3676.RloLDO2) + 1
            ResistorValues3676.Vout7Mult = (ResistorValues3676.RupLDO4 / ResistorValues3676.RloLDO4) + 1

            LDO1SetBox.Text = CStr(System.Math.Round((ResistorValues3676.Vout5Mult * CSng(LDO1VrefBox.Text)) / 1000, 3))
            LDO2SetBox.Text = CStr(System.Math.Round((ResistorValues3676.Vout6Mult * CSng(LDO2VrefBox.Text)) / 1000, 3))
            LDO3SetBox.Text = "1.800" ' fixed value
            LDO4SetBox.Text = CStr(System.Math.Round((ResistorValues3676.Vout7Mult * CSng(LDO4VrefBox.Text)) / 1000, 3))

            ' When checkAutoUpdateStatus is unchecked, commandUpdatecommand_Click already runs a
            ' readback itself. The explicit call below makes sure the status boxes are refreshed
            ' in either case.
            commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
            comClearInterrupt_Click(comClearInterrupt, New System.EventArgs())

            commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())

            updateknobs()
        Else 'or else if file not found

            MessageBox.Show("Data file could not be found." & Environment.NewLine & "Data was not changed.", "Warning", MessageBoxButtons.OK)

        End If

    End Sub

    ''' <summary>
    ''' ReadAllRegisters must run first, because the three Parse methods convert the hex text it
    ''' puts in IRQSTATBox, PGSTATLBox and PGSTATRTBox, and Convert.ToByte throws on empty or
    ''' non-hex text.
    ''' </summary>
    Private Sub commandStatusReadback_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandStatusReadback.Click

        ReadAllRegisters()
        ParseIRQSTAT()
        ParsePGSTATL()
        ParsePGSTATRT()

        PollIRQB()

    End Sub

    ''' <summary>
    ''' Requests measurement bytes through WritePICAddr and ReadPICAddr and receives 22 hex
    ''' characters, which make eleven bytes. Offset 0 is VIN, offsets 2 to 8 are LDO1 to LDO4, and
    ''' offsets 10 to 16 are Buck1 to Buck4. The two bytes at offsets 18 and 20 are used only while
    ''' the sequencing dialog is visible.
    ''' </summary>
    Private Sub UpdateMeasuredValues()

        DC590B.FTDIsend("sS" & WritePICAddr & "S" & PICReadVoltage & "sS" & ReadPICAddr & "QQQQQQQQQQRp")

        DC590B.FTDIreceive(22)

        ' Only the first reply character is checked. "X" and "N" each show a message and end the
        ' program, so nothing after this branch runs for those replies.
        If DC590B.strReadBuffer.Substring(0, 1) = "X" Then ' if "X" is received from the dongle

            MessageBox.Show("Communications with LTC3676 target board lost", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End ' communications were lost, unexpectedly, to the target board.

        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "N" Then

            Dim strMissedRead As String = "LTC3676 is not ACKing I2C transactions"
            strMissedRead = strMissedRead & vbCrLf
            strMissedRead = strMissedRead & vbCrLf
            strMissedRead = strMissedRead & "Please ensure DC1976A-A and Linduino are powered before connecting ribbon cable to J1"

            MessageBox.Show(strMissedRead, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End

        Else

            ' convert counts to voltage and update measured Vout boxes.
            VinActualBox.Text = CStr(System.Math.Round((CInt(Convert.ToByte(DC590B.strReadBuffer.Substring(0, 2), 16) * 2) / 256) * 4.096, 2))
            ' Each count is scaled by 4.096 / 256, so 0x80 reads 2.048 and shows 2.05. The VIN
            ' byte above is doubled first, so 0x80 there shows 4.1, and 0xFF tops out at 8.16.
            LDO1ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(2, 2), 16) / 256) * 4.096, 2))
            LDO2ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(4, 2), 16) / 256) * 4.096, 2))
            LDO3ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(6, 2), 16) / 256) * 4.096, 2))
            LDO4ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(8, 2), 16) / 256) * 4.096, 2))
            Buck1ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(10, 2), 16) / 256) * 4.096, 2))
            Buck2ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(12, 2), 16) / 256) * 4.096, 2))
            Buck3ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(14, 2), 16) / 256) * 4.096, 2))
            Buck4ActualBox.Text = CStr(System.Math.Round((Convert.ToByte(DC590B.strReadBuffer.Substring(16, 2), 16) / 256) * 4.096, 2))

            ' The last two bytes matter only to the sequencing dialog, so they are ignored while
            ' it is hidden.
            If Sequencing3676.Visible = True Then

                ' Only the exact text "FF" counts as on; any other byte shows Off.
                If DC590B.strReadBuffer.Substring(18, 2) = "FF" Then
                    Sequencing3676.PWRONTableActualTextBox.Text = "On"
                Else
                    Sequencing3676.PWRONTableActualTextBox.Text = "Off"

                End If

                ' If the board reports "01" in the last byte while the main form still says
                ' Sequence Mode, the mode box and the dialog's toggle are both set back to the
                ' normal-mode state. This keeps them in step with the board.
                If DC590B.strReadBuffer.Substring(20, 2) = "01" And ModeTextBox.Text = "Sequence Mode" Then ' backup check to see if sequence mode is completed.

                    ModeTextBox.Text = "Normal Mode"
                    Sequencing3676.ButtonSequenceMode.Checked = False
                    Sequencing3676.ButtonSequenceMode.BackColor = System.Drawing.Color.Red
                    Sequencing3676.ButtonSequenceMode.Text = "Sequence Mode is disabled"

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Decodes IRQSTATBox bit by bit: a set bit turns its indicator red with an IRQ message, and a
    ''' clear bit turns it green. Bits 6 down to 0 drive OT shutdown, OT warning, UV shutdown, UV
    ''' warning, PGOOD timeout, hard reset and pushbutton, and bit 7 is not shown. For "24" (36 = 32
    ''' + 4), only OT warning and PGOOD timeout go red.
    ''' </summary>
    Private Sub ParseIRQSTAT()

        Dim Flags As Byte

        Flags = Convert.ToByte(IRQSTATBox.Text, 16)

        If (Flags And 64) <> 0 Then
            checkIRQOTShutdown.Text = "OT Shutdown IRQ!"
            checkIRQOTShutdown.BackColor = System.Drawing.Color.Red

        Else
            checkIRQOTShutdown.Text = "No OT Shutdown IRQ"
            checkIRQOTShutdown.BackColor = System.Drawing.Color.LightGreen

        End If

        If (Flags And 32) <> 0 Then
            CheckIRQOTWarning.Text = "OT Warning IRQ!"
            CheckIRQOTWarning.BackColor = System.Drawing.Color.Red

        Else
            CheckIRQOTWarning.Text = "No OT Warning IRQ"
            CheckIRQOTWarning.BackColor = System.Drawing.Color.LightGreen

        End If

        If (Flags And 16) <> 0 Then
            CheckIRQUVShutdown.Text = "UV Shutdown IRQ!"
            CheckIRQUVShutdown.BackColor = System.Drawing.Color.Red

        Else
            CheckIRQUVShutdown.Text = "No UV Shutdown IRQ"
            CheckIRQUVShutdown.BackColor = System.Drawing.Color.LightGreen

        End If

        If (Flags And 8) <> 0 Then
            CheckIRQUVWarning.Text = "UV Warning IRQ!"
            CheckIRQUVWarning.BackColor = System.Drawing.Color.Red

        Else
            CheckIRQUVWarning.Text = "No UV Warning IRQ"
            CheckIRQUVWarning.BackColor = System.Drawing.Color.LightGreen

        End If

        If (Flags And 4) <> 0 Then
            checkIRQPGOODTimeout.Text = "PGOOD Timeout IRQ!"
            checkIRQPGOODTimeout.BackColor = System.Drawing.Color.Red

        Else
            checkIRQPGOODTimeout.Text = "No PGOOD Timeout IRQ"
            checkIRQPGOODTimeout.BackColor = System.Drawing.Color.LightGreen

        End If

        If (Flags And 2) <> 0 Then
            CheckIRQHardReset.Text = "Hard Reset IRQ!"
            CheckIRQHardReset.BackColor = System.Drawing.Color.Red

        Else
            CheckIRQHardReset.Text = "No Hard Reset IRQ"
            CheckIRQHardReset.BackColor = System.Drawing.Color.LightGreen

        End If

        If (Flags And 1) <> 0 Then
            checkIRQPushbutton.Text = "Pushbutton IRQ!"
            checkIRQPushbutton.BackColor = System.Drawing.Color.Red

        Else
            checkIRQPushbutton.Text = "No Pushbutton IRQ"
            checkIRQPushbutton.BackColor = System.Drawing.Color.LightGreen

        End If

    End Sub

    ''' <summary>
    ''' The polarity is the reverse of ParseIRQSTAT: a set bit shows that output as good (green),
    ''' and a clear bit flags a fault (red). Bits 7 to 4 are LDO4 to LDO1 and bits 3 to 0 are Buck4
    ''' to Buck1, so "FE" marks only Buck1 as faulted.
    ''' </summary>
    Private Sub ParsePGSTATL()

        Dim Flags As Byte

        Flags = Convert.ToByte(PGSTATLBox.Text, 16)

        If (Flags And 128) <> 0 Then
            CheckPGSTATLLDO4.Text = "No LDO4 PG fault"
            CheckPGSTATLLDO4.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLLDO4.Text = "LDO4 PG fault!"
            CheckPGSTATLLDO4.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 64) <> 0 Then
            CheckPGSTATLLDO3.Text = "No LDO3 PG fault"
            CheckPGSTATLLDO3.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLLDO3.Text = "LDO3 PG fault!"
            CheckPGSTATLLDO3.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 32) <> 0 Then
            CheckPGSTATLLDO2.Text = "No LDO2 PG fault"
            CheckPGSTATLLDO2.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLLDO2.Text = "LDO2 PG fault!"
            CheckPGSTATLLDO2.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 16) <> 0 Then
            CheckPGSTATLLDO1.Text = "No LDO1 PG fault"
            CheckPGSTATLLDO1.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLLDO1.Text = "LDO1 PG fault!"
            CheckPGSTATLLDO1.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 8) <> 0 Then
            CheckPGSTATLBuck4.Text = "No Buck4 PG fault"
            CheckPGSTATLBuck4.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLBuck4.Text = "Buck4 PG fault!"
            CheckPGSTATLBuck4.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 4) <> 0 Then
            CheckPGSTATLBuck3.Text = "No Buck3 PG fault"
            CheckPGSTATLBuck3.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLBuck3.Text = "Buck3 PG fault!"
            CheckPGSTATLBuck3.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 2) <> 0 Then
            CheckPGSTATLBuck2.Text = "No Buck2 PG fault"
            CheckPGSTATLBuck2.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLBuck2.Text = "Buck2 PG fault!"
            CheckPGSTATLBuck2.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 1) <> 0 Then
            CheckPGSTATLBuck1.Text = "No Buck1 PG fault"
            CheckPGSTATLBuck1.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATLBuck1.Text = "Buck1 PG fault!"
            CheckPGSTATLBuck1.BackColor = System.Drawing.Color.Red

        End If

    End Sub

    ''' <summary>
    ''' Uses the same bit layout and polarity as ParsePGSTATL, but reads PGSTATRTBox and drives the
    ''' CheckPGSTATRT indicators.
    ''' </summary>
    Private Sub ParsePGSTATRT()

        Dim Flags As Byte

        Flags = Convert.ToByte(PGSTATRTBox.Text, 16)

        If (Flags And 128) <> 0 Then
            CheckPGSTATRTLDO4.Text = "No LDO4 PG fault"
            CheckPGSTATRTLDO4.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTLDO4.Text = "LDO4 PG fault!"
            CheckPGSTATRTLDO4.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 64) <> 0 Then
            CheckPGSTATRTLDO3.Text = "No LDO3 PG fault"
            CheckPGSTATRTLDO3.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTLDO3.Text = "LDO3 PG fault!"
            CheckPGSTATRTLDO3.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 32) <> 0 Then
            CheckPGSTATRTLDO2.Text = "No LDO2 PG fault"
            CheckPGSTATRTLDO2.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTLDO2.Text = "LDO2 PG fault!"
            CheckPGSTATRTLDO2.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 16) <> 0 Then
            CheckPGSTATRTLDO1.Text = "No LDO1 PG fault"
            CheckPGSTATRTLDO1.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTLDO1.Text = "LDO1 PG fault!"
            CheckPGSTATRTLDO1.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 8) <> 0 Then
            CheckPGSTATRTBuck4.Text = "No Buck4 PG fault"
            CheckPGSTATRTBuck4.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTBuck4.Text = "Buck4 PG fault!"
            CheckPGSTATRTBuck4.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 4) <> 0 Then
            CheckPGSTATRTBuck3.Text = "No Buck3 PG fault"
            CheckPGSTATRTBuck3.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTBuck3.Text = "Buck3 PG fault!"
            CheckPGSTATRTBuck3.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 2) <> 0 Then
            CheckPGSTATRTBuck2.Text = "No Buck2 PG fault"
            CheckPGSTATRTBuck2.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTBuck2.Text = "Buck2 PG fault!"
            CheckPGSTATRTBuck2.BackColor = System.Drawing.Color.Red

        End If

        If (Flags And 1) <> 0 Then
            CheckPGSTATRTBuck1.Text = "No Buck1 PG fault"
            CheckPGSTATRTBuck1.BackColor = System.Drawing.Color.LightGreen

        Else
            CheckPGSTATRTBuck1.Text = "Buck1 PG fault!"
            CheckPGSTATRTBuck1.BackColor = System.Drawing.Color.Red

        End If

    End Sub

    ''' <summary>
    ''' Hands a fixed web address to the Windows shell's open verb so the default browser shows a
    ''' search page. The return value of ShellExecuteA is not checked.
    ''' </summary>
    Private Sub cmdQSView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQSView.Click
        FTDIinterface.ShellExecuteA(0, "open", "http://www.vendor.example/search/searchResults.do?siteSearch=Search&siteCriteria=LTC3676", "0", "0", 1)
    End Sub

    Private Sub CommandAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandAdvanced.Click
        AdvancedSettings3676.ShowDialog()
    End Sub

    Private Sub CommandResistorNetwork_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandResistorNetwork.Click
        ' ResistorValues3676 also holds the Rup and Rlo values and the Vout multipliers that the
        ' load methods read and write.
        ResistorValues3676.ShowDialog()
    End Sub

    Private Sub CommandSequencing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandSequencing.Click
        ' ShowDialog is modal, so this handler returns only after the dialog closes.
        ' Sequencing3676 is the same object whose combos D3676_Load initialized, so those
        ' selections carry over.
        Sequencing3676.ShowDialog()
    End Sub

    ''' <summary>
    ''' Chains 23 register reads and collects every reply with a single FTDIreceive of 46
    ''' characters, two hex characters per register in send order. Register n, counting from 0,
    ''' lands at offset 2n, so DVB3A, the fourteenth read, is at 26. Adding or reordering a read
    ''' means changing the receive length and every offset below.
    ''' </summary>
    Private Sub ReadAllRegisters()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK1 & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK2 & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK3 & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK4 & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676LDOA & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676LDOB & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676SQD1 & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676SQD2 & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676CNTRL & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB1A & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB1B & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB2A & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB2B & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB3A & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB3B & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB4A & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB4B & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676MSKIRQ & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676MSKPG & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676USER & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676IRQSTAT & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676PGSTATL & "sS" & Read3676Addr & "Q")
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676PGSTATRT & "sS" & Read3676Addr & "Rp")

        DC590B.FTDIreceive(46)

        If DC590B.strReadBuffer.Substring(0, 1) = "X" Then ' if "X" is received from the dongle

            MessageBox.Show("Communications with LTC3676 target board lost", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End ' communications were lost, unexpectedly, to the target board.

        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "N" Then

            Dim strMissedRead As String = "LTC3676 is not ACKing I2C transactions"
            strMissedRead = strMissedRead & vbCrLf
            strMissedRead = strMissedRead & vbCrLf
            strMissedRead = strMissedRead & "Please ensure DC1976A-A and Linduino are powered before connecting ribbon cable to J1"

            MessageBox.Show(strMissedRead, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End

        Else


            BUCK1readBox.Text = DC590B.strReadBuffer.Substring(0, 2)
            BUCK2readBox.Text = DC590B.strReadBuffer.Substring(2, 2)
            BUCK3readBox.Text = DC590B.strReadBuffer.Substring(4, 2)
            BUCK4readBox.Text = DC590B.strReadBuffer.Substring(6, 2)
            LDOAreadBox.Text = DC590B.strReadBuffer.Substring(8, 2)
            LDOBreadBox.Text = DC590B.strReadBuffer.Substring(10, 2)
            SQD1readBox.Text = DC590B.strReadBuffer.Substring(12, 2)
            SQD2readBox.Text = DC590B.strReadBuffer.Substring(14, 2)
            CNTRLreadBox.Text = DC590B.strReadBuffer.Substring(16, 2)
            ' DVB values are masked with DACCodeMask and re-formatted with Convert.ToString(...,
            ' 16), which gives lowercase hex with no leading zero. A masked value of &H05
            ' therefore shows "5", while the other boxes keep the raw two characters.
            DVB1AreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(18, 2), 16) And DACCodeMask, 16)
            DVB1BreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(20, 2), 16) And DACCodeMask, 16)
            DVB2AreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(22, 2), 16) And DACCodeMask, 16)
            DVB2BreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(24, 2), 16) And DACCodeMask, 16)
            DVB3AreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(26, 2), 16) And DACCodeMask, 16)
            DVB3BreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(28, 2), 16) And DACCodeMask, 16)
            DVB4AreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(30, 2), 16) And DACCodeMask, 16)
            DVB4BreadBox.Text = Convert.ToString(Convert.ToByte(DC590B.strReadBuffer.Substring(32, 2), 16) And DACCodeMask, 16)
            MSKIRQreadBox.Text = DC590B.strReadBuffer.Substring(34, 2)
            MSKPGreadBox.Text = DC590B.strReadBuffer.Substring(36, 2)
            USERreadBox.Text = DC590B.strReadBuffer.Substring(38, 2)

            ' These three boxes are the inputs that ParseIRQSTAT, ParsePGSTATL and ParsePGSTATRT
            ' decode.
            IRQSTATBox.Text = DC590B.strReadBuffer.Substring(40, 2)
            PGSTATLBox.Text = DC590B.strReadBuffer.Substring(42, 2)
            PGSTATRTBox.Text = DC590B.strReadBuffer.Substring(44, 2)

        End If
    End Sub

    ''' <summary>
    ''' Receives size characters into a cleared buffer and returns size on a good reply. Otherwise
    ''' it shows a message and returns a negative code: -4 if the read failed, -3 for too few
    ''' characters, -2 if the reply starts with "X", -1 if it starts with "N". A reply that passes
    ''' these checks but does not end in a line feed falls through and returns 0. CByte throws for a
    ''' size above 255.
    ''' </summary>
    Public Function TestFTDIStatus(ByVal size As Integer) As Integer
        DC590B.strReadBuffer = ""
        If DC590B.FTDIreceive(CByte(size)) = "Read failed" Then
            MessageBox.Show("LTC3676 GUI: DC590 board not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TestFTDIStatus = -4
            Exit Function
        ElseIf DC590B.strReadBuffer.Length < size Then
            MessageBox.Show("Received insufficient bytes from target board!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TestFTDIStatus = -3
            Exit Function
        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "X" Then ' if "X" (hex 0x58 or 88d) is received from the dongle
            MessageBox.Show("Communications with LTC3676 target board lost", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TestFTDIStatus = -2
            Exit Function
        ElseIf DC590B.strReadBuffer.Substring(0, 1) = "N" Then
            Dim strMissedRead As String = "LTC3676 is not ACKing I2C transactions"
            strMissedRead = strMissedRead & vbCrLf
            strMissedRead = strMissedRead & vbCrLf
            strMissedRead = strMissedRead & "Please ensure DC1976A-A and Linduino are powered before connecting ribbon cable to J1"
            MessageBox.Show(strMissedRead, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            TestFTDIStatus = -1
            Exit Function
        ElseIf DC590B.strReadBuffer.Substring(size - 1, 1) = vbLf Then
            TestFTDIStatus = size
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Writes every register from its write box in a fixed order, BUCK1 first and USER last. It
    ''' follows with a readback only when auto status update is unchecked.
    ''' </summary>
    Private Sub commandUpdatecommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles commandUpdatecommand.Click

        SendBUCK1()
        SendBUCK2()
        SendBUCK3()
        SendBUCK4()
        SendLDOA()
        SendLDOB()
        SendSQD1()
        SendSQD2()
        SendCNTRL()
        SendDVB1A()
        SendDVB1B()
        SendDVB2A()
        SendDVB2B()
        SendDVB3A()
        SendDVB3B()
        SendDVB4A()
        SendDVB4B()
        SendMSKIRQ()
        SendMSKPG()
        SendUSER()
        If checkAutoUpdateStatus.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
        End If
    End Sub

#End Region
End Class
