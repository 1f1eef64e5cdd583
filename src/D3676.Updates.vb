' Keeps the hex register text boxes of this form, its voltage and mode controls, and the device in
' step. The write boxes hold the state: updateknobs decodes their hex text into slider positions,
' option buttons and combo selections, and each slider's _Change method encodes a DAC code back
' into its DVB box. Each write box's TextChanged handler sends that one register through DC590B,
' but only when auto command update is checked and Initing is false. Timer1 refreshes measured
' values, copies them into Sequencing3676 while it is visible, and can run status readback and
' command update on each tick. The register texts, resistor values and option states are
' serialized with BinaryFormatter to a data file, either on demand or when the form closes.
#Region "Imports"

Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

#End Region

Partial Public Class D3676
    Inherits System.Windows.Forms.Form

#Region "Updating parts of the form"

    ''' <summary>
    ''' Decodes the hex text of the DVB, BUCK and CNTRL write boxes into the form's controls. Every
    ''' Convert.ToByte call throws if a box holds text that is not a hex byte, so the boxes must
    ''' already hold valid values. Each _Change call rewrites its DVB box, which can raise
    ''' TextChanged. With auto command update on and Initing false, that sends the register again.
    ''' </summary>
    Private Sub updateknobs()

        'Buck1
        Buck1NormDACslider.value = 31 - (Convert.ToByte(DVB1AwriteBox.Text, 16) And DACCodeMask)
        ' Assigning Value raises no Scroll event, so _Change is called directly. It turns the
        ' position back into code 31 - value, refreshes the Vref and set-point boxes, and rewrites
        ' DVB1A with its upper bits kept. With a five-bit DACCodeMask, register "2a" has code 10
        ' and puts the slider at 21.
        Buck1NormDACslider_Change(Buck1NormDACslider.value)
        Buck1STBYDACslider.value = 31 - (Convert.ToByte(DVB1BwriteBox.Text, 16) And DACCodeMask)
        Buck1STBYDACslider_Change(Buck1STBYDACslider.value)
        ' Under Option Strict Off a nonzero And result counts as True, so this tests bit &H20 of
        ' DVB1A without any comparison.
        If Convert.ToByte(DVB1AwriteBox.Text, 16) And &H20 Then
            OptBuck1Stby.Checked = True
        End If
        ' Each of the three combo boxes mirrors one BUCK1 bit. Phase and dv/dt use index 1 when
        ' their bit is set.
        If Convert.ToByte(BUCK1writeBox.Text, 16) And &H8 Then
            ComboboxBuck1Phase.SelectedIndex = 1
        Else
            ComboboxBuck1Phase.SelectedIndex = 0
        End If
        ' The frequency bit works the other way from the others: a set &H4 selects index 0 and a
        ' clear bit selects index 1.
        If Convert.ToByte(BUCK1writeBox.Text, 16) And &H4 Then
            ComboBoxBuck1Freq.SelectedIndex = 0
        Else
            ComboBoxBuck1Freq.SelectedIndex = 1
        End If

        If Convert.ToByte(BUCK1writeBox.Text, 16) And 1 Then
            ComboBoxdvdtBuck1.SelectedIndex = 1
        Else
            ComboBoxdvdtBuck1.SelectedIndex = 0
        End If
        ' The two mode bits in &H60 map to three options. Any set &H40 gives forced, so &H40 and
        ' &H60 both do; &H20 alone gives burst; neither gives skip. For example, "45" shows
        ' forced, "25" shows burst and "05" shows skip.
        If Convert.ToByte(BUCK1writeBox.Text, 16) And &H60 Then
            If Convert.ToByte(BUCK1writeBox.Text, 16) And &H40 Then
                optBuck1Forced.Checked = True
            Else
                optBuck1Burst.Checked = True
            End If
        Else
            optBuck1skip.Checked = True
        End If

        'Buck2
        Buck2NormDACslider.value = 31 - (Convert.ToByte(DVB2AwriteBox.Text, 16) And DACCodeMask)
        ' Buck2 repeats the Buck1 decoding on DVB2A, DVB2B and BUCK2, with the same bit positions
        ' and the same inverted frequency bit.
        Buck2NormDACslider_Change(Buck2NormDACslider.value)
        Buck2STBYDACslider.value = 31 - (Convert.ToByte(DVB2BwriteBox.Text, 16) And DACCodeMask)
        Buck2STBYDACslider_Change(Buck2STBYDACslider.value)
        If Convert.ToByte(DVB2AwriteBox.Text, 16) And &H20 Then
            OptBuck2Stby.Checked = True
        End If
        If Convert.ToByte(BUCK2writeBox.Text, 16) And &H8 Then
            ComboBoxBuck2Phase.SelectedIndex = 1
        Else
            ComboBoxBuck2Phase.SelectedIndex = 0
        End If
        If Convert.ToByte(BUCK2writeBox.Text, 16) And &H4 Then
            ComboBoxBuck2Freq.SelectedIndex = 0
        Else
            ComboBoxBuck2Freq.SelectedIndex = 1
        End If

        If Convert.ToByte(BUCK2writeBox.Text, 16) And 1 Then
            ComboBoxdvdtBuck2.SelectedIndex = 1
        Else
            ComboBoxdvdtBuck2.SelectedIndex = 0
        End If
        ' Same three-way mode decode as Buck1: &H40 outranks &H20.
        If Convert.ToByte(BUCK2writeBox.Text, 16) And &H60 Then
            If Convert.ToByte(BUCK2writeBox.Text, 16) And &H40 Then
                optBuck2Forced.Checked = True
            Else
                optBuck2Burst.Checked = True
            End If
        Else
            optBuck2Skip.Checked = True
        End If

        'Buck3
        Buck3NormDACslider.value = 31 - (Convert.ToByte(DVB3AwriteBox.Text, 16) And DACCodeMask)
        ' Buck3 follows the same pattern, and its sliders use Vout3Mult when their _Change methods
        ' compute the set point.
        Buck3NormDACslider_Change(Buck3NormDACslider.value)
        Buck3STBYDACslider.value = 31 - (Convert.ToByte(DVB3BwriteBox.Text, 16) And DACCodeMask)
        Buck3STBYDACslider_Change(Buck3STBYDACslider.value)
        If Convert.ToByte(DVB3AwriteBox.Text, 16) And &H20 Then
            OptBuck3Stby.Checked = True
        End If
        If Convert.ToByte(BUCK3writeBox.Text, 16) And &H8 Then
            ComboBoxBuck3Phase.SelectedIndex = 1
        Else
            ComboBoxBuck3Phase.SelectedIndex = 0
        End If
        If Convert.ToByte(BUCK3writeBox.Text, 16) And &H4 Then
            ComboBoxBuck3Freq.SelectedIndex = 0
        Else
            ComboBoxBuck3Freq.SelectedIndex = 1
        End If

        If Convert.ToByte(BUCK3writeBox.Text, 16) And 1 Then
            ComboBoxdvdtBuck3.SelectedIndex = 1
        Else
            ComboBoxdvdtBuck3.SelectedIndex = 0
        End If
        If Convert.ToByte(BUCK3writeBox.Text, 16) And &H60 Then
            If Convert.ToByte(BUCK3writeBox.Text, 16) And &H40 Then
                optBuck3Forced.Checked = True
            Else
                optBuck3Burst.Checked = True
            End If
        Else
            optBuck3Skip.Checked = True
        End If

        'Buck4
        Buck4NormDACslider.value = 31 - (Convert.ToByte(DVB4AwriteBox.Text, 16) And DACCodeMask)
        ' Buck4 follows the same pattern on DVB4A, DVB4B and BUCK4.
        Buck4NormDACslider_Change(Buck4NormDACslider.value)
        Buck4STBYDACslider.value = 31 - (Convert.ToByte(DVB4BwriteBox.Text, 16) And DACCodeMask)
        Buck4STBYDACslider_Change(Buck4STBYDACslider.value)
        If Convert.ToByte(DVB4AwriteBox.Text, 16) And &H20 Then
            OptBuck4Stby.Checked = True
        End If
        If Convert.ToByte(BUCK4writeBox.Text, 16) And &H8 Then
            ComboBoxBuck4Phase.SelectedIndex = 1
        Else
            ComboBoxBuck4Phase.SelectedIndex = 0
        End If
        If Convert.ToByte(BUCK4writeBox.Text, 16) And &H4 Then
            ComboBoxBuck4Freq.SelectedIndex = 0
        Else
            ComboBoxBuck4Freq.SelectedIndex = 1
        End If

        If Convert.ToByte(BUCK4writeBox.Text, 16) And 1 Then
            ComboBoxdvdtBuck4.SelectedIndex = 1
        Else
            ComboBoxdvdtBuck4.SelectedIndex = 0
        End If
        If Convert.ToByte(BUCK4writeBox.Text, 16) And &H60 Then
            If Convert.ToByte(BUCK4writeBox.Text, 16) And &H40 Then
                optBuck4Forced.Checked = True
            Else
                optBuck4Burst.Checked = True
            End If
        Else
            optBuck4Skip.Checked = True
        End If

        ' Bits 0-1 of CNTRL index the OT warning list. Bits 2-4 (mask 28, &H1C), shifted down by
        ' two, index the UV list. The lists need at least 4 and 8 entries, or SelectedIndex throws
        ' for some values. For example, "1d" (29) gives OT index 1 and UV index 7.
        ComboOTWarning.SelectedIndex = Convert.ToByte(CNTRLwriteBox.Text, 16) And 3
        ComboUVWarning.SelectedIndex = (Convert.ToByte(CNTRLwriteBox.Text, 16) And 28) >> 2

    End Sub

