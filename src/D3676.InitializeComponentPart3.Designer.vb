Partial Class D3676
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Frame1.Size = New System.Drawing.Size(161, 72)
        Me.Frame1.TabIndex = 253
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Startup"
        '
        'OptStartupLoadDefault
        '
        Me.OptStartupLoadDefault.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptStartupLoadDefault.Checked = True
        Me.OptStartupLoadDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptStartupLoadDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptStartupLoadDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptStartupLoadDefault.Location = New System.Drawing.Point(6, 44)
        Me.OptStartupLoadDefault.Name = "OptStartupLoadDefault"
        Me.OptStartupLoadDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptStartupLoadDefault.Size = New System.Drawing.Size(141, 25)
        Me.OptStartupLoadDefault.TabIndex = 256
        Me.OptStartupLoadDefault.TabStop = True
        Me.OptStartupLoadDefault.Text = "Load Default"
        Me.OptStartupLoadDefault.UseVisualStyleBackColor = False
        '
        'OptStartupLoadStored
        '
        Me.OptStartupLoadStored.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptStartupLoadStored.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptStartupLoadStored.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptStartupLoadStored.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptStartupLoadStored.Location = New System.Drawing.Point(6, 24)
        Me.OptStartupLoadStored.Name = "OptStartupLoadStored"
        Me.OptStartupLoadStored.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptStartupLoadStored.Size = New System.Drawing.Size(141, 25)
        Me.OptStartupLoadStored.TabIndex = 255
        Me.OptStartupLoadStored.Text = "Load Stored"
        Me.OptStartupLoadStored.UseVisualStyleBackColor = False
        '
        'FrameLDO2Go
        '
        Me.FrameLDO2Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrameLDO2Go.Controls.Add(Me.OptBuck4Stby)
        Me.FrameLDO2Go.Controls.Add(Me.OptBuck4Norm)
        Me.FrameLDO2Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameLDO2Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameLDO2Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameLDO2Go.Location = New System.Drawing.Point(343, 392)
        Me.FrameLDO2Go.Name = "FrameLDO2Go"
        Me.FrameLDO2Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameLDO2Go.Size = New System.Drawing.Size(105, 50)
        Me.FrameLDO2Go.TabIndex = 246
        '
        'OptBuck4Stby
        '
        Me.OptBuck4Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck4Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck4Stby.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck4Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck4Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck4Stby.Name = "OptBuck4Stby"
        Me.OptBuck4Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck4Stby.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck4Stby.TabIndex = 248
        Me.OptBuck4Stby.TabStop = True
        Me.OptBuck4Stby.Text = "Stndby DAC"
        Me.OptBuck4Stby.UseVisualStyleBackColor = False
        '
        'OptBuck4Norm
        '
        Me.OptBuck4Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck4Norm.Checked = True
        Me.OptBuck4Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck4Norm.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck4Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck4Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck4Norm.Name = "OptBuck4Norm"
        Me.OptBuck4Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck4Norm.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck4Norm.TabIndex = 247
        Me.OptBuck4Norm.TabStop = True
        Me.OptBuck4Norm.Text = "Normal DAC"
        Me.OptBuck4Norm.UseVisualStyleBackColor = False
        '
        'FrameBuck3Go
        '
        Me.FrameBuck3Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrameBuck3Go.Controls.Add(Me.OptBuck3Stby)
        Me.FrameBuck3Go.Controls.Add(Me.OptBuck3Norm)
        Me.FrameBuck3Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameBuck3Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameBuck3Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameBuck3Go.Location = New System.Drawing.Point(233, 392)
        Me.FrameBuck3Go.Name = "FrameBuck3Go"
        Me.FrameBuck3Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameBuck3Go.Size = New System.Drawing.Size(105, 50)
        Me.FrameBuck3Go.TabIndex = 242
        '
        'OptBuck3Stby
        '
        Me.OptBuck3Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck3Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck3Stby.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck3Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck3Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck3Stby.Name = "OptBuck3Stby"
        Me.OptBuck3Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck3Stby.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck3Stby.TabIndex = 244
        Me.OptBuck3Stby.TabStop = True
        Me.OptBuck3Stby.Text = "Stndby DAC"
        Me.OptBuck3Stby.UseVisualStyleBackColor = False
        '
        'OptBuck3Norm
        '
        Me.OptBuck3Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck3Norm.Checked = True
        Me.OptBuck3Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck3Norm.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck3Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck3Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck3Norm.Name = "OptBuck3Norm"
        Me.OptBuck3Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck3Norm.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck3Norm.TabIndex = 243
        Me.OptBuck3Norm.TabStop = True
        Me.OptBuck3Norm.Text = "Normal DAC"
        Me.OptBuck3Norm.UseVisualStyleBackColor = False
        '
        'FrameBuck2Go
        '
        Me.FrameBuck2Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrameBuck2Go.Controls.Add(Me.OptBuck2Stby)
        Me.FrameBuck2Go.Controls.Add(Me.OptBuck2Norm)
        Me.FrameBuck2Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameBuck2Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameBuck2Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameBuck2Go.Location = New System.Drawing.Point(123, 392)
        Me.FrameBuck2Go.Name = "FrameBuck2Go"
        Me.FrameBuck2Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameBuck2Go.Size = New System.Drawing.Size(105, 50)
        Me.FrameBuck2Go.TabIndex = 238
        '
        'OptBuck2Stby
        '
        Me.OptBuck2Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck2Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck2Stby.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck2Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck2Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck2Stby.Name = "OptBuck2Stby"
        Me.OptBuck2Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck2Stby.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck2Stby.TabIndex = 240
        Me.OptBuck2Stby.TabStop = True
        Me.OptBuck2Stby.Text = "Stndby DAC"
        Me.OptBuck2Stby.UseVisualStyleBackColor = False
        '
        'OptBuck2Norm
        '
        Me.OptBuck2Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck2Norm.Checked = True
        Me.OptBuck2Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck2Norm.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck2Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck2Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck2Norm.Name = "OptBuck2Norm"
        Me.OptBuck2Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck2Norm.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck2Norm.TabIndex = 239
        Me.OptBuck2Norm.TabStop = True
        Me.OptBuck2Norm.Text = "Normal DAC"
        Me.OptBuck2Norm.UseVisualStyleBackColor = False
        '
        'frameBuck1Go
        '
        Me.frameBuck1Go.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frameBuck1Go.Controls.Add(Me.OptBuck1Norm)
        Me.frameBuck1Go.Controls.Add(Me.OptBuck1Stby)
        Me.frameBuck1Go.Cursor = System.Windows.Forms.Cursors.Default
        Me.frameBuck1Go.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameBuck1Go.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameBuck1Go.Location = New System.Drawing.Point(13, 392)
        Me.frameBuck1Go.Name = "frameBuck1Go"
        Me.frameBuck1Go.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameBuck1Go.Size = New System.Drawing.Size(105, 50)
        Me.frameBuck1Go.TabIndex = 233
        '
        'OptBuck1Norm
        '
        Me.OptBuck1Norm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck1Norm.Checked = True
        Me.OptBuck1Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck1Norm.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck1Norm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck1Norm.Location = New System.Drawing.Point(0, 0)
        Me.OptBuck1Norm.Name = "OptBuck1Norm"
        Me.OptBuck1Norm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck1Norm.Size = New System.Drawing.Size(105, 25)
        Me.OptBuck1Norm.TabIndex = 235
        Me.OptBuck1Norm.TabStop = True
        Me.OptBuck1Norm.Text = "Normal DAC"
        Me.OptBuck1Norm.UseVisualStyleBackColor = False
        '
        'OptBuck1Stby
        '
        Me.OptBuck1Stby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptBuck1Stby.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptBuck1Stby.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBuck1Stby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBuck1Stby.Location = New System.Drawing.Point(0, 20)
        Me.OptBuck1Stby.Name = "OptBuck1Stby"
        Me.OptBuck1Stby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptBuck1Stby.Size = New System.Drawing.Size(105, 23)
        Me.OptBuck1Stby.TabIndex = 234
        Me.OptBuck1Stby.Text = "Stndby DAC"
        Me.OptBuck1Stby.UseVisualStyleBackColor = False
        '
        'ComboBoxBuck3Phase
        '
        Me.ComboBoxBuck3Phase.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck3Phase.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck3Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck3Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck3Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck3Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboBoxBuck3Phase.Location = New System.Drawing.Point(240, 579)
        Me.ComboBoxBuck3Phase.Name = "ComboBoxBuck3Phase"
        Me.ComboBoxBuck3Phase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck3Phase.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck3Phase.TabIndex = 231
        '
        'ComboBoxBuck3Freq
        '
        Me.ComboBoxBuck3Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck3Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck3Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck3Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck3Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck3Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck3Freq.Location = New System.Drawing.Point(240, 529)
        Me.ComboBoxBuck3Freq.Name = "ComboBoxBuck3Freq"
        Me.ComboBoxBuck3Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck3Freq.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck3Freq.TabIndex = 229
        '
        'ComboBoxBuck2Phase
        '
        Me.ComboBoxBuck2Phase.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck2Phase.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck2Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck2Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck2Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck2Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboBoxBuck2Phase.Location = New System.Drawing.Point(130, 579)
        Me.ComboBoxBuck2Phase.Name = "ComboBoxBuck2Phase"
        Me.ComboBoxBuck2Phase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck2Phase.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck2Phase.TabIndex = 227
        '
        'ComboBoxBuck2Freq
        '
        Me.ComboBoxBuck2Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck2Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck2Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck2Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck2Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck2Freq.Location = New System.Drawing.Point(130, 529)
        Me.ComboBoxBuck2Freq.Name = "ComboBoxBuck2Freq"
        Me.ComboBoxBuck2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck2Freq.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck2Freq.TabIndex = 225
        '
        'ComboboxBuck1Phase
        '
        Me.ComboboxBuck1Phase.BackColor = System.Drawing.SystemColors.Window
        Me.ComboboxBuck1Phase.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboboxBuck1Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboboxBuck1Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboboxBuck1Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboboxBuck1Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboboxBuck1Phase.Location = New System.Drawing.Point(20, 580)
        Me.ComboboxBuck1Phase.Name = "ComboboxBuck1Phase"
        Me.ComboboxBuck1Phase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboboxBuck1Phase.Size = New System.Drawing.Size(90, 24)
        Me.ComboboxBuck1Phase.TabIndex = 223
        '
        'ComboBoxBuck1Freq
        '
        Me.ComboBoxBuck1Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck1Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck1Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck1Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck1Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck1Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck1Freq.Location = New System.Drawing.Point(20, 530)
        Me.ComboBoxBuck1Freq.Name = "ComboBoxBuck1Freq"
        Me.ComboBoxBuck1Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck1Freq.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck1Freq.TabIndex = 221
        '
        'Buck3Mode
        '
        Me.Buck3Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck3Mode.Controls.Add(Me.optBuck3Skip)
        Me.Buck3Mode.Controls.Add(Me.optBuck3Burst)
        Me.Buck3Mode.Controls.Add(Me.optBuck3Forced)
        Me.Buck3Mode.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck3Mode.Location = New System.Drawing.Point(233, 110)
        Me.Buck3Mode.Name = "Buck3Mode"
        Me.Buck3Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck3Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3Mode.Size = New System.Drawing.Size(106, 91)
        Me.Buck3Mode.TabIndex = 181
        Me.Buck3Mode.TabStop = False
        Me.Buck3Mode.Text = "Mode"
        '
        'optBuck3Skip
        '
        Me.optBuck3Skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck3Skip.Checked = True
        Me.optBuck3Skip.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck3Skip.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck3Skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck3Skip.Location = New System.Drawing.Point(3, 20)
        Me.optBuck3Skip.Name = "optBuck3Skip"
        Me.optBuck3Skip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck3Skip.Size = New System.Drawing.Size(91, 25)
        Me.optBuck3Skip.TabIndex = 184
        Me.optBuck3Skip.TabStop = True
        Me.optBuck3Skip.Text = "Pulse Skip"
        Me.optBuck3Skip.UseVisualStyleBackColor = False
        '
        'optBuck3Burst
        '
        Me.optBuck3Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck3Burst.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck3Burst.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck3Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck3Burst.Location = New System.Drawing.Point(3, 40)
        Me.optBuck3Burst.Name = "optBuck3Burst"
        Me.optBuck3Burst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck3Burst.Size = New System.Drawing.Size(79, 25)
        Me.optBuck3Burst.TabIndex = 183
        Me.optBuck3Burst.Text = "Burst"
        Me.optBuck3Burst.UseVisualStyleBackColor = False
        '
        'optBuck3Forced
        '
        Me.optBuck3Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck3Forced.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck3Forced.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck3Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck3Forced.Location = New System.Drawing.Point(3, 60)
        Me.optBuck3Forced.Name = "optBuck3Forced"
        Me.optBuck3Forced.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck3Forced.Size = New System.Drawing.Size(101, 25)
        Me.optBuck3Forced.TabIndex = 182
        Me.optBuck3Forced.Text = "Continuous"
        Me.optBuck3Forced.UseVisualStyleBackColor = False
        '
        'Buck2Mode
        '
        Me.Buck2Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck2Mode.Controls.Add(Me.optBuck2Skip)
        Me.Buck2Mode.Controls.Add(Me.optBuck2Burst)
        Me.Buck2Mode.Controls.Add(Me.optBuck2Forced)
        Me.Buck2Mode.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck2Mode.Location = New System.Drawing.Point(123, 110)
        Me.Buck2Mode.Name = "Buck2Mode"
        Me.Buck2Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck2Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2Mode.Size = New System.Drawing.Size(106, 91)
        Me.Buck2Mode.TabIndex = 177
        Me.Buck2Mode.TabStop = False
        Me.Buck2Mode.Text = "Mode"
        '
        'optBuck2Skip
        '
        Me.optBuck2Skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck2Skip.Checked = True
        Me.optBuck2Skip.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck2Skip.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck2Skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck2Skip.Location = New System.Drawing.Point(3, 20)
        Me.optBuck2Skip.Name = "optBuck2Skip"
        Me.optBuck2Skip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck2Skip.Size = New System.Drawing.Size(91, 25)
        Me.optBuck2Skip.TabIndex = 180
        Me.optBuck2Skip.TabStop = True
        Me.optBuck2Skip.Text = "Pulse Skip"
        Me.optBuck2Skip.UseVisualStyleBackColor = False
        '
        'optBuck2Burst
        '
        Me.optBuck2Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck2Burst.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck2Burst.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck2Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck2Burst.Location = New System.Drawing.Point(3, 40)
        Me.optBuck2Burst.Name = "optBuck2Burst"
        Me.optBuck2Burst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck2Burst.Size = New System.Drawing.Size(79, 25)
        Me.optBuck2Burst.TabIndex = 179
        Me.optBuck2Burst.Text = "Burst"
        Me.optBuck2Burst.UseVisualStyleBackColor = False
        '
        'optBuck2Forced
        '
        Me.optBuck2Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck2Forced.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck2Forced.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck2Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck2Forced.Location = New System.Drawing.Point(3, 60)
        Me.optBuck2Forced.Name = "optBuck2Forced"
        Me.optBuck2Forced.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck2Forced.Size = New System.Drawing.Size(101, 25)
        Me.optBuck2Forced.TabIndex = 178
        Me.optBuck2Forced.Text = "Continuous"
        Me.optBuck2Forced.UseVisualStyleBackColor = False
        '
        'Buck1Mode
        '
        Me.Buck1Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck1Mode.Controls.Add(Me.optBuck1Forced)
        Me.Buck1Mode.Controls.Add(Me.optBuck1Burst)
        Me.Buck1Mode.Controls.Add(Me.optBuck1skip)
        Me.Buck1Mode.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck1Mode.Location = New System.Drawing.Point(13, 110)
        Me.Buck1Mode.Name = "Buck1Mode"
        Me.Buck1Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck1Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1Mode.Size = New System.Drawing.Size(106, 91)
        Me.Buck1Mode.TabIndex = 173
        Me.Buck1Mode.TabStop = False
        Me.Buck1Mode.Text = "Mode"
        '
        'optBuck1Forced
        '
        Me.optBuck1Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck1Forced.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck1Forced.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck1Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck1Forced.Location = New System.Drawing.Point(3, 60)
        Me.optBuck1Forced.Name = "optBuck1Forced"
        Me.optBuck1Forced.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck1Forced.Size = New System.Drawing.Size(101, 25)
        Me.optBuck1Forced.TabIndex = 176
        Me.optBuck1Forced.TabStop = True
        Me.optBuck1Forced.Text = "Continuous"
        Me.optBuck1Forced.UseVisualStyleBackColor = False
        '
        'optBuck1Burst
        '
        Me.optBuck1Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck1Burst.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck1Burst.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck1Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck1Burst.Location = New System.Drawing.Point(3, 40)
        Me.optBuck1Burst.Name = "optBuck1Burst"
        Me.optBuck1Burst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck1Burst.Size = New System.Drawing.Size(79, 25)
        Me.optBuck1Burst.TabIndex = 175
        Me.optBuck1Burst.TabStop = True
        Me.optBuck1Burst.Text = "Burst"
        Me.optBuck1Burst.UseVisualStyleBackColor = False
        '
        'optBuck1skip
        '
        Me.optBuck1skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck1skip.Checked = True
        Me.optBuck1skip.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck1skip.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck1skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck1skip.Location = New System.Drawing.Point(3, 20)
        Me.optBuck1skip.Name = "optBuck1skip"
        Me.optBuck1skip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck1skip.Size = New System.Drawing.Size(91, 25)
        Me.optBuck1skip.TabIndex = 174
        Me.optBuck1skip.TabStop = True
        Me.optBuck1skip.Text = "Pulse Skip"
        Me.optBuck1skip.UseVisualStyleBackColor = False
        '
        'DVB2BreadBox
        '
        Me.DVB2BreadBox.AcceptsReturn = True
        Me.DVB2BreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB2BreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB2BreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB2BreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB2BreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB2BreadBox.Location = New System.Drawing.Point(663, 760)
        Me.DVB2BreadBox.MaxLength = 2
        Me.DVB2BreadBox.Name = "DVB2BreadBox"
        Me.DVB2BreadBox.ReadOnly = True
        Me.DVB2BreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB2BreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB2BreadBox.TabIndex = 96
        Me.DVB2BreadBox.TabStop = False
        Me.DVB2BreadBox.Text = "00"
        Me.DVB2BreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB2BwriteBox
        '
        Me.DVB2BwriteBox.AcceptsReturn = True
        Me.DVB2BwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB2BwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB2BwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB2BwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB2BwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB2BwriteBox.Location = New System.Drawing.Point(663, 720)
        Me.DVB2BwriteBox.MaxLength = 2
        Me.DVB2BwriteBox.Name = "DVB2BwriteBox"
        Me.DVB2BwriteBox.ReadOnly = True
        Me.DVB2BwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB2BwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB2BwriteBox.TabIndex = 95
        Me.DVB2BwriteBox.TabStop = False
        Me.DVB2BwriteBox.Text = "19"
        Me.DVB2BwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB2AreadBox
        '
        Me.DVB2AreadBox.AcceptsReturn = True
        Me.DVB2AreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB2AreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB2AreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB2AreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB2AreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB2AreadBox.Location = New System.Drawing.Point(613, 760)
        Me.DVB2AreadBox.MaxLength = 2
        Me.DVB2AreadBox.Name = "DVB2AreadBox"
        Me.DVB2AreadBox.ReadOnly = True
        Me.DVB2AreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB2AreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB2AreadBox.TabIndex = 92
        Me.DVB2AreadBox.TabStop = False
        Me.DVB2AreadBox.Text = "00"
        Me.DVB2AreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB2AwriteBox
        '
        Me.DVB2AwriteBox.AcceptsReturn = True
        Me.DVB2AwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB2AwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB2AwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB2AwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB2AwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB2AwriteBox.Location = New System.Drawing.Point(613, 720)
        Me.DVB2AwriteBox.MaxLength = 2
        Me.DVB2AwriteBox.Name = "DVB2AwriteBox"
        Me.DVB2AwriteBox.ReadOnly = True
        Me.DVB2AwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB2AwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB2AwriteBox.TabIndex = 91
        Me.DVB2AwriteBox.TabStop = False
        Me.DVB2AwriteBox.Text = "19"
        Me.DVB2AwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB1BreadBox
        '
        Me.DVB1BreadBox.AcceptsReturn = True
        Me.DVB1BreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB1BreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB1BreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB1BreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB1BreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB1BreadBox.Location = New System.Drawing.Point(563, 760)
        Me.DVB1BreadBox.MaxLength = 2
        Me.DVB1BreadBox.Name = "DVB1BreadBox"
        Me.DVB1BreadBox.ReadOnly = True
        Me.DVB1BreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB1BreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB1BreadBox.TabIndex = 89
        Me.DVB1BreadBox.TabStop = False
        Me.DVB1BreadBox.Text = "00"
        Me.DVB1BreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB1BwriteBox
        '
        Me.DVB1BwriteBox.AcceptsReturn = True
        Me.DVB1BwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB1BwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB1BwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB1BwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB1BwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB1BwriteBox.Location = New System.Drawing.Point(563, 720)
        Me.DVB1BwriteBox.MaxLength = 2
        Me.DVB1BwriteBox.Name = "DVB1BwriteBox"
        Me.DVB1BwriteBox.ReadOnly = True
        Me.DVB1BwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB1BwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB1BwriteBox.TabIndex = 88
        Me.DVB1BwriteBox.TabStop = False
        Me.DVB1BwriteBox.Text = "19"
        Me.DVB1BwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB1AreadBox
        '
        Me.DVB1AreadBox.AcceptsReturn = True
        Me.DVB1AreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB1AreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB1AreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB1AreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB1AreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB1AreadBox.Location = New System.Drawing.Point(513, 760)
        Me.DVB1AreadBox.MaxLength = 2
        Me.DVB1AreadBox.Name = "DVB1AreadBox"
        Me.DVB1AreadBox.ReadOnly = True
        Me.DVB1AreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB1AreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB1AreadBox.TabIndex = 86
        Me.DVB1AreadBox.TabStop = False
        Me.DVB1AreadBox.Text = "00"
        Me.DVB1AreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB1AwriteBox
        '
        Me.DVB1AwriteBox.AcceptsReturn = True
        Me.DVB1AwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB1AwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB1AwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB1AwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB1AwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB1AwriteBox.Location = New System.Drawing.Point(513, 720)
        Me.DVB1AwriteBox.MaxLength = 2
        Me.DVB1AwriteBox.Name = "DVB1AwriteBox"
        Me.DVB1AwriteBox.ReadOnly = True
        Me.DVB1AwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB1AwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB1AwriteBox.TabIndex = 85
        Me.DVB1AwriteBox.TabStop = False
        Me.DVB1AwriteBox.Text = "19"
        Me.DVB1AwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CNTRLreadBox
        '
        Me.CNTRLreadBox.AcceptsReturn = True
        Me.CNTRLreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.CNTRLreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CNTRLreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CNTRLreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNTRLreadBox.ForeColor = System.Drawing.Color.Black
        Me.CNTRLreadBox.Location = New System.Drawing.Point(463, 760)
        Me.CNTRLreadBox.MaxLength = 2
        Me.CNTRLreadBox.Name = "CNTRLreadBox"
        Me.CNTRLreadBox.ReadOnly = True
        Me.CNTRLreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CNTRLreadBox.Size = New System.Drawing.Size(25, 22)
        Me.CNTRLreadBox.TabIndex = 83
        Me.CNTRLreadBox.TabStop = False
        Me.CNTRLreadBox.Text = "00"
        Me.CNTRLreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CNTRLwriteBox
        '
        Me.CNTRLwriteBox.AcceptsReturn = True
        Me.CNTRLwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.CNTRLwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CNTRLwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CNTRLwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNTRLwriteBox.ForeColor = System.Drawing.Color.Black
        Me.CNTRLwriteBox.Location = New System.Drawing.Point(463, 720)
        Me.CNTRLwriteBox.MaxLength = 2
        Me.CNTRLwriteBox.Name = "CNTRLwriteBox"
        Me.CNTRLwriteBox.ReadOnly = True
        Me.CNTRLwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CNTRLwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.CNTRLwriteBox.TabIndex = 82
        Me.CNTRLwriteBox.TabStop = False
        Me.CNTRLwriteBox.Text = "00"
        Me.CNTRLwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SQD2writeBox
        '
        Me.SQD2writeBox.AcceptsReturn = True
        Me.SQD2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.SQD2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SQD2writeBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SQD2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQD2writeBox.ForeColor = System.Drawing.Color.Black
        Me.SQD2writeBox.Location = New System.Drawing.Point(413, 720)
        Me.SQD2writeBox.MaxLength = 2
        Me.SQD2writeBox.Name = "SQD2writeBox"
        Me.SQD2writeBox.ReadOnly = True
        Me.SQD2writeBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SQD2writeBox.Size = New System.Drawing.Size(25, 22)
        Me.SQD2writeBox.TabIndex = 76
        Me.SQD2writeBox.TabStop = False
        Me.SQD2writeBox.Text = "00"
        Me.SQD2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SQD2readBox
        '
        Me.SQD2readBox.AcceptsReturn = True
        Me.SQD2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.SQD2readBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SQD2readBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SQD2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQD2readBox.ForeColor = System.Drawing.Color.Black
        Me.SQD2readBox.Location = New System.Drawing.Point(413, 760)
        Me.SQD2readBox.MaxLength = 2
        Me.SQD2readBox.Name = "SQD2readBox"
        Me.SQD2readBox.ReadOnly = True
        Me.SQD2readBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SQD2readBox.Size = New System.Drawing.Size(25, 22)
        Me.SQD2readBox.TabIndex = 74
        Me.SQD2readBox.TabStop = False
        Me.SQD2readBox.Text = "00"
        Me.SQD2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SQD1writeBox
        '
        Me.SQD1writeBox.AcceptsReturn = True
        Me.SQD1writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.SQD1writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SQD1writeBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SQD1writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQD1writeBox.ForeColor = System.Drawing.Color.Black
        Me.SQD1writeBox.Location = New System.Drawing.Point(363, 720)
        Me.SQD1writeBox.MaxLength = 2
        Me.SQD1writeBox.Name = "SQD1writeBox"
        Me.SQD1writeBox.ReadOnly = True
        Me.SQD1writeBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SQD1writeBox.Size = New System.Drawing.Size(25, 22)
        Me.SQD1writeBox.TabIndex = 69
        Me.SQD1writeBox.TabStop = False
        Me.SQD1writeBox.Text = "00"
        Me.SQD1writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SQD1readBox
        '
        Me.SQD1readBox.AcceptsReturn = True
        Me.SQD1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.SQD1readBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SQD1readBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SQD1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQD1readBox.ForeColor = System.Drawing.Color.Black
        Me.SQD1readBox.Location = New System.Drawing.Point(363, 760)
        Me.SQD1readBox.MaxLength = 2
        Me.SQD1readBox.Name = "SQD1readBox"
        Me.SQD1readBox.ReadOnly = True
        Me.SQD1readBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SQD1readBox.Size = New System.Drawing.Size(25, 22)
        Me.SQD1readBox.TabIndex = 67
        Me.SQD1readBox.TabStop = False
        Me.SQD1readBox.Text = "00"
        Me.SQD1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BUCK2readBox
        '
        Me.BUCK2readBox.AcceptsReturn = True
        Me.BUCK2readBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK2readBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK2readBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BUCK2readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK2readBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK2readBox.Location = New System.Drawing.Point(113, 760)
        Me.BUCK2readBox.MaxLength = 2
        Me.BUCK2readBox.Name = "BUCK2readBox"
        Me.BUCK2readBox.ReadOnly = True
        Me.BUCK2readBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BUCK2readBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK2readBox.TabIndex = 66
        Me.BUCK2readBox.TabStop = False
        Me.BUCK2readBox.Text = "00"
        Me.BUCK2readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BUCK1readBox
        '
        Me.BUCK1readBox.AcceptsReturn = True
        Me.BUCK1readBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK1readBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK1readBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BUCK1readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK1readBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK1readBox.Location = New System.Drawing.Point(63, 760)
        Me.BUCK1readBox.MaxLength = 2
        Me.BUCK1readBox.Name = "BUCK1readBox"
        Me.BUCK1readBox.ReadOnly = True
        Me.BUCK1readBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BUCK1readBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK1readBox.TabIndex = 65
        Me.BUCK1readBox.TabStop = False
        Me.BUCK1readBox.Text = "00"
        Me.BUCK1readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BUCK3readBox
        '
        Me.BUCK3readBox.AcceptsReturn = True
        Me.BUCK3readBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK3readBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK3readBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BUCK3readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK3readBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK3readBox.Location = New System.Drawing.Point(163, 760)
        Me.BUCK3readBox.MaxLength = 2
        Me.BUCK3readBox.Name = "BUCK3readBox"
        Me.BUCK3readBox.ReadOnly = True
        Me.BUCK3readBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BUCK3readBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK3readBox.TabIndex = 64
        Me.BUCK3readBox.TabStop = False
        Me.BUCK3readBox.Text = "00"
        Me.BUCK3readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LDOAreadBox
        '
        Me.LDOAreadBox.AcceptsReturn = True
        Me.LDOAreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDOAreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LDOAreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDOAreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDOAreadBox.ForeColor = System.Drawing.Color.Black
        Me.LDOAreadBox.Location = New System.Drawing.Point(263, 760)
        Me.LDOAreadBox.MaxLength = 2
        Me.LDOAreadBox.Name = "LDOAreadBox"
        Me.LDOAreadBox.ReadOnly = True
        Me.LDOAreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDOAreadBox.Size = New System.Drawing.Size(25, 22)
        Me.LDOAreadBox.TabIndex = 63
        Me.LDOAreadBox.TabStop = False
        Me.LDOAreadBox.Text = "00"
        Me.LDOAreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BUCK4readBox
        '
        Me.BUCK4readBox.AcceptsReturn = True
        Me.BUCK4readBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK4readBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK4readBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BUCK4readBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK4readBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK4readBox.Location = New System.Drawing.Point(213, 760)
        Me.BUCK4readBox.MaxLength = 2
        Me.BUCK4readBox.Name = "BUCK4readBox"
        Me.BUCK4readBox.ReadOnly = True
        Me.BUCK4readBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BUCK4readBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK4readBox.TabIndex = 62
        Me.BUCK4readBox.TabStop = False
        Me.BUCK4readBox.Text = "00"
        Me.BUCK4readBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LDOBreadBox
        '
        Me.LDOBreadBox.AcceptsReturn = True
        Me.LDOBreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDOBreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LDOBreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDOBreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDOBreadBox.ForeColor = System.Drawing.Color.Black
        Me.LDOBreadBox.Location = New System.Drawing.Point(313, 760)
        Me.LDOBreadBox.MaxLength = 2
        Me.LDOBreadBox.Name = "LDOBreadBox"
        Me.LDOBreadBox.ReadOnly = True
        Me.LDOBreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDOBreadBox.Size = New System.Drawing.Size(25, 22)
        Me.LDOBreadBox.TabIndex = 61
        Me.LDOBreadBox.TabStop = False
        Me.LDOBreadBox.Text = "00"
        Me.LDOBreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PGSTATLBox
        '
        Me.PGSTATLBox.AcceptsReturn = True
        Me.PGSTATLBox.BackColor = System.Drawing.Color.White
        Me.PGSTATLBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PGSTATLBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGSTATLBox.ForeColor = System.Drawing.Color.Black
        Me.PGSTATLBox.Location = New System.Drawing.Point(1028, 90)
        Me.PGSTATLBox.MaxLength = 0
        Me.PGSTATLBox.Name = "PGSTATLBox"
        Me.PGSTATLBox.ReadOnly = True
        Me.PGSTATLBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGSTATLBox.Size = New System.Drawing.Size(52, 22)
        Me.PGSTATLBox.TabIndex = 28
        Me.PGSTATLBox.TabStop = False
        Me.PGSTATLBox.Text = "00"
        Me.PGSTATLBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IRQSTATBox
        '
        Me.IRQSTATBox.AcceptsReturn = True
        Me.IRQSTATBox.BackColor = System.Drawing.Color.White
        Me.IRQSTATBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IRQSTATBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRQSTATBox.ForeColor = System.Drawing.Color.Black
        Me.IRQSTATBox.Location = New System.Drawing.Point(922, 90)
        Me.IRQSTATBox.MaxLength = 0
        Me.IRQSTATBox.Name = "IRQSTATBox"
        Me.IRQSTATBox.ReadOnly = True
        Me.IRQSTATBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IRQSTATBox.Size = New System.Drawing.Size(52, 22)
        Me.IRQSTATBox.TabIndex = 26
        Me.IRQSTATBox.TabStop = False
        Me.IRQSTATBox.Text = "00"
        Me.IRQSTATBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LDOBwriteBox
        '
        Me.LDOBwriteBox.AcceptsReturn = True
        Me.LDOBwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDOBwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LDOBwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDOBwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDOBwriteBox.ForeColor = System.Drawing.Color.Black
        Me.LDOBwriteBox.Location = New System.Drawing.Point(313, 720)
        Me.LDOBwriteBox.MaxLength = 2
        Me.LDOBwriteBox.Name = "LDOBwriteBox"
        Me.LDOBwriteBox.ReadOnly = True
        Me.LDOBwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDOBwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.LDOBwriteBox.TabIndex = 24
    End Sub

End Class
