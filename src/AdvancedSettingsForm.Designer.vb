<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedSettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboHardResetTime = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(930, 393)
        Me.cmdOK.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(92, 32)
        Me.cmdOK.TabIndex = 6
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(118, 57)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Buck 1: PGOOD not forced low while slewing"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(420, 57)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox6.TabIndex = 13
        Me.CheckBox6.Text = "Buck 1: Wait for Output < 300mV"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(138, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 39)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "PGOOD Behavior"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(434, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 50)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Wait for output < 300mV"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(420, 97)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox7.TabIndex = 24
        Me.CheckBox7.Text = "Buck 2: Wait for Output < 300mV"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(420, 137)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox8.TabIndex = 25
        Me.CheckBox8.Text = "Buck 3: Wait for Output < 300mV"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(420, 177)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(146, 44)
        Me.CheckBox9.TabIndex = 26
        Me.CheckBox9.Text = "Buck 4: Wait for Output < 300mV"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(420, 217)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox10.TabIndex = 27
        Me.CheckBox10.Text = "LDO2: Wait for Output < 300mV"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(420, 257)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox11.TabIndex = 28
        Me.CheckBox11.Text = "LDO3: Wait for Output < 300mV"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(420, 297)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox12.TabIndex = 29
        Me.CheckBox12.Text = "LDO4: Wait for Output < 300mV"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(118, 117)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox2.TabIndex = 30
        Me.CheckBox2.Text = "Buck 2: PGOOD not forced low while slewing"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(118, 177)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox3.TabIndex = 31
        Me.CheckBox3.Text = "Buck 3: PGOOD not forced low while slewing"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(118, 237)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox4.TabIndex = 32
        Me.CheckBox4.Text = "Buck 4: PGOOD not forced low while slewing"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(273, 203)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox16.TabIndex = 37
        Me.CheckBox16.Text = "Buck 4: Ignore PWR_ON and Keep Alive"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(273, 152)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox15.TabIndex = 36
        Me.CheckBox15.Text = "Buck 3: Ignore PWR_ON and Keep Alive"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(273, 101)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox14.TabIndex = 35
        Me.CheckBox14.Text = "Buck 2: Ignore PWR_ON and Keep Alive"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(289, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 39)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Keep Alive"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(273, 50)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox13.TabIndex = 33
        Me.CheckBox13.Text = "Buck 1: Ignore PWR_ON and Keep Alive"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(273, 254)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox17.TabIndex = 38
        Me.CheckBox17.Text = "LDO2: Ignore PWR_ON and Keep Alive"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(273, 305)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox18.TabIndex = 39
        Me.CheckBox18.Text = "LDO3: Ignore PWR_ON and Keep Alive"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(273, 356)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(133, 57)
        Me.CheckBox19.TabIndex = 40
        Me.CheckBox19.Text = "LDO4: Ignore PWR_ON and Keep Alive"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(580, 296)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox26.TabIndex = 48
        Me.CheckBox26.Text = "Mask Pushbutton Status"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(580, 256)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox25.TabIndex = 47
        Me.CheckBox25.Text = "Mask Hard Reset"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(580, 216)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox24.TabIndex = 46
        Me.CheckBox24.Text = "Mask PGOOD Timeout"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(580, 176)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(146, 44)
        Me.CheckBox23.TabIndex = 45
        Me.CheckBox23.Text = "Mask Undervoltage Warning"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(580, 136)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox22.TabIndex = 44
        Me.CheckBox22.Text = "Mask Undevoltage Shutdown"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(580, 96)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(181, 44)
        Me.CheckBox21.TabIndex = 43
        Me.CheckBox21.Text = "Mask Overtemperature Warning"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(594, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 50)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Interrrupt Masks"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(580, 56)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(181, 44)
        Me.CheckBox20.TabIndex = 41
        Me.CheckBox20.Text = "Mask Overtemperature Shutdown"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.Location = New System.Drawing.Point(767, 336)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox34.TabIndex = 58
        Me.CheckBox34.Text = "Allow Buck 1 PGOOD fault"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.Location = New System.Drawing.Point(767, 296)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox33.TabIndex = 57
        Me.CheckBox33.Text = "Allow Buck 2 PGOOD fault"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.Location = New System.Drawing.Point(767, 256)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox32.TabIndex = 56
        Me.CheckBox32.Text = "Allow Buck 3 PGOOD fault"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(767, 216)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox31.TabIndex = 55
        Me.CheckBox31.Text = "Allow Buck 4 PGOOD fault"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.Location = New System.Drawing.Point(767, 176)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(146, 44)
        Me.CheckBox30.TabIndex = 54
        Me.CheckBox30.Text = "Allow LDO 1 PGOOD fault"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(767, 136)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox29.TabIndex = 53
        Me.CheckBox29.Text = "Allow LDO 2 PGOOD fault"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(767, 96)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox28.TabIndex = 52
        Me.CheckBox28.Text = "Allow LDO 3 PGOOD fault"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(781, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 50)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Power Good Masks"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(767, 56)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox27.TabIndex = 50
        Me.CheckBox27.Text = "Allow LDO 4 PGOOD fault"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(942, 336)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox5.TabIndex = 67
        Me.CheckBox5.Text = "Bit 0"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.Location = New System.Drawing.Point(942, 296)
        Me.CheckBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox35.TabIndex = 66
        Me.CheckBox35.Text = "Bit 1"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.Location = New System.Drawing.Point(942, 256)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox36.TabIndex = 65
        Me.CheckBox36.Text = "Bit 2"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.Location = New System.Drawing.Point(942, 216)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox37.TabIndex = 64
        Me.CheckBox37.Text = "Bit 3"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.Location = New System.Drawing.Point(942, 176)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(146, 44)
        Me.CheckBox38.TabIndex = 63
        Me.CheckBox38.Text = "Bit 4"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.Location = New System.Drawing.Point(942, 136)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox39.TabIndex = 62
        Me.CheckBox39.Text = "Bit 5"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.Location = New System.Drawing.Point(942, 96)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox40.TabIndex = 61
        Me.CheckBox40.Text = "Bit 6"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(919, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 50)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "User Register bits"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox41
        '
        Me.CheckBox41.Location = New System.Drawing.Point(942, 56)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(157, 44)
        Me.CheckBox41.TabIndex = 59
        Me.CheckBox41.Text = "Bit 7"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 60)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Push Button Hard Reset Time"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboHardResetTime
        '
        Me.ComboHardResetTime.FormattingEnabled = True
        Me.ComboHardResetTime.Items.AddRange(New Object() {"10s", "5s"})
        Me.ComboHardResetTime.Location = New System.Drawing.Point(25, 73)
        Me.ComboHardResetTime.Name = "ComboHardResetTime"
        Me.ComboHardResetTime.Size = New System.Drawing.Size(60, 24)
        Me.ComboHardResetTime.TabIndex = 69
        '
        'AdvancedSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1043, 427)
        Me.Controls.Add(Me.ComboHardResetTime)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox35)
        Me.Controls.Add(Me.CheckBox36)
        Me.Controls.Add(Me.CheckBox37)
        Me.Controls.Add(Me.CheckBox38)
        Me.Controls.Add(Me.CheckBox39)
        Me.Controls.Add(Me.CheckBox40)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CheckBox41)
        Me.Controls.Add(Me.CheckBox34)
        Me.Controls.Add(Me.CheckBox33)
        Me.Controls.Add(Me.CheckBox32)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "AdvancedSettingsForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advanced Settings"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboHardResetTime As System.Windows.Forms.ComboBox
End Class
