Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Reflection

Partial Public Class D3676
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that handlers anywhere in the partial class can attach
    ''' to them with Handles clauses.
    ''' </summary>
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each DVB register has a write box and a read box. The load methods fill the write box with a
    ''' hex string. ReadAllRegisters fills the read box with the board's value masked by
    ''' DACCodeMask, so the two texts can differ in case or padding even when the register matches.
    ''' </summary>
    Public WithEvents DVB3AwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB3AreadBox As System.Windows.Forms.TextBox
    Public WithEvents DVB3BwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB3BreadBox As System.Windows.Forms.TextBox
    Public WithEvents DVB4AwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB4AreadBox As System.Windows.Forms.TextBox
    Public WithEvents DVB4BwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB4BreadBox As System.Windows.Forms.TextBox
    Public WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two load methods fill the MSKIRQ, MSKPG and USER write boxes. Their read boxes take the
    ''' raw two hex characters at offsets 34, 36 and 38 of the ReadAllRegisters reply.
    ''' </summary>
    Public WithEvents MSKIRQwriteBox As System.Windows.Forms.TextBox
    Public WithEvents MSKPGwriteBox As System.Windows.Forms.TextBox
    Public WithEvents USERwriteBox As System.Windows.Forms.TextBox
    Public WithEvents MSKIRQreadBox As System.Windows.Forms.TextBox
    Public WithEvents MSKPGreadBox As System.Windows.Forms.TextBox
    Public WithEvents USERreadBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These check boxes act as indicators. ParsePGSTATRT rewrites each one's text and colour from
    ''' one bit of the hex value in PGSTATRTBox, from bit 0 for Buck1 up to bit 7 for LDO4.
    ''' </summary>
    Public WithEvents CheckPGSTATRTBuck1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTLDO3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTLDO2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTLDO1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTBuck3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTBuck4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTBuck2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckPGSTATRTLDO4 As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents PGSTATRTBox As System.Windows.Forms.TextBox
    Public WithEvents comHardReset As System.Windows.Forms.Button
    Public WithEvents Buck4Mode As System.Windows.Forms.GroupBox
    Public WithEvents optBuck4Skip As System.Windows.Forms.RadioButton
    Public WithEvents optBuck4Burst As System.Windows.Forms.RadioButton
    Public WithEvents optBuck4Forced As System.Windows.Forms.RadioButton
    Public WithEvents LDO4SetBox As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents LDO4VrefBox As System.Windows.Forms.TextBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents ComboBoxBuck4Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck4Freq As System.Windows.Forms.ComboBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents ComboUVWarning As System.Windows.Forms.ComboBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents ComboOTWarning As System.Windows.Forms.ComboBox
    Public WithEvents Label42 As System.Windows.Forms.Label

#Region "Private Methods"

    ''' <summary>
    ''' Startup order matters: open the USB link, set up the bus, seed the sequencing dialog, then
    ''' probe the GPIO register. Only after that does it restore stored or default register values
    ''' and start the polling timer. Every connection failure ends the program with End, which stops
    ''' the whole application at once.
    ''' </summary>
    Private Sub D3676_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        Dim Data As Byte
        ' Timer1 is held off so no tick can run while the board link and register boxes are still
        ' being set up. It is re-enabled, with its interval, as the last step of this handler.
        Timer1.Enabled = False

        If (DC590B.FTDIopenbyname("USB SERIAL CONTROLLER") = "Open failed") Then
            MessageBox.Show("LTC3676 GUI: DC590 board not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        Initing = False

        DC590B.FTDIsend("sS" & WritePICAddr & "S" & PICReInit & "pZ") 'switch to i2c mode and set speed to 100khz
        ' TestFTDIStatus has already shown a message for each negative result, so startup simply
        ' ends. A one-character reply that passes its checks but is not a line feed returns 0, and
        ' startup continues.
        If (TestFTDIStatus(1) < 0) Then
            End
        End If

        ' UpdateMeasuredValues compares this text with "Sequence Mode" when deciding whether to
        ' switch the display back, so the exact string matters.
        ModeTextBox.Text = "Normal Mode"

        ' Sequencing Comboboxes
        Sequencing3676.B1DelayComboBox.SelectedIndex = 0
        Sequencing3676.B1InputComboBox.SelectedIndex = 0 '' EN/UV
        ' The remaining input combos take indexes 1 to 7 in order, so each of the eight outputs
        ' starts on a different input choice, with every delay at index 0.
        Sequencing3676.B2DelayComboBox.SelectedIndex = 0
        Sequencing3676.B2InputComboBox.SelectedIndex = 1
        Sequencing3676.B3DelayComboBox.SelectedIndex = 0
        Sequencing3676.B3InputComboBox.SelectedIndex = 2
        Sequencing3676.B4DelayComboBox.SelectedIndex = 0
        Sequencing3676.B4InputComboBox.SelectedIndex = 3
        Sequencing3676.LDO2DelayComboBox.SelectedIndex = 0
        Sequencing3676.LDO2InputComboBox.SelectedIndex = 4
        Sequencing3676.LDO3DelayComboBox.SelectedIndex = 0
        Sequencing3676.LDO3InputComboBox.SelectedIndex = 5
        Sequencing3676.LDO4DelayComboBox.SelectedIndex = 0
        Sequencing3676.LDO4InputComboBox.SelectedIndex = 6
        Sequencing3676.PWRONDelayComboBox.SelectedIndex = 0
        Sequencing3676.PWRONInputComboBox.SelectedIndex = 7
        ' End Sequencing Comboboxes


        DC590B.FTDIsend("MX")
        'get PN
        DC590B.FTDIsend("sS" & GPIOReadAddr & "QRp")
        ' Four characters are two bytes in hex. The first pair is reused as the byte after the
        ' address in the write-back below, and the second pair is the value.
        DC590B.FTDIreceive(4)
        If DC590B.strReadBuffer(0) <> "N" Then
            ' Worked example: a reply of "1A05" gives Data = &H05 Or &H40 = &H45, and the command
            ' written back carries "1A" and then "45".
            Data = System.Convert.ToByte(DC590B.strReadBuffer.Substring(2, 2), 16)
            Data = Data Or &H40 'set bit 6 because it doesn't get read
            If Data < 16 Then
                DC590B.FTDIsend("sS" & GPIOWriteAddr & "S" & DC590B.strReadBuffer.Substring(0, 2) & "S0" & System.Convert.ToString(Data, 16) & "p")
            Else
                DC590B.FTDIsend("sS" & GPIOWriteAddr & "S" & DC590B.strReadBuffer.Substring(0, 2) & "S" & System.Convert.ToString(Data, 16) & "p")
            End If
        Else
            ' An "N" as the first reply character sets the Linduino flag and greys out the
            ' interrupt indicator instead of writing the GPIO value back.
            Linduino = True
            InterruptFlag.Text = "Unavailable w/ Linduino"
            InterruptFlag.BackColor = System.Drawing.Color.LightGray
        End If

        DC590B.FTDIsend("MI")

        Me.Text = Me.Text & " -- Version " & Assembly.GetExecutingAssembly().GetName().Version.ToString()

        If (System.IO.File.Exists("LTC3676Data.dat") = True) Then

            Dim dataLoader As LTC3676PersistentData
            ' The Using block disposes the stream before commandLoadStored_Click opens the same
            ' file again with FileMode.Open. Only SaveConfig is taken from this first read.
            Using objFileStream As Stream = New FileStream("LTC3676Data.dat", FileMode.Open)
                Dim objbinaryFormatter As New BinaryFormatter()

                'Attempt loaded LTC3676 Data
                dataLoader = CType(objbinaryFormatter.Deserialize(objFileStream), LTC3676PersistentData)
                OptStartupLoadStored.Checked = dataLoader.SaveConfig
                objFileStream.Close() 'do not delete: file resource error
            End Using

            ' The stored-settings option read from the file picks the path. When it is set, the
            ' stored registers are reloaded. Otherwise, and also when no data file exists, the
            ' defaults are loaded and written to the board.
            If OptStartupLoadStored.Checked = True Then
                commandLoadStored_Click(commandLoadStored, New System.EventArgs)
            Else
                commandLoadDefaults_Click(commandLoadDefaults, New System.EventArgs)
            End If
        Else
            'Data Not Saved too
            commandLoadDefaults_Click(commandLoadDefaults, New System.EventArgs)

        End If

        Timer1.Interval = TimerInterval
        Timer1.Enabled = True

    End Sub


#End Region

End Class
