Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ButtonDirectMode = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.ButtonB1 = New System.Windows.Forms.CheckBox
        Me.B1DirectActual = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.dipswitchCheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonB2 = New System.Windows.Forms.CheckBox
        Me.B2DirectActual = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.dipswitchCheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonB3 = New System.Windows.Forms.CheckBox
        Me.B3DirectActual = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.dipswitchCheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonB4 = New System.Windows.Forms.CheckBox
        Me.B4DirectActual = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.dipswitchCheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButtonLDO2 = New System.Windows.Forms.CheckBox
        Me.LDO2DirectActual = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.dipswitchCheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonLDO3 = New System.Windows.Forms.CheckBox
        Me.LDO3DirectActual = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.dipswitchCheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonLDO4 = New System.Windows.Forms.CheckBox
        Me.LDO4DirectActual = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonSequenceMode = New System.Windows.Forms.CheckBox
        Me.DownloadTableButton = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.B1InputComboBox = New System.Windows.Forms.ComboBox
        Me.B1DelayComboBox = New System.Windows.Forms.ComboBox
        Me.B1ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.B1TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.B2InputComboBox = New System.Windows.Forms.ComboBox
        Me.B2DelayComboBox = New System.Windows.Forms.ComboBox
        Me.B2ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.B2TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.B3InputComboBox = New System.Windows.Forms.ComboBox
        Me.B3DelayComboBox = New System.Windows.Forms.ComboBox
        Me.B3ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.B3TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.B4InputComboBox = New System.Windows.Forms.ComboBox
        Me.B4DelayComboBox = New System.Windows.Forms.ComboBox
        Me.B4ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.B4TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.LDO2InputComboBox = New System.Windows.Forms.ComboBox
        Me.LDO2DelayComboBox = New System.Windows.Forms.ComboBox
        Me.LDO2ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.LDO2TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.LDO3InputComboBox = New System.Windows.Forms.ComboBox
        Me.LDO3DelayComboBox = New System.Windows.Forms.ComboBox
        Me.LDO3ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.LDO3TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.LDO4InputComboBox = New System.Windows.Forms.ComboBox
        Me.LDO4DelayComboBox = New System.Windows.Forms.ComboBox
        Me.LDO4ThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.LDO4TableActualTextBox = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.PWRONInputComboBox = New System.Windows.Forms.ComboBox
        Me.PWRONDelayComboBox = New System.Windows.Forms.ComboBox
        Me.PWRONThresholdTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.PWRONTableActualTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label64 = New System.Windows.Forms.Label
        Me.ComboBuck1Down = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.ComboBuck2Down = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.ComboBuck3Down = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.ComboBuck4Down = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.ComboLDO2Down = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboLDO3Down = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.ComboLDO4Down = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.cmdOK = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(470, 370)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ButtonDirectMode)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.ButtonB1)
        Me.TabPage1.Controls.Add(Me.B1DirectActual)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ButtonB2)
        Me.TabPage1.Controls.Add(Me.B2DirectActual)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ButtonB3)
        Me.TabPage1.Controls.Add(Me.B3DirectActual)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.ButtonB4)
        Me.TabPage1.Controls.Add(Me.B4DirectActual)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox4)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ButtonLDO2)
        Me.TabPage1.Controls.Add(Me.LDO2DirectActual)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox5)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ButtonLDO3)
        Me.TabPage1.Controls.Add(Me.LDO3DirectActual)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.dipswitchCheckBox6)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.ButtonLDO4)
        Me.TabPage1.Controls.Add(Me.LDO4DirectActual)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(462, 341)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Direct Mode"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ButtonDirectMode
        '
        Me.ButtonDirectMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonDirectMode.BackColor = System.Drawing.Color.Red
        Me.ButtonDirectMode.Location = New System.Drawing.Point(10, 10)
        Me.ButtonDirectMode.Name = "ButtonDirectMode"
        Me.ButtonDirectMode.Size = New System.Drawing.Size(220, 28)
        Me.ButtonDirectMode.TabIndex = 2
        Me.ButtonDirectMode.Text = "Direct Mode is disabled"
        Me.ButtonDirectMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonDirectMode.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 18)
        Me.Label19.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(290, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 18)
        Me.Label20.TabIndex = 4
        '
        'ButtonB1
        '
        Me.ButtonB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB1.BackColor = System.Drawing.Color.Red
        Me.ButtonB1.Location = New System.Drawing.Point(90, 72)
        Me.ButtonB1.Name = "ButtonB1"
        Me.ButtonB1.Size = New System.Drawing.Size(180, 28)
        Me.ButtonB1.TabIndex = 5
        Me.ButtonB1.Text = "Buck 1 is disabled"
        Me.ButtonB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB1.UseVisualStyleBackColor = False
        '
        'B1DirectActual
        '
        Me.B1DirectActual.Location = New System.Drawing.Point(290, 75)
        Me.B1DirectActual.Name = "B1DirectActual"
        Me.B1DirectActual.ReadOnly = True
        Me.B1DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.B1DirectActual.TabIndex = 6
        Me.B1DirectActual.TabStop = False
        Me.B1DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(342, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 18)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "V"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(370, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 18)
        Me.Label8.TabIndex = 8
        '
        'dipswitchCheckBox1
        '
        Me.dipswitchCheckBox1.Location = New System.Drawing.Point(20, 112)
        Me.dipswitchCheckBox1.Name = "dipswitchCheckBox1"
        Me.dipswitchCheckBox1.Size = New System.Drawing.Size(20, 20)
        Me.dipswitchCheckBox1.TabIndex = 9
        Me.dipswitchCheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(42, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 18)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Buck 2"
        '
        'ButtonB2
        '
        Me.ButtonB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB2.BackColor = System.Drawing.Color.Red
        Me.ButtonB2.Location = New System.Drawing.Point(90, 108)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(180, 28)
        Me.ButtonB2.TabIndex = 11
        Me.ButtonB2.Text = "Buck 2 is disabled"
        Me.ButtonB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB2.UseVisualStyleBackColor = False
        '
        'B2DirectActual
        '
        Me.B2DirectActual.Location = New System.Drawing.Point(290, 111)
        Me.B2DirectActual.Name = "B2DirectActual"
        Me.B2DirectActual.ReadOnly = True
        Me.B2DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.B2DirectActual.TabIndex = 12
        Me.B2DirectActual.TabStop = False
        Me.B2DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(342, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 18)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "V"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(370, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 18)
        Me.Label10.TabIndex = 14
        '
        'dipswitchCheckBox2
        '
        Me.dipswitchCheckBox2.Location = New System.Drawing.Point(20, 148)
        Me.dipswitchCheckBox2.Name = "dipswitchCheckBox2"
        Me.dipswitchCheckBox2.Size = New System.Drawing.Size(20, 20)
        Me.dipswitchCheckBox2.TabIndex = 15
        Me.dipswitchCheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(42, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 18)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Buck 3"
        '
        'ButtonB3
        '
        Me.ButtonB3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB3.BackColor = System.Drawing.Color.Red
        Me.ButtonB3.Location = New System.Drawing.Point(90, 144)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(180, 28)
        Me.ButtonB3.TabIndex = 17
        Me.ButtonB3.Text = "Buck 3 is disabled"
        Me.ButtonB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'B3DirectActual
        '
        Me.B3DirectActual.Location = New System.Drawing.Point(290, 147)
        Me.B3DirectActual.Name = "B3DirectActual"
        Me.B3DirectActual.ReadOnly = True
        Me.B3DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.B3DirectActual.TabIndex = 18
        Me.B3DirectActual.TabStop = False
        Me.B3DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(342, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 18)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "V"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(370, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 18)
        Me.Label12.TabIndex = 20
        '
        'dipswitchCheckBox3
        '
        Me.dipswitchCheckBox3.Location = New System.Drawing.Point(20, 184)
        Me.dipswitchCheckBox3.Name = "dipswitchCheckBox3"
        Me.dipswitchCheckBox3.Size = New System.Drawing.Size(20, 20)
        Me.dipswitchCheckBox3.TabIndex = 21
        Me.dipswitchCheckBox3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(42, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 18)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Buck 4"
        '
        'ButtonB4
        '
        Me.ButtonB4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonB4.BackColor = System.Drawing.Color.Red
        Me.ButtonB4.Location = New System.Drawing.Point(90, 180)
        Me.ButtonB4.Name = "ButtonB4"
        Me.ButtonB4.Size = New System.Drawing.Size(180, 28)
        Me.ButtonB4.TabIndex = 23
        Me.ButtonB4.Text = "Buck 4 is disabled"
        Me.ButtonB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonB4.UseVisualStyleBackColor = False
        '
        'B4DirectActual
        '
        Me.B4DirectActual.Location = New System.Drawing.Point(290, 183)
        Me.B4DirectActual.Name = "B4DirectActual"
        Me.B4DirectActual.ReadOnly = True
        Me.B4DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.B4DirectActual.TabIndex = 24
        Me.B4DirectActual.TabStop = False
        Me.B4DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(342, 186)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 18)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "V"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(370, 186)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 18)
        Me.Label14.TabIndex = 26
        '
        'dipswitchCheckBox4
        '
        Me.dipswitchCheckBox4.Location = New System.Drawing.Point(20, 220)
        Me.dipswitchCheckBox4.Name = "dipswitchCheckBox4"
        Me.dipswitchCheckBox4.Size = New System.Drawing.Size(20, 20)
        Me.dipswitchCheckBox4.TabIndex = 27
        Me.dipswitchCheckBox4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(42, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 18)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "LDO2"
        '
        'ButtonLDO2
        '
        Me.ButtonLDO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonLDO2.BackColor = System.Drawing.Color.Red
        Me.ButtonLDO2.Location = New System.Drawing.Point(90, 216)
        Me.ButtonLDO2.Name = "ButtonLDO2"
        Me.ButtonLDO2.Size = New System.Drawing.Size(180, 28)
        Me.ButtonLDO2.TabIndex = 29
        Me.ButtonLDO2.Text = "LDO2 is disabled"
        Me.ButtonLDO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonLDO2.UseVisualStyleBackColor = False
        '
        'LDO2DirectActual
        '
        Me.LDO2DirectActual.Location = New System.Drawing.Point(290, 219)
        Me.LDO2DirectActual.Name = "LDO2DirectActual"
        Me.LDO2DirectActual.ReadOnly = True
        Me.LDO2DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.LDO2DirectActual.TabIndex = 30
        Me.LDO2DirectActual.TabStop = False
        Me.LDO2DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(342, 222)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 18)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "V"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(370, 222)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 18)
        Me.Label16.TabIndex = 32
        '
        'dipswitchCheckBox5
        '
        Me.dipswitchCheckBox5.Location = New System.Drawing.Point(20, 256)
        Me.dipswitchCheckBox5.Name = "dipswitchCheckBox5"
        Me.dipswitchCheckBox5.Size = New System.Drawing.Size(20, 20)
        Me.dipswitchCheckBox5.TabIndex = 33
        Me.dipswitchCheckBox5.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(42, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 18)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "LDO3"
        '
        'ButtonLDO3
        '
        Me.ButtonLDO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonLDO3.BackColor = System.Drawing.Color.Red
        Me.ButtonLDO3.Location = New System.Drawing.Point(90, 252)
        Me.ButtonLDO3.Name = "ButtonLDO3"
        Me.ButtonLDO3.Size = New System.Drawing.Size(180, 28)
        Me.ButtonLDO3.TabIndex = 35
        Me.ButtonLDO3.Text = "LDO3 is disabled"
        Me.ButtonLDO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonLDO3.UseVisualStyleBackColor = False
        '
        'LDO3DirectActual
        '
        Me.LDO3DirectActual.Location = New System.Drawing.Point(290, 255)
        Me.LDO3DirectActual.Name = "LDO3DirectActual"
        Me.LDO3DirectActual.ReadOnly = True
        Me.LDO3DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.LDO3DirectActual.TabIndex = 36
        Me.LDO3DirectActual.TabStop = False
        Me.LDO3DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(342, 258)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 18)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "V"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(370, 258)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 18)
        Me.Label18.TabIndex = 38
        '
        'dipswitchCheckBox6
        '
        Me.dipswitchCheckBox6.Location = New System.Drawing.Point(20, 292)
        Me.dipswitchCheckBox6.Name = "dipswitchCheckBox6"
        Me.dipswitchCheckBox6.Size = New System.Drawing.Size(20, 20)
        Me.dipswitchCheckBox6.TabIndex = 39
        Me.dipswitchCheckBox6.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(42, 294)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 18)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "LDO4"
        '
        'ButtonLDO4
        '
        Me.ButtonLDO4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonLDO4.BackColor = System.Drawing.Color.Red
        Me.ButtonLDO4.Location = New System.Drawing.Point(90, 288)
        Me.ButtonLDO4.Name = "ButtonLDO4"
        Me.ButtonLDO4.Size = New System.Drawing.Size(180, 28)
        Me.ButtonLDO4.TabIndex = 41
        Me.ButtonLDO4.Text = "LDO4 is disabled"
        Me.ButtonLDO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonLDO4.UseVisualStyleBackColor = False
        '
        'LDO4DirectActual
        '
        Me.LDO4DirectActual.Location = New System.Drawing.Point(290, 291)
        Me.LDO4DirectActual.Name = "LDO4DirectActual"
        Me.LDO4DirectActual.ReadOnly = True
        Me.LDO4DirectActual.Size = New System.Drawing.Size(50, 22)
        Me.LDO4DirectActual.TabIndex = 42
        Me.LDO4DirectActual.TabStop = False
        Me.LDO4DirectActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(342, 294)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 18)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "V"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(370, 294)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 18)
        Me.Label32.TabIndex = 44
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2, Me.LineShape3, Me.LineShape4, Me.LineShape5, Me.LineShape6, Me.LineShape7})
        Me.ShapeContainer1.Size = New System.Drawing.Size(462, 341)
        Me.ShapeContainer1.TabIndex = 45
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 4
        Me.LineShape1.X2 = 456
        Me.LineShape1.Y1 = 66
        Me.LineShape1.Y2 = 66
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 4
        Me.LineShape2.X2 = 456
        Me.LineShape2.Y1 = 102
        Me.LineShape2.Y2 = 102
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 4
        Me.LineShape3.X2 = 456
        Me.LineShape3.Y1 = 138
        Me.LineShape3.Y2 = 138
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 4
        Me.LineShape4.X2 = 456
        Me.LineShape4.Y1 = 174
        Me.LineShape4.Y2 = 174
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 4
        Me.LineShape5.X2 = 456
        Me.LineShape5.Y1 = 210
        Me.LineShape5.Y2 = 210
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 4
        Me.LineShape6.X2 = 456
        Me.LineShape6.Y1 = 246
        Me.LineShape6.Y2 = 246
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 4
        Me.LineShape7.X2 = 456
        Me.LineShape7.Y1 = 282
        Me.LineShape7.Y2 = 282
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonSequenceMode)
        Me.TabPage2.Controls.Add(Me.DownloadTableButton)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.B1InputComboBox)
        Me.TabPage2.Controls.Add(Me.B1DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B1ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.B1TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.B2InputComboBox)
        Me.TabPage2.Controls.Add(Me.B2DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B2ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.B2TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.B3InputComboBox)
        Me.TabPage2.Controls.Add(Me.B3DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B3ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.B3TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.B4InputComboBox)
        Me.TabPage2.Controls.Add(Me.B4DelayComboBox)
        Me.TabPage2.Controls.Add(Me.B4ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.B4TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.LDO2InputComboBox)
        Me.TabPage2.Controls.Add(Me.LDO2DelayComboBox)
        Me.TabPage2.Controls.Add(Me.LDO2ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.LDO2TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.LDO3InputComboBox)
        Me.TabPage2.Controls.Add(Me.LDO3DelayComboBox)
        Me.TabPage2.Controls.Add(Me.LDO3ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.LDO3TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.LDO4InputComboBox)
        Me.TabPage2.Controls.Add(Me.LDO4DelayComboBox)
        Me.TabPage2.Controls.Add(Me.LDO4ThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.LDO4TableActualTextBox)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.PWRONInputComboBox)
        Me.TabPage2.Controls.Add(Me.PWRONDelayComboBox)
        Me.TabPage2.Controls.Add(Me.PWRONThresholdTextBox)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.PWRONTableActualTextBox)
        Me.TabPage2.Controls.Add(Me.ShapeContainer2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(462, 341)
        Me.TabPage2.TabIndex = 46
        Me.TabPage2.Text = "Sequence Table"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonSequenceMode
        '
        Me.ButtonSequenceMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.ButtonSequenceMode.BackColor = System.Drawing.Color.Red
        Me.ButtonSequenceMode.Location = New System.Drawing.Point(10, 10)
        Me.ButtonSequenceMode.Name = "ButtonSequenceMode"
        Me.ButtonSequenceMode.Size = New System.Drawing.Size(220, 28)
        Me.ButtonSequenceMode.TabIndex = 47
        Me.ButtonSequenceMode.Text = "Sequence Mode is disabled"
        Me.ButtonSequenceMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSequenceMode.UseVisualStyleBackColor = False
        '
        'DownloadTableButton
        '
        Me.DownloadTableButton.Location = New System.Drawing.Point(250, 10)
        Me.DownloadTableButton.Name = "DownloadTableButton"
        Me.DownloadTableButton.Size = New System.Drawing.Size(200, 28)
        Me.DownloadTableButton.TabIndex = 48
        Me.DownloadTableButton.Text = "Download Table"
        Me.DownloadTableButton.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(80, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 18)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Input"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(210, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 18)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Delay"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(280, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 18)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Threshold"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(370, 50)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 18)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Actual"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 50)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 18)
        Me.Label41.TabIndex = 53
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(10, 75)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 18)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "Buck 1"
        '
        'B1InputComboBox
        '
        Me.B1InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO2 PGOOD", "LDO3 PGOOD", "LDO4 PGOOD", "Buck 2 PGOOD", "Buck 3 PGOOD", "Buck 4 PGOOD"})
        Me.B1InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B1InputComboBox.FormattingEnabled = True
        Me.B1InputComboBox.Location = New System.Drawing.Point(80, 72)
        Me.B1InputComboBox.Name = "B1InputComboBox"
        Me.B1InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.B1InputComboBox.TabIndex = 55
        '
        'B1DelayComboBox
        '
        Me.B1DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.B1DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B1DelayComboBox.FormattingEnabled = True
        Me.B1DelayComboBox.Location = New System.Drawing.Point(210, 72)
        Me.B1DelayComboBox.Name = "B1DelayComboBox"
        Me.B1DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.B1DelayComboBox.TabIndex = 56
        '
        'B1ThresholdTextBox
        '
        Me.B1ThresholdTextBox.Location = New System.Drawing.Point(280, 72)
        Me.B1ThresholdTextBox.Mask = "0.000"
        Me.B1ThresholdTextBox.Name = "B1ThresholdTextBox"
        Me.B1ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.B1ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.B1ThresholdTextBox.TabIndex = 57
        Me.B1ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(342, 75)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 18)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "V"
        '
        'B1TableActualTextBox
        '
        Me.B1TableActualTextBox.Location = New System.Drawing.Point(370, 72)
        Me.B1TableActualTextBox.Name = "B1TableActualTextBox"
        Me.B1TableActualTextBox.ReadOnly = True
        Me.B1TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.B1TableActualTextBox.TabIndex = 59
        Me.B1TableActualTextBox.TabStop = False
        Me.B1TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 107)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 18)
        Me.Label43.TabIndex = 60
        Me.Label43.Text = "Buck 2"
        '
        'B2InputComboBox
        '
        Me.B2InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO2 PGOOD", "LDO3 PGOOD", "LDO4 PGOOD", "Buck 1 PGOOD", "Buck 3 PGOOD", "Buck 4 PGOOD"})
        Me.B2InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B2InputComboBox.FormattingEnabled = True
        Me.B2InputComboBox.Location = New System.Drawing.Point(80, 104)
        Me.B2InputComboBox.Name = "B2InputComboBox"
        Me.B2InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.B2InputComboBox.TabIndex = 61
        '
        'B2DelayComboBox
        '
        Me.B2DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.B2DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B2DelayComboBox.FormattingEnabled = True
        Me.B2DelayComboBox.Location = New System.Drawing.Point(210, 104)
        Me.B2DelayComboBox.Name = "B2DelayComboBox"
        Me.B2DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.B2DelayComboBox.TabIndex = 62
        '
        'B2ThresholdTextBox
        '
        Me.B2ThresholdTextBox.Location = New System.Drawing.Point(280, 104)
        Me.B2ThresholdTextBox.Mask = "0.000"
        Me.B2ThresholdTextBox.Name = "B2ThresholdTextBox"
        Me.B2ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.B2ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.B2ThresholdTextBox.TabIndex = 63
        Me.B2ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(342, 107)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 18)
        Me.Label34.TabIndex = 64
        Me.Label34.Text = "V"
        '
        'B2TableActualTextBox
        '
        Me.B2TableActualTextBox.Location = New System.Drawing.Point(370, 104)
        Me.B2TableActualTextBox.Name = "B2TableActualTextBox"
        Me.B2TableActualTextBox.ReadOnly = True
        Me.B2TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.B2TableActualTextBox.TabIndex = 65
        Me.B2TableActualTextBox.TabStop = False
        Me.B2TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 139)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 18)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "Buck 3"
        '
        'B3InputComboBox
        '
        Me.B3InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO2 PGOOD", "LDO3 PGOOD", "LDO4 PGOOD", "Buck 1 PGOOD", "Buck 2 PGOOD", "Buck 4 PGOOD"})
        Me.B3InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B3InputComboBox.FormattingEnabled = True
        Me.B3InputComboBox.Location = New System.Drawing.Point(80, 136)
        Me.B3InputComboBox.Name = "B3InputComboBox"
        Me.B3InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.B3InputComboBox.TabIndex = 67
        '
        'B3DelayComboBox
        '
        Me.B3DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.B3DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B3DelayComboBox.FormattingEnabled = True
        Me.B3DelayComboBox.Location = New System.Drawing.Point(210, 136)
        Me.B3DelayComboBox.Name = "B3DelayComboBox"
        Me.B3DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.B3DelayComboBox.TabIndex = 68
        '
        'B3ThresholdTextBox
        '
        Me.B3ThresholdTextBox.Location = New System.Drawing.Point(280, 136)
        Me.B3ThresholdTextBox.Mask = "0.000"
        Me.B3ThresholdTextBox.Name = "B3ThresholdTextBox"
        Me.B3ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.B3ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.B3ThresholdTextBox.TabIndex = 69
        Me.B3ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(342, 139)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 18)
        Me.Label35.TabIndex = 70
        Me.Label35.Text = "V"
        '
        'B3TableActualTextBox
        '
        Me.B3TableActualTextBox.Location = New System.Drawing.Point(370, 136)
        Me.B3TableActualTextBox.Name = "B3TableActualTextBox"
        Me.B3TableActualTextBox.ReadOnly = True
        Me.B3TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.B3TableActualTextBox.TabIndex = 71
        Me.B3TableActualTextBox.TabStop = False
        Me.B3TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 171)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 18)
        Me.Label45.TabIndex = 72
        Me.Label45.Text = "Buck 4"
        '
        'B4InputComboBox
        '
        Me.B4InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO2 PGOOD", "LDO3 PGOOD", "LDO4 PGOOD", "Buck 1 PGOOD", "Buck 2 PGOOD", "Buck 3 PGOOD"})
        Me.B4InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B4InputComboBox.FormattingEnabled = True
        Me.B4InputComboBox.Location = New System.Drawing.Point(80, 168)
        Me.B4InputComboBox.Name = "B4InputComboBox"
        Me.B4InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.B4InputComboBox.TabIndex = 73
        '
        'B4DelayComboBox
        '
        Me.B4DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.B4DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B4DelayComboBox.FormattingEnabled = True
        Me.B4DelayComboBox.Location = New System.Drawing.Point(210, 168)
        Me.B4DelayComboBox.Name = "B4DelayComboBox"
        Me.B4DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.B4DelayComboBox.TabIndex = 74
        '
        'B4ThresholdTextBox
        '
        Me.B4ThresholdTextBox.Location = New System.Drawing.Point(280, 168)
        Me.B4ThresholdTextBox.Mask = "0.000"
        Me.B4ThresholdTextBox.Name = "B4ThresholdTextBox"
        Me.B4ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.B4ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.B4ThresholdTextBox.TabIndex = 75
        Me.B4ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(342, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 18)
        Me.Label36.TabIndex = 76
        Me.Label36.Text = "V"
        '
        'B4TableActualTextBox
        '
        Me.B4TableActualTextBox.Location = New System.Drawing.Point(370, 168)
        Me.B4TableActualTextBox.Name = "B4TableActualTextBox"
        Me.B4TableActualTextBox.ReadOnly = True
        Me.B4TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.B4TableActualTextBox.TabIndex = 77
        Me.B4TableActualTextBox.TabStop = False
        Me.B4TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 203)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 18)
        Me.Label48.TabIndex = 78
        Me.Label48.Text = "LDO2"
        '
        'LDO2InputComboBox
        '
        Me.LDO2InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO3 PGOOD", "LDO4 PGOOD", "Buck 1 PGOOD", "Buck 2 PGOOD", "Buck 3 PGOOD", "Buck 4 PGOOD"})
        Me.LDO2InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO2InputComboBox.FormattingEnabled = True
        Me.LDO2InputComboBox.Location = New System.Drawing.Point(80, 200)
        Me.LDO2InputComboBox.Name = "LDO2InputComboBox"
        Me.LDO2InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.LDO2InputComboBox.TabIndex = 79
        '
        'LDO2DelayComboBox
        '
        Me.LDO2DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.LDO2DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO2DelayComboBox.FormattingEnabled = True
        Me.LDO2DelayComboBox.Location = New System.Drawing.Point(210, 200)
        Me.LDO2DelayComboBox.Name = "LDO2DelayComboBox"
        Me.LDO2DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.LDO2DelayComboBox.TabIndex = 80
        '
        'LDO2ThresholdTextBox
        '
        Me.LDO2ThresholdTextBox.Location = New System.Drawing.Point(280, 200)
        Me.LDO2ThresholdTextBox.Mask = "0.000"
        Me.LDO2ThresholdTextBox.Name = "LDO2ThresholdTextBox"
        Me.LDO2ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.LDO2ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.LDO2ThresholdTextBox.TabIndex = 81
        Me.LDO2ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(342, 203)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 18)
        Me.Label37.TabIndex = 82
        Me.Label37.Text = "V"
        '
        'LDO2TableActualTextBox
        '
        Me.LDO2TableActualTextBox.Location = New System.Drawing.Point(370, 200)
        Me.LDO2TableActualTextBox.Name = "LDO2TableActualTextBox"
        Me.LDO2TableActualTextBox.ReadOnly = True
        Me.LDO2TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.LDO2TableActualTextBox.TabIndex = 83
        Me.LDO2TableActualTextBox.TabStop = False
        Me.LDO2TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(10, 235)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 18)
        Me.Label49.TabIndex = 84
        Me.Label49.Text = "LDO3"
        '
        'LDO3InputComboBox
        '
        Me.LDO3InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO2 PGOOD", "LDO4 PGOOD", "Buck 1 PGOOD", "Buck 2 PGOOD", "Buck 3 PGOOD", "Buck 4 PGOOD"})
        Me.LDO3InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO3InputComboBox.FormattingEnabled = True
        Me.LDO3InputComboBox.Location = New System.Drawing.Point(80, 232)
        Me.LDO3InputComboBox.Name = "LDO3InputComboBox"
        Me.LDO3InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.LDO3InputComboBox.TabIndex = 85
        '
        'LDO3DelayComboBox
        '
        Me.LDO3DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.LDO3DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO3DelayComboBox.FormattingEnabled = True
        Me.LDO3DelayComboBox.Location = New System.Drawing.Point(210, 232)
        Me.LDO3DelayComboBox.Name = "LDO3DelayComboBox"
        Me.LDO3DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.LDO3DelayComboBox.TabIndex = 86
        '
        'LDO3ThresholdTextBox
        '
        Me.LDO3ThresholdTextBox.Location = New System.Drawing.Point(280, 232)
        Me.LDO3ThresholdTextBox.Mask = "0.000"
        Me.LDO3ThresholdTextBox.Name = "LDO3ThresholdTextBox"
        Me.LDO3ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.LDO3ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.LDO3ThresholdTextBox.TabIndex = 87
        Me.LDO3ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(342, 235)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 18)
        Me.Label38.TabIndex = 88
        Me.Label38.Text = "V"
        '
        'LDO3TableActualTextBox
        '
        Me.LDO3TableActualTextBox.Location = New System.Drawing.Point(370, 232)
        Me.LDO3TableActualTextBox.Name = "LDO3TableActualTextBox"
        Me.LDO3TableActualTextBox.ReadOnly = True
        Me.LDO3TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.LDO3TableActualTextBox.TabIndex = 89
        Me.LDO3TableActualTextBox.TabStop = False
        Me.LDO3TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 267)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 18)
        Me.Label50.TabIndex = 90
        Me.Label50.Text = "LDO4"
        '
        'LDO4InputComboBox
        '
        Me.LDO4InputComboBox.Items.AddRange(New Object() {"EN/UV", "WAKE", "LDO2 PGOOD", "LDO3 PGOOD", "Buck 1 PGOOD", "Buck 2 PGOOD", "Buck 3 PGOOD", "Buck 4 PGOOD"})
        Me.LDO4InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO4InputComboBox.FormattingEnabled = True
        Me.LDO4InputComboBox.Location = New System.Drawing.Point(80, 264)
        Me.LDO4InputComboBox.Name = "LDO4InputComboBox"
        Me.LDO4InputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.LDO4InputComboBox.TabIndex = 91
        '
        'LDO4DelayComboBox
        '
        Me.LDO4DelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.LDO4DelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LDO4DelayComboBox.FormattingEnabled = True
        Me.LDO4DelayComboBox.Location = New System.Drawing.Point(210, 264)
        Me.LDO4DelayComboBox.Name = "LDO4DelayComboBox"
        Me.LDO4DelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.LDO4DelayComboBox.TabIndex = 92
        '
        'LDO4ThresholdTextBox
        '
        Me.LDO4ThresholdTextBox.Location = New System.Drawing.Point(280, 264)
        Me.LDO4ThresholdTextBox.Mask = "0.000"
        Me.LDO4ThresholdTextBox.Name = "LDO4ThresholdTextBox"
        Me.LDO4ThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.LDO4ThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.LDO4ThresholdTextBox.TabIndex = 93
        Me.LDO4ThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(342, 267)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 18)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "V"
        '
        'LDO4TableActualTextBox
        '
        Me.LDO4TableActualTextBox.Location = New System.Drawing.Point(370, 264)
        Me.LDO4TableActualTextBox.Name = "LDO4TableActualTextBox"
        Me.LDO4TableActualTextBox.ReadOnly = True
        Me.LDO4TableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.LDO4TableActualTextBox.TabIndex = 95
        Me.LDO4TableActualTextBox.TabStop = False
        Me.LDO4TableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 299)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(65, 18)
        Me.Label51.TabIndex = 96
        Me.Label51.Text = "PWR_ON"
        '
        'PWRONInputComboBox
        '
        Me.PWRONInputComboBox.Items.AddRange(New Object() {"EN/UV", "LDO2 PGOOD", "LDO3 PGOOD", "LDO4 PGOOD", "Buck 1 PGOOD", "Buck 2 PGOOD", "Buck 3 PGOOD", "Buck 4 PGOOD"})
        Me.PWRONInputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PWRONInputComboBox.FormattingEnabled = True
        Me.PWRONInputComboBox.Location = New System.Drawing.Point(80, 296)
        Me.PWRONInputComboBox.Name = "PWRONInputComboBox"
        Me.PWRONInputComboBox.Size = New System.Drawing.Size(120, 21)
        Me.PWRONInputComboBox.TabIndex = 97
        '
        'PWRONDelayComboBox
        '
        Me.PWRONDelayComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.PWRONDelayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PWRONDelayComboBox.FormattingEnabled = True
        Me.PWRONDelayComboBox.Location = New System.Drawing.Point(210, 296)
        Me.PWRONDelayComboBox.Name = "PWRONDelayComboBox"
        Me.PWRONDelayComboBox.Size = New System.Drawing.Size(60, 21)
        Me.PWRONDelayComboBox.TabIndex = 98
        '
        'PWRONThresholdTextBox
        '
        Me.PWRONThresholdTextBox.Location = New System.Drawing.Point(280, 296)
        Me.PWRONThresholdTextBox.Mask = "0.000"
        Me.PWRONThresholdTextBox.Name = "PWRONThresholdTextBox"
        Me.PWRONThresholdTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.PWRONThresholdTextBox.Size = New System.Drawing.Size(60, 22)
        Me.PWRONThresholdTextBox.TabIndex = 99
        Me.PWRONThresholdTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(342, 299)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 18)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "V"
        '
        'PWRONTableActualTextBox
        '
        Me.PWRONTableActualTextBox.Location = New System.Drawing.Point(370, 296)
        Me.PWRONTableActualTextBox.Name = "PWRONTableActualTextBox"
        Me.PWRONTableActualTextBox.ReadOnly = True
        Me.PWRONTableActualTextBox.Size = New System.Drawing.Size(50, 22)
        Me.PWRONTableActualTextBox.TabIndex = 101
        Me.PWRONTableActualTextBox.TabStop = False
        Me.PWRONTableActualTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape8, Me.LineShape9, Me.LineShape10, Me.LineShape11, Me.LineShape12, Me.LineShape13, Me.LineShape14, Me.LineShape15, Me.LineShape16, Me.LineShape17, Me.LineShape18, Me.LineShape19, Me.LineShape20})
        Me.ShapeContainer2.Size = New System.Drawing.Size(462, 341)
        Me.ShapeContainer2.TabIndex = 102
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 4
        Me.LineShape8.X2 = 456
        Me.LineShape8.Y1 = 44
        Me.LineShape8.Y2 = 44
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 4
        Me.LineShape9.X2 = 456
        Me.LineShape9.Y1 = 68
        Me.LineShape9.Y2 = 68
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 4
        Me.LineShape10.X2 = 456
        Me.LineShape10.Y1 = 100
        Me.LineShape10.Y2 = 100
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 4
        Me.LineShape11.X2 = 456
        Me.LineShape11.Y1 = 132
        Me.LineShape11.Y2 = 132
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 4
        Me.LineShape12.X2 = 456
        Me.LineShape12.Y1 = 164
        Me.LineShape12.Y2 = 164
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 4
        Me.LineShape13.X2 = 456
        Me.LineShape13.Y1 = 196
        Me.LineShape13.Y2 = 196
        '
        'LineShape14
        '
        Me.LineShape14.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 4
        Me.LineShape14.X2 = 456
        Me.LineShape14.Y1 = 228
        Me.LineShape14.Y2 = 228
        '
        'LineShape15
        '
        Me.LineShape15.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 4
        Me.LineShape15.X2 = 456
        Me.LineShape15.Y1 = 260
        Me.LineShape15.Y2 = 260
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 4
        Me.LineShape16.X2 = 456
        Me.LineShape16.Y1 = 292
        Me.LineShape16.Y2 = 292
        '
        'LineShape17
        '
        Me.LineShape17.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 4
        Me.LineShape17.X2 = 456
        Me.LineShape17.Y1 = 324
        Me.LineShape17.Y2 = 324
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 4
        Me.LineShape18.X2 = 456
        Me.LineShape18.Y1 = 335
        Me.LineShape18.Y2 = 335
        '
        'LineShape19
        '
        Me.LineShape19.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 4
        Me.LineShape19.X2 = 456
        Me.LineShape19.Y1 = 336
        Me.LineShape19.Y2 = 336
        '
        'LineShape20
        '
        Me.LineShape20.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 4
        Me.LineShape20.X2 = 456
        Me.LineShape20.Y1 = 337
        Me.LineShape20.Y2 = 337
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.ComboBuck1Down)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.ComboBuck2Down)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.ComboBuck3Down)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.ComboBuck4Down)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.ComboLDO2Down)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.ComboLDO3Down)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.ComboLDO4Down)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.ShapeContainer3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(462, 341)
        Me.TabPage3.TabIndex = 103
        Me.TabPage3.Text = "Power Down"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(20, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 18)
        Me.Label64.TabIndex = 104
        Me.Label64.Text = "Buck 1"
        '
        'ComboBuck1Down
        '
        Me.ComboBuck1Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBuck1Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBuck1Down.FormattingEnabled = True
        Me.ComboBuck1Down.Location = New System.Drawing.Point(110, 20)
        Me.ComboBuck1Down.Name = "ComboBuck1Down"
        Me.ComboBuck1Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboBuck1Down.TabIndex = 105
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(20, 59)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 18)
        Me.Label58.TabIndex = 106
        Me.Label58.Text = "Buck 2"
        '
        'ComboBuck2Down
        '
        Me.ComboBuck2Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBuck2Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBuck2Down.FormattingEnabled = True
        Me.ComboBuck2Down.Location = New System.Drawing.Point(110, 56)
        Me.ComboBuck2Down.Name = "ComboBuck2Down"
        Me.ComboBuck2Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboBuck2Down.TabIndex = 107
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(20, 95)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 18)
        Me.Label59.TabIndex = 108
        Me.Label59.Text = "Buck 3"
        '
        'ComboBuck3Down
        '
        Me.ComboBuck3Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBuck3Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBuck3Down.FormattingEnabled = True
        Me.ComboBuck3Down.Location = New System.Drawing.Point(110, 92)
        Me.ComboBuck3Down.Name = "ComboBuck3Down"
        Me.ComboBuck3Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboBuck3Down.TabIndex = 109
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(20, 131)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 18)
        Me.Label60.TabIndex = 110
        Me.Label60.Text = "Buck 4"
        '
        'ComboBuck4Down
        '
        Me.ComboBuck4Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBuck4Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBuck4Down.FormattingEnabled = True
        Me.ComboBuck4Down.Location = New System.Drawing.Point(110, 128)
        Me.ComboBuck4Down.Name = "ComboBuck4Down"
        Me.ComboBuck4Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboBuck4Down.TabIndex = 111
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(20, 167)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 18)
        Me.Label61.TabIndex = 112
        Me.Label61.Text = "LDO2"
        '
        'ComboLDO2Down
        '
        Me.ComboLDO2Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboLDO2Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLDO2Down.FormattingEnabled = True
        Me.ComboLDO2Down.Location = New System.Drawing.Point(110, 164)
        Me.ComboLDO2Down.Name = "ComboLDO2Down"
        Me.ComboLDO2Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboLDO2Down.TabIndex = 113
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(20, 203)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 18)
        Me.Label62.TabIndex = 114
        Me.Label62.Text = "LDO3"
        '
        'ComboLDO3Down
        '
        Me.ComboLDO3Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboLDO3Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLDO3Down.FormattingEnabled = True
        Me.ComboLDO3Down.Location = New System.Drawing.Point(110, 200)
        Me.ComboLDO3Down.Name = "ComboLDO3Down"
        Me.ComboLDO3Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboLDO3Down.TabIndex = 115
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(20, 239)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(80, 18)
        Me.Label63.TabIndex = 116
        Me.Label63.Text = "LDO4"
        '
        'ComboLDO4Down
        '
        Me.ComboLDO4Down.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboLDO4Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLDO4Down.FormattingEnabled = True
        Me.ComboLDO4Down.Location = New System.Drawing.Point(110, 236)
        Me.ComboLDO4Down.Name = "ComboLDO4Down"
        Me.ComboLDO4Down.Size = New System.Drawing.Size(80, 21)
        Me.ComboLDO4Down.TabIndex = 117
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(220, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 18)
        Me.Label26.TabIndex = 118
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(340, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 18)
        Me.Label27.TabIndex = 119
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(220, 56)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 18)
        Me.Label28.TabIndex = 120
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(340, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 18)
        Me.Label29.TabIndex = 121
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(220, 92)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 18)
        Me.Label30.TabIndex = 122
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(340, 92)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 18)
        Me.Label33.TabIndex = 123
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(220, 128)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(100, 18)
        Me.Label46.TabIndex = 124
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(340, 128)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 18)
        Me.Label47.TabIndex = 125
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(220, 164)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 18)
        Me.Label52.TabIndex = 126
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(340, 164)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(100, 18)
        Me.Label53.TabIndex = 127
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(220, 200)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(100, 18)
        Me.Label54.TabIndex = 128
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(340, 200)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 18)
        Me.Label56.TabIndex = 129
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(220, 236)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(100, 18)
        Me.Label57.TabIndex = 130
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape21, Me.LineShape22, Me.LineShape23, Me.LineShape24, Me.LineShape25, Me.LineShape26})
        Me.ShapeContainer3.Size = New System.Drawing.Size(462, 341)
        Me.ShapeContainer3.TabIndex = 131
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape21
        '
        Me.LineShape21.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.X1 = 4
        Me.LineShape21.X2 = 456
        Me.LineShape21.Y1 = 50
        Me.LineShape21.Y2 = 50
        '
        'LineShape22
        '
        Me.LineShape22.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.X1 = 4
        Me.LineShape22.X2 = 456
        Me.LineShape22.Y1 = 86
        Me.LineShape22.Y2 = 86
        '
        'LineShape23
        '
        Me.LineShape23.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 4
        Me.LineShape23.X2 = 456
        Me.LineShape23.Y1 = 122
        Me.LineShape23.Y2 = 122
        '
        'LineShape24
        '
        Me.LineShape24.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 4
        Me.LineShape24.X2 = 456
        Me.LineShape24.Y1 = 158
        Me.LineShape24.Y2 = 158
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 4
        Me.LineShape25.X2 = 456
        Me.LineShape25.Y1 = 194
        Me.LineShape25.Y2 = 194
        '
        'LineShape26
        '
        Me.LineShape26.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 4
        Me.LineShape26.X2 = 456
        Me.LineShape26.Y1 = 230
        Me.LineShape26.Y2 = 230
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(378, 386)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(100, 30)
        Me.cmdOK.TabIndex = 132
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'Sequencingform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 424)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sequencingform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sequencing"
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
