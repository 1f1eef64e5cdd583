' Drives the on/off state of four buck and three LDO rails from a sequencing window, working
' against values and text boxes held on the D3676 form. When first displayed, the form copies the
' rails' actual readings from D3676. It also decides which rail buttons can be used from the
' dip-switch boxes and the direct-mode button, paints each rail button, and decodes the
' sequence-down combos from the hex in D3676's SQD1 and SQD2 write boxes. After that, each
' dip-switch handler gates one rail button. Each rail button handler updates the shared
' CurrentlyOn bit set and sets or clears that rail's enable bit in the matching D3676 write box.
' Unless auto-update is checked, it then sends the new on/off value through DC590B.
Partial Class Sequencingform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Direct and Table boxes only display actual readings copied from D3676; nothing in these
    ''' handlers reads them back.
    ''' </summary>
    Public WithEvents LDO4DirectActual As System.Windows.Forms.TextBox
    Public WithEvents LDO3DirectActual As System.Windows.Forms.TextBox
    Public WithEvents LDO2DirectActual As System.Windows.Forms.TextBox
    Public WithEvents B4DirectActual As System.Windows.Forms.TextBox
    Public WithEvents B3DirectActual As System.Windows.Forms.TextBox
    Public WithEvents B2DirectActual As System.Windows.Forms.TextBox
    Public WithEvents B1DirectActual As System.Windows.Forms.TextBox
    Public WithEvents LDO4TableActualTextBox As System.Windows.Forms.TextBox
    Public WithEvents LDO3TableActualTextBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2TableActualTextBox As System.Windows.Forms.TextBox
    Public WithEvents B4TableActualTextBox As System.Windows.Forms.TextBox
    Public WithEvents B3TableActualTextBox As System.Windows.Forms.TextBox
    Public WithEvents B2TableActualTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs when the form is first displayed, so button and combo states are built from whatever
    ''' the check boxes and D3676 boxes hold at that moment.
    ''' </summary>
    Private Sub Sequencingform_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        B1DirectActual.Text = D3676.Buck1ActualBox.Text
        B2DirectActual.Text = D3676.Buck2ActualBox.Text
        B3DirectActual.Text = D3676.Buck3ActualBox.Text
        B4DirectActual.Text = D3676.Buck4ActualBox.Text
        LDO2DirectActual.Text = D3676.LDO2ActualBox.Text
        LDO3DirectActual.Text = D3676.LDO3ActualBox.Text
        LDO4DirectActual.Text = D3676.LDO4ActualBox.Text
        'next step is to enable / disable the buttons if the dip switches are on and the direct control is on
        If (dipswitchCheckBox1.Checked And ButtonDirectMode.Checked) = True Then
            ButtonB2.Enabled = True
        Else
            ButtonB2.Enabled = False
        End If
        If (dipswitchCheckBox2.Checked And ButtonDirectMode.Checked) = True Then
            ButtonB3.Enabled = True
        Else
            ButtonB3.Enabled = False
        End If
        If (dipswitchCheckBox3.Checked And ButtonDirectMode.Checked) = True Then
            ButtonB4.Enabled = True
        Else
            ButtonB4.Enabled = False
        End If

        If (dipswitchCheckBox4.Checked And ButtonDirectMode.Checked) = True Then
            ButtonLDO2.Enabled = True
        Else
            ButtonLDO2.Enabled = False
        End If
        If (dipswitchCheckBox5.Checked And ButtonDirectMode.Checked) = True Then
            ButtonLDO3.Enabled = True
        Else
            ButtonLDO3.Enabled = False
        End If
        If (dipswitchCheckBox6.Checked And ButtonDirectMode.Checked) = True Then
            ButtonLDO4.Enabled = True
        Else
            ButtonLDO4.Enabled = False
        End If
        'next step is to set the buttons if they are checked and to set up the turn off text
        If ButtonB1.Checked = True Then
            ButtonB1.BackColor = Color.Green
            ButtonB1.Text = "Buck 1 is enabled"
        Else
            ButtonB1.BackColor = Color.Red
            ButtonB1.Text = "Buck 1 is disabled"
        End If
        If ButtonB2.Checked = True Then
            ButtonB2.BackColor = Color.Green
            ButtonB2.Text = "Buck 2 is enabled"
        Else
            ButtonB2.BackColor = Color.Red
            ButtonB2.Text = "Buck 2 is disabled"
        End If
        If ButtonB3.Checked = True Then
            ButtonB3.BackColor = Color.Green
            ButtonB3.Text = "Buck 3 is enabled"
        Else
            ButtonB3.BackColor = Color.Red
            ButtonB3.Text = "Buck 3 is disabled"
        End If
        If ButtonB4.Checked = True Then
            ButtonB4.BackColor = Color.Green
            ButtonB4.Text = "Buck4 is enabled"
        Else
            ButtonB4.BackColor = Color.Red
            ButtonB4.Text = "Buck4 is disabled"
        End If
        If ButtonLDO2.Checked = True Then
            ButtonLDO2.BackColor = Color.Green
            ButtonLDO2.Text = "LDO2 is enabled"
        Else
            ButtonLDO2.BackColor = Color.Red
            ButtonLDO2.Text = "LDO2 1 is disabled"
        End If
        If ButtonLDO3.Checked = True Then
            ButtonLDO3.BackColor = Color.Green
            ButtonLDO3.Text = "LDO3 is enabled"
        Else
            ButtonLDO3.BackColor = Color.Red
            ButtonLDO3.Text = "LDO3 is disabled"
        End If
        If ButtonLDO4.Checked = True Then
            ButtonLDO4.BackColor = Color.Green
            ButtonLDO4.Text = "LDO4 is enabled"
        Else
            ButtonLDO4.BackColor = Color.Red
            ButtonLDO4.Text = "LDO4 is disabled"
        End If

        'last step is to set the enabled on / off where direct mode isn't active
        If ButtonDirectMode.Checked = True Then
            dipswitchCheckBox1.Enabled = True
            dipswitchCheckBox2.Enabled = True
            dipswitchCheckBox3.Enabled = True
            dipswitchCheckBox4.Enabled = True
            dipswitchCheckBox5.Enabled = True
            dipswitchCheckBox6.Enabled = True
            ButtonB1.Enabled = True
        Else
            dipswitchCheckBox1.Enabled = False
            dipswitchCheckBox2.Enabled = False
            dipswitchCheckBox3.Enabled = False
            dipswitchCheckBox4.Enabled = False
            dipswitchCheckBox5.Enabled = False
            dipswitchCheckBox6.Enabled = False
            ButtonB1.Enabled = False
        End If
       
            ' Parses SQD1 as a hex byte, throwing if the text isn't one, and takes a field every 2
            ' bits with Buck 1 lowest. VB's >> binds tighter than And, so each line is (byte >> n)
            ' And SequenceDownMask. For example, "E4" is 228, and shifts of 0, 2, 4 and 6 give
            ' 228, 57, 14 and 3 before masking. Each combo must hold more items than the largest
            ' masked value, or setting SelectedIndex throws.
            ComboBuck1Down.SelectedIndex = Convert.ToByte(D3676.SQD1writeBox.Text, 16) And SequenceDownMask
            ComboBuck2Down.SelectedIndex = Convert.ToByte(D3676.SQD1writeBox.Text, 16) >> 2 And SequenceDownMask
            ComboBuck3Down.SelectedIndex = Convert.ToByte(D3676.SQD1writeBox.Text, 16) >> 4 And SequenceDownMask
            ComboBuck4Down.SelectedIndex = Convert.ToByte(D3676.SQD1writeBox.Text, 16) >> 6 And SequenceDownMask
            ' SQD2 is split the same way, with shifts of 0, 2 and 4 placing LDO2, LDO3 and LDO4 at
            ' successive field positions.
            ComboLDO2Down.SelectedIndex = Convert.ToByte(D3676.SQD2writeBox.Text, 16) And SequenceDownMask
            ComboLDO3Down.SelectedIndex = Convert.ToByte(D3676.SQD2writeBox.Text, 16) >> 2 And SequenceDownMask
            ComboLDO4Down.SelectedIndex = Convert.ToByte(D3676.SQD2writeBox.Text, 16) >> 4 And SequenceDownMask
            ' Copies every reading into both the direct-control and table boxes, so both views
            ' start from the same D3676 values.
            B1DirectActual.Text = D3676.Buck1ActualBox.Text
            B1TableActualTextBox.Text = D3676.Buck1ActualBox.Text
            B2DirectActual.Text = D3676.Buck2ActualBox.Text
            B2TableActualTextBox.Text = D3676.Buck2ActualBox.Text
            B3DirectActual.Text = D3676.Buck3ActualBox.Text
            B3TableActualTextBox.Text = D3676.Buck3ActualBox.Text
            B4DirectActual.Text = D3676.Buck4ActualBox.Text
            B4TableActualTextBox.Text = D3676.Buck4ActualBox.Text
            LDO2DirectActual.Text = D3676.LDO2ActualBox.Text
            LDO2TableActualTextBox.Text = D3676.LDO2ActualBox.Text
            LDO3DirectActual.Text = D3676.LDO3ActualBox.Text
            LDO3TableActualTextBox.Text = D3676.LDO3ActualBox.Text
            LDO4DirectActual.Text = D3676.LDO4ActualBox.Text
            LDO4TableActualTextBox.Text = D3676.LDO4ActualBox.Text
    End Sub

    ''' <summary>
    ''' Unlike the Shown handler, this looks only at the switch, not at direct mode; the Shown
    ''' handler disables the switch itself when direct mode is off. Unchecking it disables ButtonB2
    ''' without clearing its Checked value, so Buck 2's state stays as set.
    ''' </summary>
    Private Sub dipswitchCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox1.CheckedChanged
        If dipswitchCheckBox1.Checked = True Then
            ButtonB2.Enabled = True
        Else
            ButtonB2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same gating as switch 1, here for ButtonB3.
    ''' </summary>
    Private Sub dipswitchCheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox2.CheckedChanged
        If dipswitchCheckBox2.Checked = True Then
            ButtonB3.Enabled = True
        Else
            ButtonB3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same gating, here for ButtonB4.
    ''' </summary>
    Private Sub dipswitchCheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox3.CheckedChanged
        If dipswitchCheckBox3.Checked = True Then
            ButtonB4.Enabled = True
        Else
            ButtonB4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switches 4 to 6 gate the LDO2, LDO3 and LDO4 buttons the same way switches 1 to 3 gate Buck
    ''' 2 to 4.
    ''' </summary>
    Private Sub dipswitchCheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox4.CheckedChanged
        If dipswitchCheckBox4.Checked = True Then
            ButtonLDO2.Enabled = True
        Else
            ButtonLDO2.Enabled = False
        End If
    End Sub

    Private Sub dipswitchCheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox5.CheckedChanged
        If dipswitchCheckBox5.Checked = True Then
            ButtonLDO3.Enabled = True
        Else
            ButtonLDO3.Enabled = False
        End If
    End Sub

    Private Sub dipswitchCheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dipswitchCheckBox6.CheckedChanged
        If dipswitchCheckBox6.Checked = True Then
            ButtonLDO4.Enabled = True
        Else
            ButtonLDO4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever ButtonB1.Checked changes, whether by a click or by code. It updates the
    ''' button's look, then the shared CurrentlyOn value, then Buck 1's enable bit in D3676's
    ''' BUCK1writeBox, and finally, when auto-update is off, sends CurrentlyOn to the board. The
    ''' write box is parsed after CurrentlyOn changes, so invalid hex there throws with CurrentlyOn
    ''' already changed and nothing sent.
    ''' </summary>
    Private Sub ButtonB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB1.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonB1.Checked = True Then
            ButtonB1.BackColor = Color.Green
            ButtonB1.Text = "Buck 1 is enabled"
            ' Or with B1On and And with B1Off change only Buck 1's part of CurrentlyOn; repeating
            ' the same state leaves the value unchanged.
            CurrentlyOn = CurrentlyOn Or B1On
        Else
            ButtonB1.BackColor = Color.Red
            ButtonB1.Text = "Buck 1 is disabled"
            CurrentlyOn = CurrentlyOn And B1Off
        End If
        ' The register is read back from the box, changed with Or or And, and written back, so any
        ' bits the masks leave alone stay as the box had them.
        RailRegister = Convert.ToByte(D3676.BUCK1writeBox.Text, 16)
        If ButtonB1.Checked Then
            RailRegister = RailRegister Or BuckEnable
        Else
            RailRegister = RailRegister And BuckDisable
        End If
        ' Pads to two uppercase hex digits, so 5 becomes "05" and 163 becomes "A3", keeping the
        ' box in the two-digit form that Convert.ToByte reads here and in the other handlers.
        If RailRegister < 16 Then
            D3676.BUCK1writeBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.BUCK1writeBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        ' With auto-update checked nothing is sent from here; only the button, CurrentlyOn and the
        ' write box change.
        If D3676.checkAutoUpdateCommand.Checked = False Then
            ' The on/off value gets the same two-digit padding, so 9 is sent as "09" rather than
            ' "9".
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            ' Builds one command string from D3676's PIC write address, its regulators on/off
            ' register and the padded CurrentlyOn value, then sends it through DC590B and calls
            ' D3676.TestFTDIStatus(1).
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ButtonB1_CheckedChanged for Buck 2, using B2On/B2Off and BUCK2writeBox;
    ''' this button is the one gated by dip switch 1.
    ''' </summary>
    Private Sub ButtonB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB2.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonB2.Checked = True Then
            ButtonB2.BackColor = Color.Green
            ButtonB2.Text = "Buck 2 is enabled"
            CurrentlyOn = CurrentlyOn Or B2On
        Else
            ButtonB2.BackColor = Color.Red
            ButtonB2.Text = "Buck 2 is disabled"
            CurrentlyOn = CurrentlyOn And B2Off
        End If
        RailRegister = Convert.ToByte(D3676.BUCK2writeBox.Text, 16)
        If ButtonB2.Checked Then
            RailRegister = RailRegister Or BuckEnable
        Else
            RailRegister = RailRegister And BuckDisable
        End If
        If RailRegister < 16 Then
            D3676.BUCK2writeBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.BUCK2writeBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        If D3676.checkAutoUpdateCommand.Checked = False Then
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for Buck 3, using B3On/B3Off and BUCK3writeBox; gated by dip switch 2.
    ''' </summary>
    Private Sub ButtonB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB3.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonB3.Checked = True Then
            ButtonB3.BackColor = Color.Green
            ButtonB3.Text = "Buck 3 is enabled"
            CurrentlyOn = CurrentlyOn Or B3On
        Else
            ButtonB3.BackColor = Color.Red
            ButtonB3.Text = "Buck 3 is disabled"
            CurrentlyOn = CurrentlyOn And B3Off
        End If
        RailRegister = Convert.ToByte(D3676.BUCK3writeBox.Text, 16)
        If ButtonB3.Checked Then
            RailRegister = RailRegister Or BuckEnable
        Else
            RailRegister = RailRegister And BuckDisable
        End If
        If RailRegister < 16 Then
            D3676.BUCK3writeBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.BUCK3writeBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        If D3676.checkAutoUpdateCommand.Checked = False Then
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for Buck 4, using B4On/B4Off and BUCK4writeBox; gated by dip switch 3.
    ''' </summary>
    Private Sub ButtonB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB4.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonB4.Checked = True Then
            ButtonB4.BackColor = Color.Green
            ButtonB4.Text = "Buck 4 is enabled"
            CurrentlyOn = CurrentlyOn Or B4On
        Else
            ButtonB4.BackColor = Color.Red
            ButtonB4.Text = "Buck4 is disabled"
            CurrentlyOn = CurrentlyOn And B4Off
        End If
        RailRegister = Convert.ToByte(D3676.BUCK4writeBox.Text, 16)
        If ButtonB4.Checked Then
            RailRegister = RailRegister Or BuckEnable
        Else
            RailRegister = RailRegister And BuckDisable
        End If
        If RailRegister < 16 Then
            D3676.BUCK4writeBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.BUCK4writeBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        If D3676.checkAutoUpdateCommand.Checked = False Then
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

    ''' <summary>
    ''' LDO2 follows the same sequence, but its enable bit lives in LDOAwriteBox, which it shares
    ''' with LDO3, and it uses the LDO24Enable/LDO24Disable masks.
    ''' </summary>
    Private Sub ButtonLDO2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLDO2.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonLDO2.Checked = True Then
            ButtonLDO2.BackColor = Color.Green
            ButtonLDO2.Text = "LDO2 is enabled"
            CurrentlyOn = CurrentlyOn Or LDO2On
        Else
            ButtonLDO2.BackColor = Color.Red
            ButtonLDO2.Text = "LDO2 is disabled"
            CurrentlyOn = CurrentlyOn And LDO2Off
        End If
        ' Reading the box fresh each time keeps whatever LDO3's handler last wrote there; only the
        ' bits the LDO24 masks touch change.
        RailRegister = Convert.ToByte(D3676.LDOAwriteBox.Text, 16)
        If ButtonLDO2.Checked Then
            RailRegister = RailRegister Or LDO24Enable
        Else
            RailRegister = RailRegister And LDO24Disable
        End If
        If RailRegister < 16 Then
            D3676.LDOAwriteBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.LDOAwriteBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        If D3676.checkAutoUpdateCommand.Checked = False Then
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

    ''' <summary>
    ''' LDO3 writes the same LDOAwriteBox as LDO2 but with its own LDO3Enable/LDO3Disable masks, so
    ''' the two handlers change different parts of one register.
    ''' </summary>
    Private Sub ButtonLDO3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLDO3.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonLDO3.Checked = True Then
            ButtonLDO3.BackColor = Color.Green
            ButtonLDO3.Text = "LDO3 is enabled"
            CurrentlyOn = CurrentlyOn Or LDO3On
        Else
            ButtonLDO3.BackColor = Color.Red
            ButtonLDO3.Text = "LDO3 is disabled"
            CurrentlyOn = CurrentlyOn And LDO3Off
        End If
        ' As with LDO2, the shared box is re-read here, so LDO2's last setting survives this
        ' update.
        RailRegister = Convert.ToByte(D3676.LDOAwriteBox.Text, 16)
        If ButtonLDO3.Checked Then
            RailRegister = RailRegister Or LDO3Enable
        Else
            RailRegister = RailRegister And LDO3Disable
        End If
        If RailRegister < 16 Then
            D3676.LDOAwriteBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.LDOAwriteBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        If D3676.checkAutoUpdateCommand.Checked = False Then
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

    ''' <summary>
    ''' LDO4 uses LDOBwriteBox with the same LDO24Enable/LDO24Disable masks as LDO2, so the two
    ''' rails' enable bits sit at the same position in separate registers.
    ''' </summary>
    Private Sub ButtonLDO4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLDO4.CheckedChanged
        Dim CurrentlyOnString As String
        Dim RailRegister As Byte
        If ButtonLDO4.Checked = True Then
            ButtonLDO4.BackColor = Color.Green
            ButtonLDO4.Text = "LDO4 is enabled"
            CurrentlyOn = CurrentlyOn Or LDO4On
        Else
            ButtonLDO4.BackColor = Color.Red
            ButtonLDO4.Text = "LDO4 is disabled"
            CurrentlyOn = CurrentlyOn And LDO4Off
        End If
        RailRegister = Convert.ToByte(D3676.LDOBwriteBox.Text, 16)
        If ButtonLDO4.Checked Then
            RailRegister = RailRegister Or LDO24Enable
        Else
            RailRegister = RailRegister And LDO24Disable
        End If
        If RailRegister < 16 Then
            D3676.LDOBwriteBox.Text = "0" & Convert.ToString(RailRegister, 16).ToUpper
        Else
            D3676.LDOBwriteBox.Text = Convert.ToString(RailRegister, 16).ToUpper
        End If
        If D3676.checkAutoUpdateCommand.Checked = False Then
            If CurrentlyOn < 16 Then
                CurrentlyOnString = "0" & Convert.ToString(CurrentlyOn, 16).ToUpper
            Else
                CurrentlyOnString = Convert.ToString(CurrentlyOn, 16).ToUpper
            End If
            ' Like every rail handler here, this sends the whole CurrentlyOn value rather than
            ' only LDO4's bit, so each send carries all seven rails' current states.
            D3676.DC590B.FTDIsend("sS" & D3676.WritePICAddr & "S" & D3676.PICRegulatorsOnOff & "S" & CurrentlyOnString & "pZ")
            D3676.TestFTDIStatus(1)
        End If
    End Sub

End Class
