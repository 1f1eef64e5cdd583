Partial Class D3676
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.CommandStoreCurrent = New System.Windows.Forms.Button
		Me.commandLoadStored = New System.Windows.Forms.Button
		Me.CheckPGSTATLBuck1 = New System.Windows.Forms.CheckBox
		Me.checkIRQPushbutton = New System.Windows.Forms.CheckBox
		Me.VinActualBox = New System.Windows.Forms.TextBox
		Me.LDO3ActualBox = New System.Windows.Forms.TextBox
		Me.LDO2ActualBox = New System.Windows.Forms.TextBox
		Me.LDO1ActualBox = New System.Windows.Forms.TextBox
		Me.Buck4ActualBox = New System.Windows.Forms.TextBox
		Me.Buck3ActualBox = New System.Windows.Forms.TextBox
		Me.Buck2ActualBox = New System.Windows.Forms.TextBox
		Me.Buck1ActualBox = New System.Windows.Forms.TextBox
		Me.CommandSequencing = New System.Windows.Forms.Button
		Me.LDO1VrefBox = New System.Windows.Forms.TextBox
		Me.LDO4ActualBox = New System.Windows.Forms.TextBox
		Me.LDO3SetBox = New System.Windows.Forms.TextBox
		Me.CommandResistorNetwork = New System.Windows.Forms.Button
		Me.LDO1SetBox = New System.Windows.Forms.TextBox
		Me.LDO2VrefBox = New System.Windows.Forms.TextBox
		Me.LDO2SetBox = New System.Windows.Forms.TextBox
		Me.Check1 = New System.Windows.Forms.CheckBox
		Me.checkIRQOTShutdown = New System.Windows.Forms.CheckBox
		Me.CheckIRQHardReset = New System.Windows.Forms.CheckBox
		Me.checkIRQPGOODTimeout = New System.Windows.Forms.CheckBox
		Me.CheckIRQUVShutdown = New System.Windows.Forms.CheckBox
		Me.CheckIRQUVWarning = New System.Windows.Forms.CheckBox
		Me.CheckIRQOTWarning = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATLLDO3 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATLLDO2 = New System.Windows.Forms.CheckBox
		Me.commandLoadDefaults = New System.Windows.Forms.Button
		Me.comClearInterrupt = New System.Windows.Forms.Button
		Me.CheckPGSTATLLDO1 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATLBuck3 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATLBuck4 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATLBuck2 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATLLDO4 = New System.Windows.Forms.CheckBox
		Me.CommandAdvanced = New System.Windows.Forms.Button
		Me.Buck1NORMSetBox = New System.Windows.Forms.TextBox
		Me.Buck1NORMVrefBox = New System.Windows.Forms.TextBox
		Me.Buck1STBYVrefBox = New System.Windows.Forms.TextBox
		Me.Buck1STBYSetBox = New System.Windows.Forms.TextBox
		Me.Buck2NORMSetBox = New System.Windows.Forms.TextBox
		Me.Buck2NORMVrefBox = New System.Windows.Forms.TextBox
		Me.Buck2STBYVrefBox = New System.Windows.Forms.TextBox
		Me.Buck2STBYSetBox = New System.Windows.Forms.TextBox
		Me.Buck3NORMSetBox = New System.Windows.Forms.TextBox
		Me.Buck3NORMVrefBox = New System.Windows.Forms.TextBox
		Me.Buck3STBYVrefBox = New System.Windows.Forms.TextBox
		Me.Buck3STBYSetBox = New System.Windows.Forms.TextBox
		Me.Buck4NORMSetBox = New System.Windows.Forms.TextBox
		Me.Buck4NORMVrefBox = New System.Windows.Forms.TextBox
		Me.Buck4STBYVrefBox = New System.Windows.Forms.TextBox
		Me.Buck4STBYSetBox = New System.Windows.Forms.TextBox
		Me.CheckPGSTATRTBuck1 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTLDO3 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTLDO2 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTLDO1 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTBuck3 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTBuck4 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTBuck2 = New System.Windows.Forms.CheckBox
		Me.CheckPGSTATRTLDO4 = New System.Windows.Forms.CheckBox
		Me.comHardReset = New System.Windows.Forms.Button
		Me.LDO4SetBox = New System.Windows.Forms.TextBox
		Me.LDO4VrefBox = New System.Windows.Forms.TextBox
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line17 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line28 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line31 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line30 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line29 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line27 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line26 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line25 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line24 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line23 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line22 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line21 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line20 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line19 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line18 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line16 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.OptShutdownStoreNone = New System.Windows.Forms.RadioButton
		Me.OptShutdownStoreCurrent = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.OptStartupLoadDefault = New System.Windows.Forms.RadioButton
		Me.OptStartupLoadStored = New System.Windows.Forms.RadioButton
		Me.FrameLDO2Go = New System.Windows.Forms.Panel
		Me.OptBuck4Stby = New System.Windows.Forms.RadioButton
		Me.OptBuck4Norm = New System.Windows.Forms.RadioButton
		Me.FrameBuck3Go = New System.Windows.Forms.Panel
		Me.OptBuck3Stby = New System.Windows.Forms.RadioButton
		Me.OptBuck3Norm = New System.Windows.Forms.RadioButton
		Me.FrameBuck2Go = New System.Windows.Forms.Panel
		Me.OptBuck2Stby = New System.Windows.Forms.RadioButton
		Me.OptBuck2Norm = New System.Windows.Forms.RadioButton
		Me.frameBuck1Go = New System.Windows.Forms.Panel
		Me.OptBuck1Norm = New System.Windows.Forms.RadioButton
		Me.OptBuck1Stby = New System.Windows.Forms.RadioButton
		Me.ComboBoxBuck3Phase = New System.Windows.Forms.ComboBox
		Me.ComboBoxBuck3Freq = New System.Windows.Forms.ComboBox
		Me.ComboBoxBuck2Phase = New System.Windows.Forms.ComboBox
		Me.ComboBoxBuck2Freq = New System.Windows.Forms.ComboBox
		Me.ComboboxBuck1Phase = New System.Windows.Forms.ComboBox
		Me.ComboBoxBuck1Freq = New System.Windows.Forms.ComboBox
		Me.Buck3Mode = New System.Windows.Forms.GroupBox
		Me.optBuck3Skip = New System.Windows.Forms.RadioButton
		Me.optBuck3Burst = New System.Windows.Forms.RadioButton
		Me.optBuck3Forced = New System.Windows.Forms.RadioButton
		Me.Buck2Mode = New System.Windows.Forms.GroupBox
		Me.optBuck2Skip = New System.Windows.Forms.RadioButton
		Me.optBuck2Burst = New System.Windows.Forms.RadioButton
		Me.optBuck2Forced = New System.Windows.Forms.RadioButton
		Me.Buck1Mode = New System.Windows.Forms.GroupBox
		Me.optBuck1Forced = New System.Windows.Forms.RadioButton
		Me.optBuck1Burst = New System.Windows.Forms.RadioButton
		Me.optBuck1skip = New System.Windows.Forms.RadioButton
		Me.DVB2BreadBox = New System.Windows.Forms.TextBox
		Me.DVB2BwriteBox = New System.Windows.Forms.TextBox
		Me.DVB2AreadBox = New System.Windows.Forms.TextBox
		Me.DVB2AwriteBox = New System.Windows.Forms.TextBox
		Me.DVB1BreadBox = New System.Windows.Forms.TextBox
		Me.DVB1BwriteBox = New System.Windows.Forms.TextBox
		Me.DVB1AreadBox = New System.Windows.Forms.TextBox
		Me.DVB1AwriteBox = New System.Windows.Forms.TextBox
		Me.CNTRLreadBox = New System.Windows.Forms.TextBox
		Me.CNTRLwriteBox = New System.Windows.Forms.TextBox
		Me.SQD2writeBox = New System.Windows.Forms.TextBox
		Me.SQD2readBox = New System.Windows.Forms.TextBox
		Me.SQD1writeBox = New System.Windows.Forms.TextBox
		Me.SQD1readBox = New System.Windows.Forms.TextBox
		Me.BUCK2readBox = New System.Windows.Forms.TextBox
		Me.BUCK1readBox = New System.Windows.Forms.TextBox
		Me.BUCK3readBox = New System.Windows.Forms.TextBox
		Me.LDOAreadBox = New System.Windows.Forms.TextBox
		Me.BUCK4readBox = New System.Windows.Forms.TextBox
		Me.LDOBreadBox = New System.Windows.Forms.TextBox
		Me.PGSTATLBox = New System.Windows.Forms.TextBox
		Me.IRQSTATBox = New System.Windows.Forms.TextBox
		Me.LDOBwriteBox = New System.Windows.Forms.TextBox
		Me.LDOAwriteBox = New System.Windows.Forms.TextBox
		Me.BUCK4writeBox = New System.Windows.Forms.TextBox
		Me.checkAutoUpdateCommand = New System.Windows.Forms.CheckBox
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.commandStatusReadback = New System.Windows.Forms.Button
		Me.BUCK3writeBox = New System.Windows.Forms.TextBox
		Me.checkAutoUpdateStatus = New System.Windows.Forms.CheckBox
		Me.BUCK1writeBox = New System.Windows.Forms.TextBox
		Me.BUCK2writeBox = New System.Windows.Forms.TextBox
		Me.commandUpdatecommand = New System.Windows.Forms.Button
		Me.cmdQSView = New System.Windows.Forms.Button
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.RegulatorLabelB1 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.regREADlabel = New System.Windows.Forms.Label
		Me.L2DTV2reglabel = New System.Windows.Forms.Label
		Me.regWRITElabel = New System.Windows.Forms.Label
		Me.L2DTV1reglabel = New System.Windows.Forms.Label
		Me.B3DTV2reglabel = New System.Windows.Forms.Label
		Me.B3DTV1reglabel = New System.Windows.Forms.Label
		Me.B2DTV2reglabel = New System.Windows.Forms.Label
		Me.RegulatorLabelLDO4 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.B2DTV1reglabel = New System.Windows.Forms.Label
		Me.RegulatorLabelLDO3 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.VRRCRreglabel = New System.Windows.Forms.Label
		Me.Logo = New System.Windows.Forms.PictureBox
		Me.B1DTV2reglabel = New System.Windows.Forms.Label
		Me.B1DTV1reglabel = New System.Windows.Forms.Label
		Me.VCCRreglabel = New System.Windows.Forms.Label
		Me.SCR2reglabel = New System.Windows.Forms.Label
		Me.OVENreglabel = New System.Windows.Forms.Label
		Me.SCR1reglabel = New System.Windows.Forms.Label
		Me.StatusRegLabel = New System.Windows.Forms.Label
		Me.CommandRegLabel = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.RegulatorLabelLDO2 = New System.Windows.Forms.Label
		Me.RegulatorLabelLDO1 = New System.Windows.Forms.Label
		Me.InterruptFlag = New System.Windows.Forms.Label
		Me.RegulatorLabelB3 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.RegulatorLabelB2 = New System.Windows.Forms.Label
		Me.RegulatorLabelBB = New System.Windows.Forms.Label
		Me.ModeTextBox = New System.Windows.Forms.TextBox
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Buck1NormDACslider = New System.Windows.Forms.VScrollBar
		Me.B1NormVrefLabel = New System.Windows.Forms.Label
		Me.B1NormNomLabel = New System.Windows.Forms.Label
		Me.B1NormVLabel = New System.Windows.Forms.Label
		Me.B1NormVrefVLabel = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Buck1STBYDACslider = New System.Windows.Forms.VScrollBar
		Me.B1STBYVrefVLabel = New System.Windows.Forms.Label
		Me.B1STBYVLabel = New System.Windows.Forms.Label
		Me.B1STBYNomLabel = New System.Windows.Forms.Label
		Me.B1STBYVrefLabel = New System.Windows.Forms.Label
		Me.TabControl2 = New System.Windows.Forms.TabControl
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.Buck2NormDACslider = New System.Windows.Forms.VScrollBar
		Me.B2NormVrefLabel = New System.Windows.Forms.Label
		Me.B2NormNomLabel = New System.Windows.Forms.Label
		Me.B2NormVLabel = New System.Windows.Forms.Label
		Me.B2NormVrefVLabel = New System.Windows.Forms.Label
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.Buck2STBYDACslider = New System.Windows.Forms.VScrollBar
		Me.B2STBYVrefVLabel = New System.Windows.Forms.Label
		Me.B2STBYVLabel = New System.Windows.Forms.Label
		Me.B2STBYNomLabel = New System.Windows.Forms.Label
		Me.B2STBYVrefLabel = New System.Windows.Forms.Label
		Me.TabControl3 = New System.Windows.Forms.TabControl
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.Buck3NormDACslider = New System.Windows.Forms.VScrollBar
		Me.B3NormVrefLabel = New System.Windows.Forms.Label
		Me.B3NormNomLabel = New System.Windows.Forms.Label
		Me.B3NormVLabel = New System.Windows.Forms.Label
		Me.B3NormVrefVLabel = New System.Windows.Forms.Label
		Me.TabPage6 = New System.Windows.Forms.TabPage
		Me.Buck3STBYDACslider = New System.Windows.Forms.VScrollBar
		Me.B3STBYVrefVLabel = New System.Windows.Forms.Label
		Me.B3STBYVLabel = New System.Windows.Forms.Label
		Me.B3STBYNomLabel = New System.Windows.Forms.Label
		Me.B3STBYVrefLabel = New System.Windows.Forms.Label
		Me.TabControl4 = New System.Windows.Forms.TabControl
		Me.TabPage7 = New System.Windows.Forms.TabPage
		Me.Buck4NormDACslider = New System.Windows.Forms.VScrollBar
		Me.LDO2NormVrefLabel = New System.Windows.Forms.Label
		Me.LDO2NormNomLabel = New System.Windows.Forms.Label
		Me.LDO2NormVLabel = New System.Windows.Forms.Label
		Me.LDO2NormVrefVLabel = New System.Windows.Forms.Label
		Me.TabPage8 = New System.Windows.Forms.TabPage
		Me.Buck4STBYDACslider = New System.Windows.Forms.VScrollBar
		Me.LDO2STBYVrefVLabel = New System.Windows.Forms.Label
		Me.LDO2STBYVLabel = New System.Windows.Forms.Label
		Me.LDO2STBYNomLabel = New System.Windows.Forms.Label
		Me.LDO2STBYVrefLabel = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.DVB3AwriteBox = New System.Windows.Forms.TextBox
		Me.DVB3AreadBox = New System.Windows.Forms.TextBox
		Me.DVB3BwriteBox = New System.Windows.Forms.TextBox
		Me.DVB3BreadBox = New System.Windows.Forms.TextBox
		Me.DVB4AwriteBox = New System.Windows.Forms.TextBox
		Me.DVB4AreadBox = New System.Windows.Forms.TextBox
		Me.DVB4BwriteBox = New System.Windows.Forms.TextBox
		Me.DVB4BreadBox = New System.Windows.Forms.TextBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.MSKIRQwriteBox = New System.Windows.Forms.TextBox
		Me.MSKPGwriteBox = New System.Windows.Forms.TextBox
		Me.USERwriteBox = New System.Windows.Forms.TextBox
		Me.MSKIRQreadBox = New System.Windows.Forms.TextBox
		Me.MSKPGreadBox = New System.Windows.Forms.TextBox
		Me.USERreadBox = New System.Windows.Forms.TextBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.PGSTATRTBox = New System.Windows.Forms.TextBox
		Me.Buck4Mode = New System.Windows.Forms.GroupBox
		Me.optBuck4Skip = New System.Windows.Forms.RadioButton
		Me.optBuck4Burst = New System.Windows.Forms.RadioButton
		Me.optBuck4Forced = New System.Windows.Forms.RadioButton
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.ComboBoxBuck4Phase = New System.Windows.Forms.ComboBox
		Me.ComboBoxBuck4Freq = New System.Windows.Forms.ComboBox
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.ComboBoxdvdtBuck1 = New System.Windows.Forms.ComboBox
		Me.Label44 = New System.Windows.Forms.Label
		Me.ComboBoxdvdtBuck2 = New System.Windows.Forms.ComboBox
		Me.Label45 = New System.Windows.Forms.Label
		Me.ComboBoxdvdtBuck3 = New System.Windows.Forms.ComboBox
		Me.Label46 = New System.Windows.Forms.Label
		Me.ComboBoxdvdtBuck4 = New System.Windows.Forms.ComboBox
		Me.Label47 = New System.Windows.Forms.Label
		Me.ComboUVWarning = New System.Windows.Forms.ComboBox
		Me.Label39 = New System.Windows.Forms.Label
		Me.ComboOTWarning = New System.Windows.Forms.ComboBox
		Me.Label42 = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.FrameLDO2Go.SuspendLayout()
		Me.FrameBuck3Go.SuspendLayout()
		Me.FrameBuck2Go.SuspendLayout()
		Me.frameBuck1Go.SuspendLayout()
		Me.Buck3Mode.SuspendLayout()
		Me.Buck2Mode.SuspendLayout()
		Me.Buck1Mode.SuspendLayout()
		CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.TabControl2.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.TabControl3.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		Me.TabControl4.SuspendLayout()
		Me.TabPage7.SuspendLayout()
		Me.TabPage8.SuspendLayout()
		Me.Buck4Mode.SuspendLayout()
		Me.SuspendLayout()
		'
		'CommandStoreCurrent
		'
		Me.CommandStoreCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.CommandStoreCurrent.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandStoreCurrent.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CommandStoreCurrent.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandStoreCurrent.Location = New System.Drawing.Point(294, 810)
		Me.CommandStoreCurrent.Name = "CommandStoreCurrent"
		Me.CommandStoreCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandStoreCurrent.Size = New System.Drawing.Size(132, 42)
		Me.CommandStoreCurrent.TabIndex = 252
		Me.CommandStoreCurrent.Text = "Save Current Values"
		Me.ToolTip1.SetToolTip(Me.CommandStoreCurrent, "Saves current settings to disk, immediately")
		Me.CommandStoreCurrent.UseVisualStyleBackColor = False
		'
		'commandLoadStored
		'
		Me.commandLoadStored.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.commandLoadStored.Cursor = System.Windows.Forms.Cursors.Default
		Me.commandLoadStored.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.commandLoadStored.ForeColor = System.Drawing.SystemColors.ControlText
		Me.commandLoadStored.Location = New System.Drawing.Point(154, 810)
		Me.commandLoadStored.Name = "commandLoadStored"
		Me.commandLoadStored.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.commandLoadStored.Size = New System.Drawing.Size(132, 42)
		Me.commandLoadStored.TabIndex = 251
		Me.commandLoadStored.Text = "Load Stored Values"
		Me.ToolTip1.SetToolTip(Me.commandLoadStored, "Loads saved settings from disk, immediately")
		Me.commandLoadStored.UseVisualStyleBackColor = False
		'
		'CheckPGSTATLBuck1
		'
		Me.CheckPGSTATLBuck1.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckPGSTATLBuck1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckPGSTATLBuck1.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckPGSTATLBuck1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckPGSTATLBuck1.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckPGSTATLBuck1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CheckPGSTATLBuck1.Location = New System.Drawing.Point(1006, 395)
		Me.CheckPGSTATLBuck1.Name = "CheckPGSTATLBuck1"
		Me.CheckPGSTATLBuck1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckPGSTATLBuck1.Size = New System.Drawing.Size(100, 41)
		Me.CheckPGSTATLBuck1.TabIndex = 250
		Me.CheckPGSTATLBuck1.Text = "No Buck1 PG fault"
		Me.CheckPGSTATLBuck1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckPGSTATLBuck1, "Indicates the state of the LDO1 PGOOD bit")
		Me.CheckPGSTATLBuck1.UseVisualStyleBackColor = False
		'
		'checkIRQPushbutton
		'
		Me.checkIRQPushbutton.Appearance = System.Windows.Forms.Appearance.Button
		Me.checkIRQPushbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.checkIRQPushbutton.Cursor = System.Windows.Forms.Cursors.Default
		Me.checkIRQPushbutton.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.checkIRQPushbutton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.checkIRQPushbutton.Location = New System.Drawing.Point(898, 395)
		Me.checkIRQPushbutton.Name = "checkIRQPushbutton"
		Me.checkIRQPushbutton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.checkIRQPushbutton.Size = New System.Drawing.Size(100, 41)
		Me.checkIRQPushbutton.TabIndex = 249
		Me.checkIRQPushbutton.Text = "No Pushbutton IRQ"
		Me.checkIRQPushbutton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.checkIRQPushbutton, "Disused")
		Me.checkIRQPushbutton.UseVisualStyleBackColor = False
		'
		'VinActualBox
		'
		Me.VinActualBox.AcceptsReturn = True
		Me.VinActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.VinActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VinActualBox.Font = New System.Drawing.Font("Arial", CType(9.0!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VinActualBox.ForeColor = System.Drawing.Color.Black
		Me.VinActualBox.Location = New System.Drawing.Point(921, 480)
		Me.VinActualBox.MaxLength = 0
		Me.VinActualBox.Name = "VinActualBox"
		Me.VinActualBox.ReadOnly = True
		Me.VinActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VinActualBox.Size = New System.Drawing.Size(42, 25)
		Me.VinActualBox.TabIndex = 210
		Me.VinActualBox.TabStop = False
		Me.VinActualBox.Text = "5.00"
		Me.VinActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.VinActualBox, "Indicates the current measured value of VIN")
		'
		'LDO3ActualBox
		'
		Me.LDO3ActualBox.AcceptsReturn = True
		Me.LDO3ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO3ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO3ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO3ActualBox.ForeColor = System.Drawing.Color.Black
		Me.LDO3ActualBox.Location = New System.Drawing.Point(700, 480)
		Me.LDO3ActualBox.MaxLength = 0
		Me.LDO3ActualBox.Name = "LDO3ActualBox"
		Me.LDO3ActualBox.ReadOnly = True
		Me.LDO3ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO3ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.LDO3ActualBox.TabIndex = 204
		Me.LDO3ActualBox.TabStop = False
		Me.LDO3ActualBox.Text = "5.00"
		Me.LDO3ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO3ActualBox, "Indicates the current measured value of LDO3")
		'
		'LDO2ActualBox
		'
		Me.LDO2ActualBox.AcceptsReturn = True
		Me.LDO2ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO2ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO2ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO2ActualBox.ForeColor = System.Drawing.Color.Black
		Me.LDO2ActualBox.Location = New System.Drawing.Point(590, 480)
		Me.LDO2ActualBox.MaxLength = 0
		Me.LDO2ActualBox.Name = "LDO2ActualBox"
		Me.LDO2ActualBox.ReadOnly = True
		Me.LDO2ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO2ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.LDO2ActualBox.TabIndex = 201
		Me.LDO2ActualBox.TabStop = False
		Me.LDO2ActualBox.Text = "5.00"
		Me.LDO2ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO2ActualBox, "Indicates the current measured value of LDO2")
		'
		'LDO1ActualBox
		'
		Me.LDO1ActualBox.AcceptsReturn = True
		Me.LDO1ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO1ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO1ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO1ActualBox.ForeColor = System.Drawing.Color.Black
		Me.LDO1ActualBox.Location = New System.Drawing.Point(480, 480)
		Me.LDO1ActualBox.MaxLength = 0
		Me.LDO1ActualBox.Name = "LDO1ActualBox"
		Me.LDO1ActualBox.ReadOnly = True
		Me.LDO1ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO1ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.LDO1ActualBox.TabIndex = 198
		Me.LDO1ActualBox.TabStop = False
		Me.LDO1ActualBox.Text = "5.00"
		Me.LDO1ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO1ActualBox, "Indicates the current measured value of LDO1")
		'
		'Buck4ActualBox
		'
		Me.Buck4ActualBox.AcceptsReturn = True
		Me.Buck4ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.Buck4ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Buck4ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Buck4ActualBox.ForeColor = System.Drawing.Color.Black
		Me.Buck4ActualBox.Location = New System.Drawing.Point(370, 480)
		Me.Buck4ActualBox.MaxLength = 0
		Me.Buck4ActualBox.Name = "Buck4ActualBox"
		Me.Buck4ActualBox.ReadOnly = True
		Me.Buck4ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Buck4ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.Buck4ActualBox.TabIndex = 195
		Me.Buck4ActualBox.TabStop = False
		Me.Buck4ActualBox.Text = "5.00"
		Me.Buck4ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.Buck4ActualBox, "Indicates the current measured value of Buck-Boost")
		'
		'Buck3ActualBox
		'
		Me.Buck3ActualBox.AcceptsReturn = True
		Me.Buck3ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.Buck3ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Buck3ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Buck3ActualBox.ForeColor = System.Drawing.Color.Black
		Me.Buck3ActualBox.Location = New System.Drawing.Point(260, 480)
		Me.Buck3ActualBox.MaxLength = 0
		Me.Buck3ActualBox.Name = "Buck3ActualBox"
		Me.Buck3ActualBox.ReadOnly = True
		Me.Buck3ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Buck3ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.Buck3ActualBox.TabIndex = 192
		Me.Buck3ActualBox.TabStop = False
		Me.Buck3ActualBox.Text = "5.00"
		Me.Buck3ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.Buck3ActualBox, "Indicates the current measured value of Buck 3")
		'
		'Buck2ActualBox
		'
		Me.Buck2ActualBox.AcceptsReturn = True
		Me.Buck2ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.Buck2ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Buck2ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Buck2ActualBox.ForeColor = System.Drawing.Color.Black
		Me.Buck2ActualBox.Location = New System.Drawing.Point(150, 480)
		Me.Buck2ActualBox.MaxLength = 0
		Me.Buck2ActualBox.Name = "Buck2ActualBox"
		Me.Buck2ActualBox.ReadOnly = True
		Me.Buck2ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Buck2ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.Buck2ActualBox.TabIndex = 189
		Me.Buck2ActualBox.TabStop = False
		Me.Buck2ActualBox.Text = "5.00"
		Me.Buck2ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.Buck2ActualBox, "Indicates the current measured value of Buck 2")
		'
		'Buck1ActualBox
		'
		Me.Buck1ActualBox.AcceptsReturn = True
		Me.Buck1ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.Buck1ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Buck1ActualBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Buck1ActualBox.ForeColor = System.Drawing.Color.Black
		Me.Buck1ActualBox.Location = New System.Drawing.Point(40, 480)
		Me.Buck1ActualBox.MaxLength = 0
		Me.Buck1ActualBox.Name = "Buck1ActualBox"
		Me.Buck1ActualBox.ReadOnly = True
		Me.Buck1ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Buck1ActualBox.Size = New System.Drawing.Size(42, 24)
		Me.Buck1ActualBox.TabIndex = 186
		Me.Buck1ActualBox.TabStop = False
		Me.Buck1ActualBox.Text = "5.00"
		Me.Buck1ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.Buck1ActualBox, "Indicates the current measured value of Buck 1")
		'
		'CommandSequencing
		'
		Me.CommandSequencing.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.CommandSequencing.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandSequencing.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CommandSequencing.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandSequencing.Location = New System.Drawing.Point(1073, 810)
		Me.CommandSequencing.Name = "CommandSequencing"
		Me.CommandSequencing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandSequencing.Size = New System.Drawing.Size(132, 42)
		Me.CommandSequencing.TabIndex = 103
		Me.CommandSequencing.Text = "Change LTC3676 sequencing"
		Me.ToolTip1.SetToolTip(Me.CommandSequencing, "Calls up form to manage regulators directly or through a sequence table")
		Me.CommandSequencing.UseVisualStyleBackColor = False
		'
		'LDO1VrefBox
		'
		Me.LDO1VrefBox.AcceptsReturn = True
		Me.LDO1VrefBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO1VrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO1VrefBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO1VrefBox.ForeColor = System.Drawing.Color.Black
		Me.LDO1VrefBox.Location = New System.Drawing.Point(480, 360)
		Me.LDO1VrefBox.MaxLength = 0
		Me.LDO1VrefBox.Name = "LDO1VrefBox"
		Me.LDO1VrefBox.ReadOnly = True
		Me.LDO1VrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO1VrefBox.Size = New System.Drawing.Size(41, 24)
		Me.LDO1VrefBox.TabIndex = 99
		Me.LDO1VrefBox.TabStop = False
		Me.LDO1VrefBox.Text = "725"
		Me.LDO1VrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.LDO1VrefBox, "Current value of LDO1 reference voltage")
		'
		'LDO4ActualBox
		'
		Me.LDO4ActualBox.AcceptsReturn = True
		Me.LDO4ActualBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO4ActualBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO4ActualBox.Font = New System.Drawing.Font("Arial", CType(9.0!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO4ActualBox.ForeColor = System.Drawing.Color.Black
		Me.LDO4ActualBox.Location = New System.Drawing.Point(810, 480)
		Me.LDO4ActualBox.MaxLength = 0
		Me.LDO4ActualBox.Name = "LDO4ActualBox"
		Me.LDO4ActualBox.ReadOnly = True
		Me.LDO4ActualBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO4ActualBox.Size = New System.Drawing.Size(42, 25)
		Me.LDO4ActualBox.TabIndex = 75
		Me.LDO4ActualBox.TabStop = False
		Me.LDO4ActualBox.Text = "5.00"
		Me.LDO4ActualBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO4ActualBox, "Indicates the current measured value of LDO4")
		'
		'LDO3SetBox
		'
		Me.LDO3SetBox.AcceptsReturn = True
		Me.LDO3SetBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO3SetBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO3SetBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO3SetBox.ForeColor = System.Drawing.Color.Black
		Me.LDO3SetBox.Location = New System.Drawing.Point(700, 290)
		Me.LDO3SetBox.MaxLength = 0
		Me.LDO3SetBox.Name = "LDO3SetBox"
		Me.LDO3SetBox.ReadOnly = True
		Me.LDO3SetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO3SetBox.Size = New System.Drawing.Size(42, 24)
		Me.LDO3SetBox.TabIndex = 68
		Me.LDO3SetBox.TabStop = False
		Me.LDO3SetBox.Text = "5.00"
		Me.LDO3SetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO3SetBox, "LDO3 output voltage")
		'
		'CommandResistorNetwork
		'
		Me.CommandResistorNetwork.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.CommandResistorNetwork.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandResistorNetwork.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CommandResistorNetwork.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandResistorNetwork.Location = New System.Drawing.Point(934, 810)
		Me.CommandResistorNetwork.Name = "CommandResistorNetwork"
		Me.CommandResistorNetwork.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandResistorNetwork.Size = New System.Drawing.Size(132, 42)
		Me.CommandResistorNetwork.TabIndex = 52
		Me.CommandResistorNetwork.Text = "Change Resistor Divider Networks"
		Me.ToolTip1.SetToolTip(Me.CommandResistorNetwork, "Calls up form to manage regulator feedback resistor dividers")
		Me.CommandResistorNetwork.UseVisualStyleBackColor = False
		'
		'LDO1SetBox
		'
		Me.LDO1SetBox.AcceptsReturn = True
		Me.LDO1SetBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO1SetBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO1SetBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO1SetBox.ForeColor = System.Drawing.Color.Black
		Me.LDO1SetBox.Location = New System.Drawing.Point(480, 290)
		Me.LDO1SetBox.MaxLength = 0
		Me.LDO1SetBox.Name = "LDO1SetBox"
		Me.LDO1SetBox.ReadOnly = True
		Me.LDO1SetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO1SetBox.Size = New System.Drawing.Size(42, 24)
		Me.LDO1SetBox.TabIndex = 43
		Me.LDO1SetBox.TabStop = False
		Me.LDO1SetBox.Text = "5.00"
		Me.LDO1SetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO1SetBox, "Currently set LDO1 output voltage")
		'
		'LDO2VrefBox
		'
		Me.LDO2VrefBox.AcceptsReturn = True
		Me.LDO2VrefBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO2VrefBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO2VrefBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO2VrefBox.ForeColor = System.Drawing.Color.Black
		Me.LDO2VrefBox.Location = New System.Drawing.Point(590, 360)
		Me.LDO2VrefBox.MaxLength = 0
		Me.LDO2VrefBox.Name = "LDO2VrefBox"
		Me.LDO2VrefBox.ReadOnly = True
		Me.LDO2VrefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO2VrefBox.Size = New System.Drawing.Size(41, 24)
		Me.LDO2VrefBox.TabIndex = 40
		Me.LDO2VrefBox.TabStop = False
		Me.LDO2VrefBox.Text = "725"
		Me.LDO2VrefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.LDO2VrefBox, "Current value of Buck-Boost reference voltage")
		'
		'LDO2SetBox
		'
		Me.LDO2SetBox.AcceptsReturn = True
		Me.LDO2SetBox.BackColor = System.Drawing.SystemColors.Control
		Me.LDO2SetBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LDO2SetBox.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LDO2SetBox.ForeColor = System.Drawing.Color.Black
		Me.LDO2SetBox.Location = New System.Drawing.Point(590, 290)
		Me.LDO2SetBox.MaxLength = 0
		Me.LDO2SetBox.Name = "LDO2SetBox"
		Me.LDO2SetBox.ReadOnly = True
		Me.LDO2SetBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LDO2SetBox.Size = New System.Drawing.Size(42, 24)
		Me.LDO2SetBox.TabIndex = 39
		Me.LDO2SetBox.TabStop = False
		Me.LDO2SetBox.Text = "1.60"
		Me.LDO2SetBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.LDO2SetBox, "Currently set Buck-Boost output voltage")
		'
		'Check1
		'
		Me.Check1.Appearance = System.Windows.Forms.Appearance.Button
		Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.Location = New System.Drawing.Point(898, 115)
		Me.Check1.Name = "Check1"
		Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1.Size = New System.Drawing.Size(100, 41)
		Me.Check1.TabIndex = 38
		Me.Check1.Text = "Disused"
		Me.Check1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.Check1, "State of the TSD /IRQ bit")
		Me.Check1.UseVisualStyleBackColor = False
		'
		'checkIRQOTShutdown
		'
		Me.checkIRQOTShutdown.Appearance = System.Windows.Forms.Appearance.Button
		Me.checkIRQOTShutdown.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.checkIRQOTShutdown.Cursor = System.Windows.Forms.Cursors.Default
		Me.checkIRQOTShutdown.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.checkIRQOTShutdown.ForeColor = System.Drawing.SystemColors.ControlText
		Me.checkIRQOTShutdown.Location = New System.Drawing.Point(898, 155)
		Me.checkIRQOTShutdown.Name = "checkIRQOTShutdown"
		Me.checkIRQOTShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.checkIRQOTShutdown.Size = New System.Drawing.Size(100, 41)
		Me.checkIRQOTShutdown.TabIndex = 37
		Me.checkIRQOTShutdown.Text = "No OT Shutdown IRQ"
		Me.checkIRQOTShutdown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.checkIRQOTShutdown, "State of the HOT /IRQ bit")
		Me.checkIRQOTShutdown.UseVisualStyleBackColor = False
		'
		'CheckIRQHardReset
		'
		Me.CheckIRQHardReset.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckIRQHardReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckIRQHardReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckIRQHardReset.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckIRQHardReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckIRQHardReset.Location = New System.Drawing.Point(898, 355)
		Me.CheckIRQHardReset.Name = "CheckIRQHardReset"
		Me.CheckIRQHardReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckIRQHardReset.Size = New System.Drawing.Size(100, 41)
		Me.CheckIRQHardReset.TabIndex = 36
		Me.CheckIRQHardReset.Text = "No Hard Reset IRQ"
		Me.CheckIRQHardReset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckIRQHardReset, "Disused")
		Me.CheckIRQHardReset.UseVisualStyleBackColor = False
		'
		'checkIRQPGOODTimeout
		'
		Me.checkIRQPGOODTimeout.Appearance = System.Windows.Forms.Appearance.Button
		Me.checkIRQPGOODTimeout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.checkIRQPGOODTimeout.Cursor = System.Windows.Forms.Cursors.Default
		Me.checkIRQPGOODTimeout.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.checkIRQPGOODTimeout.ForeColor = System.Drawing.SystemColors.ControlText
		Me.checkIRQPGOODTimeout.Location = New System.Drawing.Point(898, 315)
		Me.checkIRQPGOODTimeout.Name = "checkIRQPGOODTimeout"
		Me.checkIRQPGOODTimeout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.checkIRQPGOODTimeout.Size = New System.Drawing.Size(100, 41)
		Me.checkIRQPGOODTimeout.TabIndex = 35
		Me.checkIRQPGOODTimeout.Text = "No PGOOD Timeout IRQ"
		Me.checkIRQPGOODTimeout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.checkIRQPGOODTimeout, "Disused")
		Me.checkIRQPGOODTimeout.UseVisualStyleBackColor = False
		'
		'CheckIRQUVShutdown
		'
		Me.CheckIRQUVShutdown.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckIRQUVShutdown.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckIRQUVShutdown.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckIRQUVShutdown.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckIRQUVShutdown.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckIRQUVShutdown.Location = New System.Drawing.Point(898, 235)
		Me.CheckIRQUVShutdown.Name = "CheckIRQUVShutdown"
		Me.CheckIRQUVShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckIRQUVShutdown.Size = New System.Drawing.Size(100, 41)
		Me.CheckIRQUVShutdown.TabIndex = 34
		Me.CheckIRQUVShutdown.Text = "No UV Shutdown IRQ"
		Me.CheckIRQUVShutdown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckIRQUVShutdown, "State of the UV /IRQ bit")
		Me.CheckIRQUVShutdown.UseVisualStyleBackColor = False
		'
		'CheckIRQUVWarning
		'
		Me.CheckIRQUVWarning.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckIRQUVWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckIRQUVWarning.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckIRQUVWarning.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckIRQUVWarning.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckIRQUVWarning.Location = New System.Drawing.Point(898, 275)
		Me.CheckIRQUVWarning.Name = "CheckIRQUVWarning"
		Me.CheckIRQUVWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckIRQUVWarning.Size = New System.Drawing.Size(100, 41)
		Me.CheckIRQUVWarning.TabIndex = 33
		Me.CheckIRQUVWarning.Text = "No UV Warning IRQ"
		Me.CheckIRQUVWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckIRQUVWarning, "State of the PGOOD SD /IRQ bit")
		Me.CheckIRQUVWarning.UseVisualStyleBackColor = False
		'
		'CheckIRQOTWarning
		'
		Me.CheckIRQOTWarning.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckIRQOTWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckIRQOTWarning.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckIRQOTWarning.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckIRQOTWarning.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckIRQOTWarning.Location = New System.Drawing.Point(898, 195)
		Me.CheckIRQOTWarning.Name = "CheckIRQOTWarning"
		Me.CheckIRQOTWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckIRQOTWarning.Size = New System.Drawing.Size(100, 41)
		Me.CheckIRQOTWarning.TabIndex = 32
		Me.CheckIRQOTWarning.Text = "No OT Warning IRQ"
		Me.CheckIRQOTWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckIRQOTWarning, "State of the UVLO /IRQ bit")
		Me.CheckIRQOTWarning.UseVisualStyleBackColor = False
		'
		'CheckPGSTATLLDO3
		'
		Me.CheckPGSTATLLDO3.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckPGSTATLLDO3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckPGSTATLLDO3.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckPGSTATLLDO3.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckPGSTATLLDO3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckPGSTATLLDO3.Location = New System.Drawing.Point(1006, 155)
		Me.CheckPGSTATLLDO3.Name = "CheckPGSTATLLDO3"
		Me.CheckPGSTATLLDO3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckPGSTATLLDO3.Size = New System.Drawing.Size(100, 41)
		Me.CheckPGSTATLLDO3.TabIndex = 31
		Me.CheckPGSTATLLDO3.Text = "No LDO3 PG fault"
		Me.CheckPGSTATLLDO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckPGSTATLLDO3, "State of the LDO3 PGOOD bit")
		Me.CheckPGSTATLLDO3.UseVisualStyleBackColor = False
		'
		'CheckPGSTATLLDO2
		'
		Me.CheckPGSTATLLDO2.Appearance = System.Windows.Forms.Appearance.Button
		Me.CheckPGSTATLLDO2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CheckPGSTATLLDO2.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckPGSTATLLDO2.Font = New System.Drawing.Font("Arial Narrow", CType(7.2!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckPGSTATLLDO2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckPGSTATLLDO2.Location = New System.Drawing.Point(1006, 195)
		Me.CheckPGSTATLLDO2.Name = "CheckPGSTATLLDO2"
		Me.CheckPGSTATLLDO2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckPGSTATLLDO2.Size = New System.Drawing.Size(100, 41)
		Me.CheckPGSTATLLDO2.TabIndex = 30
		Me.CheckPGSTATLLDO2.Text = "No LDO2 PG fault"
		Me.CheckPGSTATLLDO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CheckPGSTATLLDO2, "State of the LDO2 PGOOD bit")
		Me.CheckPGSTATLLDO2.UseVisualStyleBackColor = False
		'
		'commandLoadDefaults
		'
		Me.commandLoadDefaults.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.commandLoadDefaults.Cursor = System.Windows.Forms.Cursors.Default
		Me.commandLoadDefaults.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.commandLoadDefaults.ForeColor = System.Drawing.SystemColors.ControlText
		Me.commandLoadDefaults.Location = New System.Drawing.Point(14, 810)
		Me.commandLoadDefaults.Name = "commandLoadDefaults"
		Me.commandLoadDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.commandLoadDefaults.Size = New System.Drawing.Size(132, 42)
		Me.commandLoadDefaults.TabIndex = 19
		Me.commandLoadDefaults.Text = "Load Factory Defaults"
		Me.ToolTip1.SetToolTip(Me.commandLoadDefaults, "Load default values, immediately")
		Me.commandLoadDefaults.UseVisualStyleBackColor = False
		'
		'comClearInterrupt
		'
		Me.comClearInterrupt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.comClearInterrupt.Cursor = System.Windows.Forms.Cursors.Default
		Me.comClearInterrupt.Font = New System.Drawing.Font("Arial", CType(8.4!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comClearInterrupt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.comClearInterrupt.Location = New System.Drawing.Point(1022, 532)
		Me.comClearInterrupt.Name = "comClearInterrupt"
		Me.comClearInterrupt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comClearInterrupt.Size = New System.Drawing.Size(82, 42)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
	End Sub
#End Region 
End Class
