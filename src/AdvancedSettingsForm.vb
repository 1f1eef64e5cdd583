''' <summary>
''' Edits single bits of register bytes that are stored as two-digit hex text in D3676's write
''' boxes, using one check box per bit and the combo box for one CNTRL bit. When the form is shown,
''' each control is loaded by testing its bit in the current box text. After that, each Click or
''' selection change re-reads the box, sets or clears its one bit with an Or or And mask, and writes
''' the byte back as hex. The form keeps no copy of the registers, so D3676's text boxes are the
''' only shared state, and changes typed there between clicks are picked up by the next read.
''' Several controls share one byte (BUCKn, LDOA, LDOB, MSKIRQ, MSKPG, USER), and the
''' read-modify-write leaves the bits of the other controls alone.
''' </summary>
Public Class AdvancedSettingsForm
    ''' <summary>
    ''' Bit 5 of DVB1B to DVB4B. The naming is inverted: the ON mask clears the bit and the OFF mask
    ''' sets it. Each clear mask is the bitwise complement of its set mask (&amp;HDF = Not
    ''' &amp;H20), so And with it clears only that bit; if a pair stops being complementary,
    ''' neighbouring bits change as well.
    ''' </summary>
    Const PGOODslewONmask As Byte = &HDF
    Const PGOODslewOFFmask As Byte = &H20

    ''' <summary>
    ''' Wait masks: Buck uses bit 3 of BUCK1 to BUCK4, LDO24 uses bit 1 of LDOA and LDOB, and LDO3
    ''' uses bit 4 of LDOA only. Each Dontwait constant is the complement of its Wait constant.
    ''' </summary>
    Const BuckDontwaitfor300mVMask As Byte = &HF7
    Const BuckWaitfor300mVmask As Byte = &H8
    Const LDO24Dontwaitfor300mVMask As Byte = &HFD
    Const LDO24Waitfor300mVmask As Byte = &H2
    Const LDO3dontwaitfor300mVMask As Byte = &HEF
    Const LDO3Waitfor300mVmask As Byte = &H10


    ''' <summary>
    ''' Unlike the PGOOD pair, the On constants here are the set masks and the Off constants the
    ''' clear masks. Buck is bit 1 of BUCKn, LDO24 is bit 0 of LDOA and LDOB, and LDO3 is bit 3 of
    ''' LDOA.
    ''' </summary>
    Const BuckKeepAliveOn As Byte = &H2
    Const BuckKeepAliveOff As Byte = &HFD
    Const LDO24KeepAliveOn As Byte = &H1
    Const LDO24KeepAliveOff As Byte = &HFE
    Const LDO3KeepAliveOn As Byte = &H8
    Const LDO3KeepAliveOff As Byte = &HF7

    ''' <summary>
    ''' One set/clear pair per bit of USER, from bit 7 down to bit 0. CheckBox41 down to CheckBox35
    ''' handle bits 7 to 1, and CheckBox5 handles bit 0.
    ''' </summary>
    Const UserBit7SetMask As Byte = &H80
    Const UserBit7ClearMask As Byte = &H7F
    Const UserBit6SetMask As Byte = &H40
    Const UserBit6ClearMask As Byte = &HBF
    Const UserBit5SetMask As Byte = &H20
    Const UserBit5ClearMask As Byte = &HDF
    Const UserBit4SetMask As Byte = &H10
    Const UserBit4ClearMask As Byte = &HEF
    Const UserBit3SetMask As Byte = &H8
    Const UserBit3ClearMask As Byte = &HF7
    Const UserBit2SetMask As Byte = &H4
    Const UserBit2ClearMask As Byte = &HFB
    Const UserBit1SetMask As Byte = &H2
    Const UserBit1ClearMask As Byte = &HFD
    Const UserBit0SetMask As Byte = &H1
    Const UserBit0ClearMask As Byte = &HFE

    ''' <summary>
    ''' MSKIRQ bits 6 down to 0, one pair per bit. Only the set masks are Public, so other code can
    ''' test the same bits. Bit 7 has no mask, so nothing on this form ever changes it.
    ''' </summary>
    Public Const IRQOTShutdownSetMask As Byte = &H40
    Const IRQOTShutdownClearMask As Byte = &HBF
    Public Const IRQOTWarningSetMask As Byte = &H20
    Const IRQOTWarningClearMask As Byte = &HDF
    Public Const IRQUVShutdownSetMask As Byte = &H10
    Const IRQUVShutdownClearMask As Byte = &HEF
    Public Const IRQUVWarningSetMask As Byte = &H8
    Const IRQUVWarningClearMask As Byte = &HF7
    Public Const IRQPGOODTimeoutSetMask As Byte = &H4
    Const IRQPGOODTimeoutClearMask As Byte = &HFB
    Public Const IRQHardResetSetMask As Byte = &H2
    Const IRQHardResetClearMask As Byte = &HFD
    Public Const IRQPushbuttonSetMask As Byte = &H1
    Const IRQPushbuttonClearMask As Byte = &HFE

    ''' <summary>
    ''' MSKPG uses all eight bits: LDO4 to LDO1 occupy bits 7 to 4, and BUCK4 to BUCK1 occupy bits 3
    ''' to 0.
    ''' </summary>
    Public Const PGLDO4FaultSetMask As Byte = &H80
    Const PGLDO4FaultClearMask As Byte = &H7F
    Public Const PGLDO3FaultSetMask As Byte = &H40
    Const PGLDO3FaultClearMask As Byte = &HBF
    Public Const PGLDO2FaultSetMask As Byte = &H20
    Const PGLDO2FaultClearMask As Byte = &HDF
    Public Const PGLDO1FaultSetMask As Byte = &H10
    Const PGLDO1FaultClearMask As Byte = &HEF
    Public Const PGBUCK4FaultSetMask As Byte = &H8
    Const PGBUCK4FaultClearMask As Byte = &HF7
    Public Const PGBUCK3FaultSetMask As Byte = &H4
    Const PGBUCK3FaultClearMask As Byte = &HFB
    Public Const PGBUCK2FaultSetMask As Byte = &H2
    Const PGBUCK2FaultClearMask As Byte = &HFD
    Public Const PGBUCK1FaultSetMask As Byte = &H1
    Const PGBUCK1FaultClearMask As Byte = &HFE

    ''' <summary>
    ''' Bit 6 of CNTRL. HR10s sets it when the combo index is 1, and HR5s clears it for any other
    ''' index.
    ''' </summary>
    Const HR10s As Byte = &H40
    Const HR5s As Byte = &HBF


    ''' <summary>
    ''' Copies every control's bit from D3676's boxes into this form. Setting Checked in code raises
    ''' no Click event, so this load writes nothing back. Setting SelectedIndex to a new value does
    ''' raise SelectedIndexChanged, which rewrites CNTRL with the bit it just read. Box text that is
    ''' not a valid hex byte makes Convert.ToByte throw, and the controls after it stay unloaded.
    ''' </summary>
    Private Sub AdvancedSettingsForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' The If tests the masked byte as nonzero, and the literal must stay equal to HR10s. For
        ' example, "4A" gives &H4A And &H40 = &H40, so index 1 is selected; "0A" gives 0, so index
        ' 0 is selected.
        If (Convert.ToByte(D3676.CNTRLwriteBox.Text, 16) And &H40) Then
            ComboHardResetTime.SelectedIndex = 1
        Else
            ComboHardResetTime.SelectedIndex = 0
        End If


        ' Bit 5 of DVB1B to DVB4B drives CheckBox1 to CheckBox4, and CBool(...) = True is just a
        ' nonzero test. For example, "25" gives &H25 And &H20 = &H20, so the box is checked.
        If CBool(Convert.ToByte(D3676.DVB1BwriteBox.Text, 16) And &H20) = True Then CheckBox1.Checked = True Else CheckBox1.Checked = False

        If CBool(Convert.ToByte(D3676.DVB2BwriteBox.Text, 16) And &H20) = True Then CheckBox2.Checked = True Else CheckBox2.Checked = False

        If CBool(Convert.ToByte(D3676.DVB3BwriteBox.Text, 16) And &H20) = True Then CheckBox3.Checked = True Else CheckBox3.Checked = False

        If CBool(Convert.ToByte(D3676.DVB4BwriteBox.Text, 16) And &H20) = True Then CheckBox4.Checked = True Else CheckBox4.Checked = False

        ' Bit 3 of BUCK1 to BUCK4 drives CheckBox6 to CheckBox9. The literal &H8 must match
        ' BuckWaitfor300mVmask, which their Click handlers use.
        If CBool(Convert.ToByte(D3676.BUCK1writeBox.Text, 16) And &H8) = True Then CheckBox6.Checked = True Else CheckBox6.Checked = False

        If CBool(Convert.ToByte(D3676.BUCK2writeBox.Text, 16) And &H8) = True Then CheckBox7.Checked = True Else CheckBox7.Checked = False

        If CBool(Convert.ToByte(D3676.BUCK3writeBox.Text, 16) And &H8) = True Then CheckBox8.Checked = True Else CheckBox8.Checked = False

        If CBool(Convert.ToByte(D3676.BUCK4writeBox.Text, 16) And &H8) = True Then CheckBox9.Checked = True Else CheckBox9.Checked = False

        ' LDOA is parsed four times, once per bit: bit 1 for CheckBox10, bit 4 for CheckBox11, bit
        ' 0 for CheckBox17 and bit 3 for CheckBox18. For example, "1A" (0001 1010) checks
        ' CheckBox10, CheckBox11 and CheckBox18 and leaves CheckBox17 unchecked.
        If CBool(Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And &H2) = True Then CheckBox10.Checked = True Else CheckBox10.Checked = False

        If CBool(Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And &H10) = True Then CheckBox11.Checked = True Else CheckBox11.Checked = False

        ' LDOB carries two controls: bit 1 for CheckBox12 and bit 0 for CheckBox19.
        If CBool(Convert.ToByte(D3676.LDOBwriteBox.Text, 16) And &H2) = True Then CheckBox12.Checked = True Else CheckBox12.Checked = False

        ' Bit 1 of BUCK1 to BUCK4 drives CheckBox13 to CheckBox16. These are the same bytes whose
        ' bit 3 drives CheckBox6 to CheckBox9.
        If CBool(Convert.ToByte(D3676.BUCK1writeBox.Text, 16) And &H2) = True Then CheckBox13.Checked = True Else CheckBox13.Checked = False

        If CBool(Convert.ToByte(D3676.BUCK2writeBox.Text, 16) And &H2) = True Then CheckBox14.Checked = True Else CheckBox14.Checked = False

        If CBool(Convert.ToByte(D3676.BUCK3writeBox.Text, 16) And &H2) = True Then CheckBox15.Checked = True Else CheckBox15.Checked = False

        If CBool(Convert.ToByte(D3676.BUCK4writeBox.Text, 16) And &H2) = True Then CheckBox16.Checked = True Else CheckBox16.Checked = False

        If CBool(Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And &H1) = True Then CheckBox17.Checked = True Else CheckBox17.Checked = False

        If CBool(Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And &H8) = True Then CheckBox18.Checked = True Else CheckBox18.Checked = False

        If CBool(Convert.ToByte(D3676.LDOBwriteBox.Text, 16) And &H1) = True Then CheckBox19.Checked = True Else CheckBox19.Checked = False

        ' MSKIRQ bits 6 down to 0 map in order to CheckBox20 to CheckBox26. Bit 7 is not shown.
        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H40) = True Then CheckBox20.Checked = True Else CheckBox20.Checked = False

        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H20) = True Then CheckBox21.Checked = True Else CheckBox21.Checked = False

        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H10) = True Then CheckBox22.Checked = True Else CheckBox22.Checked = False

        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H8) = True Then CheckBox23.Checked = True Else CheckBox23.Checked = False

        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H4) = True Then CheckBox24.Checked = True Else CheckBox24.Checked = False

        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H2) = True Then CheckBox25.Checked = True Else CheckBox25.Checked = False

        If CBool(Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And &H1) = True Then CheckBox26.Checked = True Else CheckBox26.Checked = False

        ' MSKPG bits 7 down to 0 map in order to CheckBox27 to CheckBox34.
        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H80) = True Then CheckBox27.Checked = True Else CheckBox27.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H40) = True Then CheckBox28.Checked = True Else CheckBox28.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H20) = True Then CheckBox29.Checked = True Else CheckBox29.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H10) = True Then CheckBox30.Checked = True Else CheckBox30.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H8) = True Then CheckBox31.Checked = True Else CheckBox31.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H4) = True Then CheckBox32.Checked = True Else CheckBox32.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H2) = True Then CheckBox33.Checked = True Else CheckBox33.Checked = False

        If CBool(Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And &H1) = True Then CheckBox34.Checked = True Else CheckBox34.Checked = False

        ' USER check boxes are numbered downward: CheckBox41 is bit 7 and CheckBox35 is bit 1.
        ' CheckBox5 takes bit 0, matching the Click handler that writes that bit.
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H80) = True Then CheckBox41.Checked = True Else CheckBox41.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H40) = True Then CheckBox40.Checked = True Else CheckBox40.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H20) = True Then CheckBox39.Checked = True Else CheckBox39.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H10) = True Then CheckBox38.Checked = True Else CheckBox38.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H8) = True Then CheckBox37.Checked = True Else CheckBox37.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H4) = True Then CheckBox36.Checked = True Else CheckBox36.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H2) = True Then CheckBox35.Checked = True Else CheckBox35.Checked = False
        If CBool(Convert.ToByte(D3676.USERwriteBox.Text, 16) And &H1) = True Then CheckBox5.Checked = True Else CheckBox5.Checked = False

    End Sub

    ''' <summary>
    ''' Ending the dialog through its DialogResult hides the form and gives the main window back, so
    ''' this instance and its control states live on. Every click has already written its bit, so OK
    ''' has nothing left to commit.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.DialogResult = DialogResult.OK

    End Sub

    ''' <summary>
    ''' Toggles bit 5 of DVB1B: PGOODslewOFFmask sets it, so PGOOD is not forced low while the
    ''' output slews, and PGOODslewONmask clears it.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Dim cregval As Byte
        ' With AutoCheck, a CheckBox toggles Checked before raising Click, so Checked already
        ' holds the new state here. The box text is parsed again on every click, not cached.
        If CheckBox1.Checked = True Then cregval = Convert.ToByte(D3676.DVB1BwriteBox.Text, 16) Or PGOODslewOFFmask Else cregval = Convert.ToByte(D3676.DVB1BwriteBox.Text, 16) And PGOODslewONmask
        ' Convert.ToString(byte, 16) gives lowercase digits with no leading zero, so values below
        ' 16 get a "0" prefix and the result is uppercased. For example, &H05 becomes "5" and then
        ' "05", and &HA5 becomes "a5" and then "A5".
        If cregval < 16 Then D3676.DVB1BwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.DVB1BwriteBox.Text = Convert.ToString(cregval, 16).ToUpper

    End Sub

    ''' <summary>
    ''' Same bit-5 toggle on DVB2B. For example, checking with "0F" gives &amp;H0F Or &amp;H20 =
    ''' &amp;H2F, written as "2F".
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Dim cregval As Byte
        If CheckBox2.Checked = True Then cregval = Convert.ToByte(D3676.DVB2BwriteBox.Text, 16) Or PGOODslewOFFmask Else cregval = Convert.ToByte(D3676.DVB2BwriteBox.Text, 16) And PGOODslewONmask
        If cregval < 16 Then D3676.DVB2BwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.DVB2BwriteBox.Text = Convert.ToString(cregval, 16).ToUpper

    End Sub


    ''' <summary>
    ''' Bit 5 of DVB3B. For example, unchecking with "3C" gives &amp;H3C And &amp;HDF = &amp;H1C,
    ''' written as "1C".
    ''' </summary>
    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Dim cregval As Byte
        If CheckBox3.Checked = True Then cregval = Convert.ToByte(D3676.DVB3BwriteBox.Text, 16) Or PGOODslewOFFmask Else cregval = Convert.ToByte(D3676.DVB3BwriteBox.Text, 16) And PGOODslewONmask
        If cregval < 16 Then D3676.DVB3BwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.DVB3BwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 5 of DVB4B. For example, unchecking with "2A" leaves &amp;H0A, which the padding writes
    ''' as "0A", not "A".
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        Dim cregval As Byte
        If CheckBox4.Checked = True Then cregval = Convert.ToByte(D3676.DVB4BwriteBox.Text, 16) Or PGOODslewOFFmask Else cregval = Convert.ToByte(D3676.DVB4BwriteBox.Text, 16) And PGOODslewONmask
        If cregval < 16 Then D3676.DVB4BwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.DVB4BwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of BUCK1. Bit 1 of the same byte belongs to CheckBox13 and is kept because the byte is
    ''' re-read. For example, checking with "02" gives &amp;H0A, written as "0A".
    ''' </summary>
    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        Dim cregval As Byte
        If CheckBox6.Checked = True Then cregval = Convert.ToByte(D3676.BUCK1writeBox.Text, 16) Or BuckWaitfor300mVmask Else cregval = Convert.ToByte(D3676.BUCK1writeBox.Text, 16) And BuckDontwaitfor300mVMask
        If cregval < 16 Then D3676.BUCK1writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK1writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of BUCK2, shared with CheckBox14's bit 1.
    ''' </summary>
    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        Dim cregval As Byte
        If CheckBox7.Checked = True Then cregval = Convert.ToByte(D3676.BUCK2writeBox.Text, 16) Or BuckWaitfor300mVmask Else cregval = Convert.ToByte(D3676.BUCK2writeBox.Text, 16) And BuckDontwaitfor300mVMask
        If cregval < 16 Then D3676.BUCK2writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK2writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of BUCK3, shared with CheckBox15's bit 1.
    ''' </summary>
    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        Dim cregval As Byte
        If CheckBox8.Checked = True Then cregval = Convert.ToByte(D3676.BUCK3writeBox.Text, 16) Or BuckWaitfor300mVmask Else cregval = Convert.ToByte(D3676.BUCK3writeBox.Text, 16) And BuckDontwaitfor300mVMask
        If cregval < 16 Then D3676.BUCK3writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK3writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of BUCK4, shared with CheckBox16's bit 1. For example, unchecking with "0A" gives
    ''' &amp;H02, written as "02".
    ''' </summary>
    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        Dim cregval As Byte
        If CheckBox9.Checked = True Then cregval = Convert.ToByte(D3676.BUCK4writeBox.Text, 16) Or BuckWaitfor300mVmask Else cregval = Convert.ToByte(D3676.BUCK4writeBox.Text, 16) And BuckDontwaitfor300mVMask
        If cregval < 16 Then D3676.BUCK4writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK4writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 1 of LDOA, one of four bits in this byte, with CheckBox11, CheckBox17 and CheckBox18
    ''' owning the others. Re-reading the text lets this click see bits the others just set. For
    ''' example, checking with "18" gives &amp;H1A.
    ''' </summary>
    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        Dim cregval As Byte
        If CheckBox10.Checked = True Then cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) Or LDO24Waitfor300mVmask Else cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And LDO24Dontwaitfor300mVMask
        If cregval < 16 Then D3676.LDOAwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.LDOAwriteBox.Text = Convert.ToString(cregval, 16).ToUpper

    End Sub

    ''' <summary>
    ''' Bit 4 of LDOA. For example, unchecking with "1A" gives &amp;H1A And &amp;HEF = &amp;H0A,
    ''' written as "0A".
    ''' </summary>
    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        Dim cregval As Byte
        If CheckBox11.Checked = True Then cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) Or LDO3Waitfor300mVmask Else cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And LDO3dontwaitfor300mVMask
        If cregval < 16 Then D3676.LDOAwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.LDOAwriteBox.Text = Convert.ToString(cregval, 16).ToUpper

    End Sub

    ''' <summary>
    ''' Bit 1 of LDOB, using the LDO24 masks that CheckBox10 applies to LDOA.
    ''' </summary>
    Private Sub CheckBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.Click
        Dim cregval As Byte
        If CheckBox12.Checked = True Then cregval = Convert.ToByte(D3676.LDOBwriteBox.Text, 16) Or LDO24Waitfor300mVmask Else cregval = Convert.ToByte(D3676.LDOBwriteBox.Text, 16) And LDO24Dontwaitfor300mVMask
        If cregval < 16 Then D3676.LDOBwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.LDOBwriteBox.Text = Convert.ToString(cregval, 16).ToUpper

    End Sub

    ''' <summary>
    ''' Bit 1 of BUCK1. For example, checking with "08" gives &amp;H0A and keeps CheckBox6's bit 3.
    ''' </summary>
    Private Sub CheckBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.Click
        Dim cregval As Byte
        If CheckBox13.Checked = True Then cregval = Convert.ToByte(D3676.BUCK1writeBox.Text, 16) Or BuckKeepAliveOn Else cregval = Convert.ToByte(D3676.BUCK1writeBox.Text, 16) And BuckKeepAliveOff
        If cregval < 16 Then D3676.BUCK1writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK1writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 1 of BUCK2.
    ''' </summary>
    Private Sub CheckBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.Click
        Dim cregval As Byte
        If CheckBox14.Checked = True Then cregval = Convert.ToByte(D3676.BUCK2writeBox.Text, 16) Or BuckKeepAliveOn Else cregval = Convert.ToByte(D3676.BUCK2writeBox.Text, 16) And BuckKeepAliveOff
        If cregval < 16 Then D3676.BUCK2writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK2writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 1 of BUCK3.
    ''' </summary>
    Private Sub CheckBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.Click
        Dim cregval As Byte
        If CheckBox15.Checked = True Then cregval = Convert.ToByte(D3676.BUCK3writeBox.Text, 16) Or BuckKeepAliveOn Else cregval = Convert.ToByte(D3676.BUCK3writeBox.Text, 16) And BuckKeepAliveOff
        If cregval < 16 Then D3676.BUCK3writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK3writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub


    ''' <summary>
    ''' Bit 1 of BUCK4. For example, unchecking with "0B" gives &amp;H09, written as "09".
    ''' </summary>
    Private Sub CheckBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.Click
        Dim cregval As Byte
        If CheckBox16.Checked = True Then cregval = Convert.ToByte(D3676.BUCK4writeBox.Text, 16) Or BuckKeepAliveOn Else cregval = Convert.ToByte(D3676.BUCK4writeBox.Text, 16) And BuckKeepAliveOff
        If cregval < 16 Then D3676.BUCK4writeBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.BUCK4writeBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 0 of LDOA. For example, unchecking with "0B" gives &amp;H0A.
    ''' </summary>
    Private Sub CheckBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.Click
        Dim cregval As Byte
        If CheckBox17.Checked = True Then cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) Or LDO24KeepAliveOn Else cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And LDO24KeepAliveOff
        If cregval < 16 Then D3676.LDOAwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.LDOAwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of LDOA. Its masks are named LDO3 but sit in the same byte as the LDO24 bits 0 and 1.
    ''' </summary>
    Private Sub CheckBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.Click
        Dim cregval As Byte
        If CheckBox18.Checked = True Then cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) Or LDO3KeepAliveOn Else cregval = Convert.ToByte(D3676.LDOAwriteBox.Text, 16) And LDO3KeepAliveOff
        If cregval < 16 Then D3676.LDOAwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.LDOAwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 0 of LDOB, alongside CheckBox12's bit 1.
    ''' </summary>
    Private Sub CheckBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.Click
        Dim cregval As Byte
        If CheckBox19.Checked = True Then cregval = Convert.ToByte(D3676.LDOBwriteBox.Text, 16) Or LDO24KeepAliveOn Else cregval = Convert.ToByte(D3676.LDOBwriteBox.Text, 16) And LDO24KeepAliveOff
        If cregval < 16 Then D3676.LDOBwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.LDOBwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 6 of MSKIRQ. For example, unchecking with "7F" gives &amp;H7F And &amp;HBF = &amp;H3F,
    ''' written as "3F".
    ''' </summary>
    Private Sub CheckBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.Click
        Dim cregval As Byte
        If CheckBox20.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQOTShutdownSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQOTShutdownClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 5 of MSKIRQ.
    ''' </summary>
    Private Sub CheckBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.Click
        Dim cregval As Byte
        If CheckBox21.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQOTWarningSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQOTWarningClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 4 of MSKIRQ.
    ''' </summary>
    Private Sub CheckBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.Click
        Dim cregval As Byte
        If CheckBox22.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQUVShutdownSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQUVShutdownClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of MSKIRQ.
    ''' </summary>
    Private Sub CheckBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.Click
        Dim cregval As Byte
        If CheckBox23.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQUVWarningSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQUVWarningClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 2 of MSKIRQ.
    ''' </summary>
    Private Sub CheckBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.Click
        Dim cregval As Byte
        If CheckBox24.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQPGOODTimeoutSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQPGOODTimeoutClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 1 of MSKIRQ.
    ''' </summary>
    Private Sub CheckBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.Click
        Dim cregval As Byte
        If CheckBox25.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQHardResetSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQHardResetClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 0 of MSKIRQ. Bit 7 of this byte passes through every handler here unchanged.
    ''' </summary>
    Private Sub CheckBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.Click
        Dim cregval As Byte
        If CheckBox26.Checked = True Then cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) Or IRQPushbuttonSetMask Else cregval = Convert.ToByte(D3676.MSKIRQwriteBox.Text, 16) And IRQPushbuttonClearMask
        If cregval < 16 Then D3676.MSKIRQwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKIRQwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 7 of MSKPG. For example, checking with "7F" gives &amp;HFF, written as "FF".
    ''' </summary>
    Private Sub CheckBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.Click
        Dim cregval As Byte
        If CheckBox27.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGLDO4FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGLDO4FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 6 of MSKPG.
    ''' </summary>
    Private Sub CheckBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.Click
        Dim cregval As Byte
        If CheckBox28.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGLDO3FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGLDO3FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 5 of MSKPG.
    ''' </summary>
    Private Sub CheckBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.Click
        Dim cregval As Byte
        If CheckBox29.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGLDO2FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGLDO2FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub


    ''' <summary>
    ''' Bit 4 of MSKPG, the last of the four LDO bits.
    ''' </summary>
    Private Sub CheckBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.Click
        Dim cregval As Byte
        If CheckBox30.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGLDO1FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGLDO1FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of MSKPG, the first of the four BUCK bits.
    ''' </summary>
    Private Sub CheckBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.Click
        Dim cregval As Byte
        If CheckBox31.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGBUCK4FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGBUCK4FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 2 of MSKPG.
    ''' </summary>
    Private Sub CheckBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.Click
        Dim cregval As Byte
        If CheckBox32.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGBUCK3FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGBUCK3FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 1 of MSKPG.
    ''' </summary>
    Private Sub CheckBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.Click
        Dim cregval As Byte
        If CheckBox33.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGBUCK2FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGBUCK2FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 0 of MSKPG. For example, unchecking with "01" gives 0, which the padding writes as "00".
    ''' </summary>
    Private Sub CheckBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.Click
        Dim cregval As Byte
        If CheckBox34.Checked = True Then cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) Or PGBUCK1FaultSetMask Else cregval = Convert.ToByte(D3676.MSKPGwriteBox.Text, 16) And PGBUCK1FaultClearMask
        If cregval < 16 Then D3676.MSKPGwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.MSKPGwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 7 of USER. For example, unchecking with "80" gives &amp;H80 And &amp;H7F = 0, written as
    ''' "00".
    ''' </summary>
    Private Sub CheckBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.Click
        Dim cregval As Byte
        If CheckBox41.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit7SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit7ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 6 of USER.
    ''' </summary>
    Private Sub CheckBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.Click
        Dim cregval As Byte
        If CheckBox40.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit6SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit6ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub


    ''' <summary>
    ''' Bit 5 of USER.
    ''' </summary>
    Private Sub CheckBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.Click
        Dim cregval As Byte
        If CheckBox39.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit5SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit5ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 4 of USER.
    ''' </summary>
    Private Sub CheckBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.Click
        Dim cregval As Byte
        If CheckBox38.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit4SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit4ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 3 of USER.
    ''' </summary>
    Private Sub CheckBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.Click
        Dim cregval As Byte
        If CheckBox37.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit3SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit3ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 2 of USER.
    ''' </summary>
    Private Sub CheckBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.Click
        Dim cregval As Byte
        If CheckBox36.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit2SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit2ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 1 of USER.
    ''' </summary>
    Private Sub CheckBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.Click
        Dim cregval As Byte
        If CheckBox35.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit1SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit1ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub

    ''' <summary>
    ''' Bit 0 of USER, handled by CheckBox5 rather than the next number after CheckBox41.
    ''' </summary>
    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        Dim cregval As Byte
        If CheckBox5.Checked = True Then cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) Or UserBit0SetMask Else cregval = Convert.ToByte(D3676.USERwriteBox.Text, 16) And UserBit0ClearMask
        If cregval < 16 Then D3676.USERwriteBox.Text = "0" & Convert.ToString(cregval, 16).ToUpper Else D3676.USERwriteBox.Text = Convert.ToString(cregval, 16).ToUpper
    End Sub


    ''' <summary>
    ''' Runs on user selection and also when the Shown handler changes the index. Index 1 sets bit 6
    ''' of CNTRL, and any other index, including -1 with nothing selected, clears it.
    ''' </summary>
    Private Sub ComboHardResetTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboHardResetTime.SelectedIndexChanged
        Dim cregval As Byte
        cregval = Convert.ToByte(D3676.CNTRLwriteBox.Text, 16)
        If ComboHardResetTime.SelectedIndex = 1 Then cregval = cregval Or HR10s Else cregval = cregval And HR5s
        ' Pads to two digits but does not call ToUpper, so CNTRL can read as "4a". Convert.ToByte
        ' with base 16 accepts either case, so later reads still parse.
        If cregval < 16 Then D3676.CNTRLwriteBox.Text = "0" & Convert.ToString(cregval, 16) Else D3676.CNTRLwriteBox.Text = Convert.ToString(cregval, 16)

    End Sub


End Class