#End Region

#Region "Auto Update Status and Commands"

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' While DC590B reports busy the tick does nothing. The timer stays enabled, so the work is
        ' tried again on the next tick.
        If DC590B.FTDIbusy Then Exit Sub
        ' Stopping the timer here means no new tick starts its own hardware exchange while this
        ' one runs. It is re-enabled at the end.
        Timer1.Enabled = False
        UpdateMeasuredValues()
        ' The sequencing form gets values only while visible. Its direct and table fields both
        ' receive the same text, copied from this form's actual-value boxes after
        ' UpdateMeasuredValues runs.
        If Sequencing3676.Visible Then
            Sequencing3676.B1DirectActual.Text = Buck1ActualBox.Text
            Sequencing3676.B1TableActualTextBox.Text = Buck1ActualBox.Text
            Sequencing3676.B2DirectActual.Text = Buck2ActualBox.Text
            Sequencing3676.B2TableActualTextBox.Text = Buck2ActualBox.Text
            Sequencing3676.B3DirectActual.Text = Buck3ActualBox.Text
            Sequencing3676.B3TableActualTextBox.Text = Buck3ActualBox.Text
            Sequencing3676.B4DirectActual.Text = Buck4ActualBox.Text
            Sequencing3676.B4TableActualTextBox.Text = Buck4ActualBox.Text

            Sequencing3676.LDO2DirectActual.Text = LDO2ActualBox.Text
            Sequencing3676.LDO2TableActualTextBox.Text = LDO2ActualBox.Text
            Sequencing3676.LDO3DirectActual.Text = LDO3ActualBox.Text
            Sequencing3676.LDO3TableActualTextBox.Text = LDO3ActualBox.Text
            Sequencing3676.LDO4DirectActual.Text = LDO4ActualBox.Text
            Sequencing3676.LDO4TableActualTextBox.Text = LDO4ActualBox.Text


        End If
        ' Readback and command update go through their click handlers with a fresh EventArgs, so a
        ' tick does the same work as pressing those buttons.
        If checkAutoUpdateStatus.Checked Then
            commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
        End If
        If checkAutoUpdateCommand.Checked Then

            commandUpdatecommand_Click(commandUpdatecommand, New System.EventArgs())
        End If
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Turns polling on and off. The manual readback button is disabled while Timer1 does readback,
    ''' and enabled again when polling stops.
    ''' </summary>
    Private Sub checkAutoUpdateStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles checkAutoUpdateStatus.Click
        If checkAutoUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked Then
            checkAutoUpdateStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
            checkAutoUpdateStatus.Text = "Auto Readback Enabled"
            commandStatusReadback.Enabled = False
            InterruptFlag.Text = "Auto Update Enabled"
            InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
            Timer1.Enabled = True
            ' One readback runs at once, so status appears without waiting for the first tick.
            commandStatusReadback_Click(commandStatusReadback, New System.EventArgs())
        Else
            checkAutoUpdateStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            checkAutoUpdateStatus.Text = "Auto Readback Disabled"
            commandStatusReadback.Enabled = True
            InterruptFlag.Text = "Auto Update Disabled"
            InterruptFlag.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            ' Stopping the timer also stops the tick's periodic command update, even if
            ' checkAutoUpdateCommand stays checked. Edits to write boxes still send through their
            ' TextChanged handlers.
            Timer1.Enabled = False
        End If
    End Sub


#End Region

#Region "Slider Scroll and Text Changes"
    'Buck1
    Private Sub Buck1NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck1NormDACslider.Scroll
        ' Only EndScroll is acted on, so dragging the thumb computes and sends nothing until it is
        ' released. NewValue is passed because it holds the final position.
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck1NormDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    ''' <summary>
    ''' Converts a slider position into a DAC code, shows the reference and the output set point,
    ''' and merges the code into DVB1A. Example: position 21 gives code 10, Vref = 10 * DACstep +
    ''' DACminV, and the set point is Vout1Mult times Vref / 1000, rounded to three decimals.
    ''' </summary>
    Private Sub Buck1NormDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        ' Under Option Strict Off the number is stored as text and parsed back by CSng on the next
        ' line, so both conversions follow the current culture's number format.
        Buck1NORMVrefBox.Text = DACcode * DACstep + DACminV
        Buck1NORMSetBox.Text = Math.Round(ResistorValues3676.Vout1Mult * (CSng(Buck1NORMVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        ' And binds tighter than Or, so this is (code And DACCodeMask) Or (register And
        ' DACClearMask). The upper three bits, including the standby bit, are kept. For example,
        ' register "25" with code 10 gives &H20 Or &H0A = &H2A, shown as "2a".
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB1AwriteBox.Text, 16) And DACClearMask
        ' Values below 16 get a leading zero so the box always holds two hex digits: code 10 with
        ' clear upper bits becomes "0a", not "a".
        If RegisterValue < 16 Then
            DVB1AwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB1AwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If

    End Sub

    Private Sub Buck1STBYDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck1STBYDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck1STBYDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    ''' <summary>
    ''' Same conversion as the normal-level slider, but for the standby level in DVB1B, whose upper
    ''' bits are kept the same way.
    ''' </summary>
    Private Sub Buck1STBYDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck1STBYVrefBox.Text = DACcode * DACstep + DACminV
        Buck1STBYSetBox.Text = Math.Round(ResistorValues3676.Vout1Mult * (CSng(Buck1STBYVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB1BwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB1BwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB1BwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If

    End Sub

    'Buck2
    Private Sub Buck2NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck2NormDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck2NormDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    ''' <summary>
    ''' Matches Buck1's version except that it uses Vout2Mult and writes DVB2A.
    ''' </summary>
    Private Sub Buck2NormDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck2NORMVrefBox.Text = DACcode * DACstep + DACminV
        Buck2NORMSetBox.Text = Math.Round(ResistorValues3676.Vout2Mult * (CSng(Buck2NORMVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB2AwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB2AwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB2AwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If

    End Sub

    Private Sub Buck2StbyDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck2STBYDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck2STBYDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    Private Sub Buck2STBYDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck2STBYVrefBox.Text = DACcode * DACstep + DACminV
        Buck2STBYSetBox.Text = Math.Round(ResistorValues3676.Vout2Mult * (CSng(Buck2STBYVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB2BwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB2BwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB2BwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If

    End Sub

    'Buck3
    Private Sub Buck3NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck3NormDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck3NormDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    ''' <summary>
    ''' Buck3's pair of _Change methods differs from the others only in Vout3Mult and the DVB3A or
    ''' DVB3B box they write.
    ''' </summary>
    Private Sub Buck3NormDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck3NORMVrefBox.Text = DACcode * DACstep + DACminV
        Buck3NORMSetBox.Text = Math.Round(ResistorValues3676.Vout3Mult * (CSng(Buck3NORMVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB3AwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB3AwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB3AwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If
    End Sub

    Private Sub Buck3StbyDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck3STBYDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck3STBYDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    Private Sub Buck3STBYDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck3STBYVrefBox.Text = DACcode * DACstep + DACminV
        Buck3STBYSetBox.Text = Math.Round(ResistorValues3676.Vout3Mult * (CSng(Buck3STBYVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB3BwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB3BwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB3BwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If
    End Sub
    'Buck4
    Private Sub Buck4NormDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck4NormDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck4NormDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    Private Sub Buck4NormDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck4NORMVrefBox.Text = DACcode * DACstep + DACminV
        Buck4NORMSetBox.Text = Math.Round(ResistorValues3676.Vout4Mult * (CSng(Buck4NORMVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB4AwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB4AwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB4AwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If
    End Sub

    Private Sub Buck4STBYDACslider_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Buck4STBYDACslider.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Buck4STBYDACslider_Change(eventArgs.NewValue)
        End If
    End Sub
    ''' <summary>
    ''' The last standby slider handler, writing DVB4B with Vout4Mult.
    ''' </summary>
    Private Sub Buck4STBYDACslider_Change(ByVal value As Integer)
        Dim DACcode As Integer
        DACcode = 31 - value
        Buck4STBYVrefBox.Text = DACcode * DACstep + DACminV
        Buck4STBYSetBox.Text = Math.Round(ResistorValues3676.Vout4Mult * (CSng(Buck4STBYVrefBox.Text) / 1000), _
                                          3)
        Dim RegisterValue As Byte
        RegisterValue = DACcode And DACCodeMask Or Convert.ToByte(DVB4BwriteBox.Text, 16) And DACClearMask
        If RegisterValue < 16 Then
            DVB4BwriteBox.Text = "0" & Convert.ToString(RegisterValue, 16)
        Else
            DVB4BwriteBox.Text = Convert.ToString(RegisterValue, 16)
        End If
    End Sub

    ''' <summary>
    ''' Every write box's TextChanged handler sends its register only when auto command update is
    ''' checked and Initing is false. Boxes filled while Initing is set, or with auto update off,
    ''' change without writing the device.
    ''' </summary>
    Private Sub BUCK1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BUCK1writeBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendBUCK1()
        End If
    End Sub

    ''' <summary>
    ''' Builds one DC590B command string from the write address, the register constant and the box
    ''' text. The text is sent unchanged.
    ''' </summary>
    Private Sub SendBUCK1()
        ' The chip's write address is followed by the register address, and the box text is the
        ' data. Convert.ToString produces lowercase hex here.
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK1 & "S" & BUCK1writeBox.Text & "pZ")
        ' Unlike the other Send methods, this one ends the whole application with End when
        ' TestFTDIStatus(1) returns anything other than 1.
        If TestFTDIStatus(1) <> 1 Then End
    End Sub

    Private Sub BUCK2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BUCK2writeBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendBUCK2()
        End If
    End Sub
    Private Sub SendBUCK2()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK2 & "S" & BUCK2writeBox.Text & "pZ")
        ' The status is checked after the write, but its return value is not acted on here.
        TestFTDIStatus(1)
    End Sub

    Private Sub BUCK3writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BUCK3writeBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendBUCK3()
        End If
    End Sub
    Private Sub SendBUCK3()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK3 & "S" & BUCK3writeBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub BUCK4writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BUCK4writeBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendBUCK4()
        End If
    End Sub
    Private Sub SendBUCK4()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676BUCK4 & "S" & BUCK4writeBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    ''' <summary>
    ''' The LDO, sequencing, control, DVB, mask and USER registers follow the same guarded send as
    ''' the BUCK registers, each with its own register constant.
    ''' </summary>
    Private Sub LDOAwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LDOAwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendLDOA()
        End If
    End Sub
    Private Sub SendLDOA()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676LDOA & "S" & LDOAwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub
    Private Sub LDOBwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LDOBwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendLDOB()
        End If
    End Sub
    Private Sub SendLDOB()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676LDOB & "S" & LDOBwriteBox.Text & "pZ")
        TestFTDIStatus(1)

    End Sub

    Private Sub SQD1writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SQD1writeBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendSQD1()
        End If
    End Sub
    Private Sub SendSQD1()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676SQD1 & "S" & SQD1writeBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub SQD2writeBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SQD2writeBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendSQD2()
        End If
    End Sub
    Private Sub SendSQD2()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676SQD2 & "S" & SQD2writeBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub CNTRLwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CNTRLwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendCNTRL()
        End If
    End Sub
    Private Sub SendCNTRL()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676CNTRL & "S" & CNTRLwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    ''' <summary>
    ''' The slider _Change methods also rewrite DVB boxes, so with auto command update on, releasing
    ''' a Buck1 normal slider sends DVB1A at once.
    ''' </summary>
    Private Sub DVB1AwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB1AwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB1A()
        End If
    End Sub
    Private Sub SendDVB1A()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB1A & "S" & DVB1AwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub
    Private Sub DVB1BwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB1BwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB1B()
        End If
    End Sub
    ''' <summary>
    ''' Carries the standby code merged by Buck1STBYDACslider_Change.
    ''' </summary>
    Private Sub SendDVB1B()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB1B & "S" & DVB1BwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub DVB2AwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB2AwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB2A()
        End If
    End Sub
    Private Sub SendDVB2A()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB2A & "S" & DVB2AwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub
    Private Sub DVB2BwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB2BwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB2B()
        End If
    End Sub
    Private Sub SendDVB2B()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB2B & "S" & DVB2BwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub DVB3AwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB3AwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB3A()
        End If
    End Sub
    Private Sub SendDVB3A()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB3A & "S" & DVB3AwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub
    Private Sub DVB3BwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB3BwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB3B()
        End If
    End Sub
    Private Sub SendDVB3B()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB3B & "S" & DVB3BwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub DVB4AwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB4AwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB4A()
        End If
    End Sub
    Private Sub SendDVB4A()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB4A & "S" & DVB4AwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub
    Private Sub DVB4BwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DVB4BwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendDVB4B()
        End If
    End Sub
    Private Sub SendDVB4B()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676DVB4B & "S" & DVB4BwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    ''' <summary>
    ''' Mask registers are sent the same way, as the hex text in their boxes.
    ''' </summary>
    Private Sub MSKIRQwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSKIRQwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendMSKIRQ()
        End If
    End Sub
    Private Sub SendMSKIRQ()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676MSKIRQ & "S" & MSKIRQwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub MSKPGwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSKPGwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendMSKPG()
        End If
    End Sub
    Private Sub SendMSKPG()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676MSKPG & "S" & MSKPGwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub

    Private Sub USERwriteBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles USERwriteBox.TextChanged
        If checkAutoUpdateCommand.Checked And Not Initing Then
            SendUSER()
        End If
    End Sub
    Private Sub SendUSER()
        DC590B.FTDIsend("sS" & Write3676Addr & "S" & Reg3676USER & "S" & USERwriteBox.Text & "pZ")
        TestFTDIStatus(1)
    End Sub
#End Region

#Region "FileIO"
    ''' <summary>
    ''' Gathers the register box text, resistor values and four option states into one
    ''' LTC3676PersistentData and serializes it to LTC3676Data.dat. The path is relative, so it
    ''' resolves against the process's current directory.
    ''' </summary>
    Private Sub CommandStoreCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandStoreCurrent.Click

        Dim s As Stream
        Dim MyPersistentData As LTC3676PersistentData = New LTC3676PersistentData
        s = New FileStream("LTC3676Data.dat", FileMode.OpenOrCreate)
        ' BinaryFormatter writes the type identity along with the fields, so reading the file back
        ' needs a compatible LTC3676PersistentData type.
        Dim formatter As BinaryFormatter = New BinaryFormatter

        ' Register values are stored as their hex text, not parsed, so whatever each box holds is
        ' what gets written.
        MyPersistentData.BUCK1regval = BUCK1writeBox.Text
        MyPersistentData.BUCK2regval = BUCK2writeBox.Text
        MyPersistentData.BUCK3regval = BUCK3writeBox.Text
        MyPersistentData.BUCK4regval = BUCK4writeBox.Text
        MyPersistentData.LDOAregval = LDOAwriteBox.Text
        MyPersistentData.LDOBregval = LDOBwriteBox.Text
        MyPersistentData.SQD1regval = SQD1writeBox.Text
        MyPersistentData.SQD2regval = SQD2writeBox.Text
        MyPersistentData.CNTRLregval = CNTRLwriteBox.Text
        MyPersistentData.DVB1Aregval = DVB1AwriteBox.Text
        MyPersistentData.DVB1Bregval = DVB1BwriteBox.Text
        MyPersistentData.DVB2Aregval = DVB2AwriteBox.Text
        MyPersistentData.DVB2Bregval = DVB2BwriteBox.Text
        MyPersistentData.DVB3Aregval = DVB3AwriteBox.Text
        MyPersistentData.DVB3Bregval = DVB3BwriteBox.Text
        MyPersistentData.DVB4Aregval = DVB4AwriteBox.Text
        MyPersistentData.DVB4Bregval = DVB4BwriteBox.Text
        MyPersistentData.MSKIRQregval = MSKIRQwriteBox.Text
        MyPersistentData.MSKPGregval = MSKPGwriteBox.Text
        MyPersistentData.USERregval = USERwriteBox.Text


        ' ResistorValues3676 receives the same object before Serialize, so anything it sets on it
        ' is included in the file.
        ResistorValues3676.StoreCurrentResistorValues(MyPersistentData)
        MyPersistentData.UpdateCommand = checkAutoUpdateCommand.Checked
        MyPersistentData.UpdateStatus = checkAutoUpdateStatus.Checked
        ' OptShutdownStoreCurrent is also the option D3676_FormClosed checks before calling this
        ' method.
        MyPersistentData.ShutdownSave = OptShutdownStoreCurrent.Checked
        MyPersistentData.SaveConfig = OptStartupLoadStored.Checked

        ' Serialize writes the whole object graph into the stream, and closing it right after
        ' flushes the data and releases the file.
        formatter.Serialize(s, MyPersistentData)
        s.Close()

    End Sub

    ''' <summary>
    ''' Saves first if that option is checked, then closes only the helper forms whose Created is
    ''' True.
    ''' </summary>
    Private Sub D3676_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If OptShutdownStoreCurrent.Checked = True Then CommandStoreCurrent_Click(CommandStoreCurrent, New System.EventArgs())
        If ResistorValues3676.Created Then ResistorValues3676.Close()
        If Sequencing3676.Created Then Sequencing3676.Close()
        If AdvancedSettings3676.Created Then AdvancedSettings3676.Close()
        ' The timer is stopped before FTDIclose so no later tick reaches DC590B after the link is
        ' closed.
        Timer1.Enabled = False
        DC590B.FTDIclose()
    End Sub

#End Region

End Class
