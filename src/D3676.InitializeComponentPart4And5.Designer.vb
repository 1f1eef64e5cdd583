Partial Class D3676
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedures are required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.LDOBwriteBox.TabStop = False
        Me.LDOBwriteBox.Text = "00"
        Me.LDOBwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LDOAwriteBox
        '
        Me.LDOAwriteBox.AcceptsReturn = True
        Me.LDOAwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.LDOAwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LDOAwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDOAwriteBox.ForeColor = System.Drawing.Color.Black
        Me.LDOAwriteBox.Location = New System.Drawing.Point(263, 720)
        Me.LDOAwriteBox.MaxLength = 2
        Me.LDOAwriteBox.Name = "LDOAwriteBox"
        Me.LDOAwriteBox.ReadOnly = True
        Me.LDOAwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.LDOAwriteBox.TabIndex = 400
        Me.LDOAwriteBox.TabStop = False
        Me.LDOAwriteBox.Text = "00"
        Me.LDOAwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BUCK4writeBox
        '
        Me.BUCK4writeBox.AcceptsReturn = True
        Me.BUCK4writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK4writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK4writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK4writeBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK4writeBox.Location = New System.Drawing.Point(213, 720)
        Me.BUCK4writeBox.MaxLength = 2
        Me.BUCK4writeBox.Name = "BUCK4writeBox"
        Me.BUCK4writeBox.ReadOnly = True
        Me.BUCK4writeBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK4writeBox.TabIndex = 401
        Me.BUCK4writeBox.TabStop = False
        Me.BUCK4writeBox.Text = "00"
        Me.BUCK4writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'checkAutoUpdateCommand
        '
        Me.checkAutoUpdateCommand.Appearance = System.Windows.Forms.Appearance.Button
        Me.checkAutoUpdateCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.checkAutoUpdateCommand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkAutoUpdateCommand.Checked = True
        Me.checkAutoUpdateCommand.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkAutoUpdateCommand.Location = New System.Drawing.Point(1058, 712)
        Me.checkAutoUpdateCommand.Name = "checkAutoUpdateCommand"
        Me.checkAutoUpdateCommand.Size = New System.Drawing.Size(76, 36)
        Me.checkAutoUpdateCommand.TabIndex = 402
        Me.checkAutoUpdateCommand.Text = "Auto Update Enabled"
        Me.checkAutoUpdateCommand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkAutoUpdateCommand.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'commandStatusReadback
        '
        Me.commandStatusReadback.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.commandStatusReadback.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandStatusReadback.Location = New System.Drawing.Point(1138, 752)
        Me.commandStatusReadback.Name = "commandStatusReadback"
        Me.commandStatusReadback.Size = New System.Drawing.Size(76, 36)
        Me.commandStatusReadback.TabIndex = 403
        Me.commandStatusReadback.Text = "Read Status"
        Me.ToolTip1.SetToolTip(Me.commandStatusReadback, "Read back every register once")
        Me.commandStatusReadback.UseVisualStyleBackColor = False
        '
        'BUCK3writeBox
        '
        Me.BUCK3writeBox.AcceptsReturn = True
        Me.BUCK3writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK3writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK3writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK3writeBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK3writeBox.Location = New System.Drawing.Point(163, 720)
        Me.BUCK3writeBox.MaxLength = 2
        Me.BUCK3writeBox.Name = "BUCK3writeBox"
        Me.BUCK3writeBox.ReadOnly = True
        Me.BUCK3writeBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK3writeBox.TabIndex = 404
        Me.BUCK3writeBox.TabStop = False
        Me.BUCK3writeBox.Text = "00"
        Me.BUCK3writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'checkAutoUpdateStatus
        '
        Me.checkAutoUpdateStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.checkAutoUpdateStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.checkAutoUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkAutoUpdateStatus.Checked = True
        Me.checkAutoUpdateStatus.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkAutoUpdateStatus.Location = New System.Drawing.Point(1058, 752)
        Me.checkAutoUpdateStatus.Name = "checkAutoUpdateStatus"
        Me.checkAutoUpdateStatus.Size = New System.Drawing.Size(76, 36)
        Me.checkAutoUpdateStatus.TabIndex = 405
        Me.checkAutoUpdateStatus.Text = "Auto Readback Enabled"
        Me.checkAutoUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkAutoUpdateStatus.UseVisualStyleBackColor = False
        '
        'BUCK1writeBox
        '
        Me.BUCK1writeBox.AcceptsReturn = True
        Me.BUCK1writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK1writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK1writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK1writeBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK1writeBox.Location = New System.Drawing.Point(63, 720)
        Me.BUCK1writeBox.MaxLength = 2
        Me.BUCK1writeBox.Name = "BUCK1writeBox"
        Me.BUCK1writeBox.ReadOnly = True
        Me.BUCK1writeBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK1writeBox.TabIndex = 406
        Me.BUCK1writeBox.TabStop = False
        Me.BUCK1writeBox.Text = "00"
        Me.BUCK1writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BUCK2writeBox
        '
        Me.BUCK2writeBox.AcceptsReturn = True
        Me.BUCK2writeBox.BackColor = System.Drawing.SystemColors.Control
        Me.BUCK2writeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BUCK2writeBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUCK2writeBox.ForeColor = System.Drawing.Color.Black
        Me.BUCK2writeBox.Location = New System.Drawing.Point(113, 720)
        Me.BUCK2writeBox.MaxLength = 2
        Me.BUCK2writeBox.Name = "BUCK2writeBox"
        Me.BUCK2writeBox.ReadOnly = True
        Me.BUCK2writeBox.Size = New System.Drawing.Size(25, 22)
        Me.BUCK2writeBox.TabIndex = 407
        Me.BUCK2writeBox.TabStop = False
        Me.BUCK2writeBox.Text = "00"
        Me.BUCK2writeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'commandUpdatecommand
        '
        Me.commandUpdatecommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.commandUpdatecommand.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandUpdatecommand.Location = New System.Drawing.Point(1138, 712)
        Me.commandUpdatecommand.Name = "commandUpdatecommand"
        Me.commandUpdatecommand.Size = New System.Drawing.Size(76, 36)
        Me.commandUpdatecommand.TabIndex = 408
        Me.commandUpdatecommand.Text = "Update Registers"
        Me.ToolTip1.SetToolTip(Me.commandUpdatecommand, "Send every write box to the chip once")
        Me.commandUpdatecommand.UseVisualStyleBackColor = False
        '
        'cmdQSView
        '
        Me.cmdQSView.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdQSView.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQSView.Location = New System.Drawing.Point(680, 520)
        Me.cmdQSView.Name = "cmdQSView"
        Me.cmdQSView.Size = New System.Drawing.Size(110, 42)
        Me.cmdQSView.TabIndex = 409
        Me.cmdQSView.Text = "QS View"
        Me.cmdQSView.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(130, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 20)
        Me.Label54.TabIndex = 410
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(160, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(20, 20)
        Me.Label53.TabIndex = 411
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(190, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 20)
        Me.Label52.TabIndex = 412
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(220, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(20, 20)
        Me.Label51.TabIndex = 413
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(250, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 20)
        Me.Label38.TabIndex = 414
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(580, 340)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 21)
        Me.Label14.TabIndex = 415
        Me.Label14.Text = "Vref"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(280, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(20, 20)
        Me.Label41.TabIndex = 416
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(310, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 20)
        Me.Label40.TabIndex = 417
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1003, 73)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(97, 21)
        Me.Label36.TabIndex = 418
        Me.Label36.Text = "PGSTATL"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(895, 73)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(97, 21)
        Me.Label35.TabIndex = 419
        Me.Label35.Text = "IRQSTAT"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(239, 559)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(98, 21)
        Me.Label34.TabIndex = 420
        Me.Label34.Text = "Phase"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(129, 559)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 21)
        Me.Label33.TabIndex = 421
        Me.Label33.Text = "Phase"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(19, 559)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 21)
        Me.Label32.TabIndex = 422
        Me.Label32.Text = "Phase"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(239, 509)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(98, 21)
        Me.Label31.TabIndex = 423
        Me.Label31.Text = "Frequency"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(916, 458)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 20)
        Me.Label28.TabIndex = 424
        Me.Label28.Text = "Vin"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(82, 483)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 20)
        Me.Label24.TabIndex = 425
        Me.Label24.Text = "V"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(192, 483)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 20)
        Me.Label23.TabIndex = 426
        Me.Label23.Text = "V"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(302, 483)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 20)
        Me.Label22.TabIndex = 427
        Me.Label22.Text = "V"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(412, 483)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 20)
        Me.Label21.TabIndex = 428
        Me.Label21.Text = "V"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(522, 483)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 20)
        Me.Label19.TabIndex = 429
        Me.Label19.Text = "V"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(632, 483)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 20)
        Me.Label17.TabIndex = 430
        Me.Label17.Text = "V"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(742, 483)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 20)
        Me.Label16.TabIndex = 431
        Me.Label16.Text = "V"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(470, 340)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 21)
        Me.Label13.TabIndex = 432
        Me.Label13.Text = "Vref"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelB1
        '
        Me.RegulatorLabelB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelB1.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelB1.Location = New System.Drawing.Point(13, 78)
        Me.RegulatorLabelB1.Name = "RegulatorLabelB1"
        Me.RegulatorLabelB1.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelB1.TabIndex = 433
        Me.RegulatorLabelB1.Text = "Buck 1"
        Me.RegulatorLabelB1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(520, 290)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 21)
        Me.Label6.TabIndex = 434
        Me.Label6.Text = "V"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(340, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 435
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'regREADlabel
        '
        Me.regREADlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.regREADlabel.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regREADlabel.Location = New System.Drawing.Point(12, 760)
        Me.regREADlabel.Name = "regREADlabel"
        Me.regREADlabel.Size = New System.Drawing.Size(37, 17)
        Me.regREADlabel.TabIndex = 436
        Me.regREADlabel.Text = "Read"
        Me.regREADlabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L2DTV2reglabel
        '
        Me.L2DTV2reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L2DTV2reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2DTV2reglabel.Location = New System.Drawing.Point(652, 690)
        Me.L2DTV2reglabel.Name = "L2DTV2reglabel"
        Me.L2DTV2reglabel.Size = New System.Drawing.Size(47, 17)
        Me.L2DTV2reglabel.TabIndex = 437
        Me.L2DTV2reglabel.Text = "DVB2B"
        Me.L2DTV2reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'regWRITElabel
        '
        Me.regWRITElabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.regWRITElabel.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regWRITElabel.Location = New System.Drawing.Point(12, 720)
        Me.regWRITElabel.Name = "regWRITElabel"
        Me.regWRITElabel.Size = New System.Drawing.Size(37, 17)
        Me.regWRITElabel.TabIndex = 438
        Me.regWRITElabel.Text = "Write"
        Me.regWRITElabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L2DTV1reglabel
        '
        Me.L2DTV1reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L2DTV1reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2DTV1reglabel.Location = New System.Drawing.Point(602, 690)
        Me.L2DTV1reglabel.Name = "L2DTV1reglabel"
        Me.L2DTV1reglabel.Size = New System.Drawing.Size(47, 17)
        Me.L2DTV1reglabel.TabIndex = 439
        Me.L2DTV1reglabel.Text = "DVB2A"
        Me.L2DTV1reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3DTV2reglabel
        '
        Me.B3DTV2reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B3DTV2reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3DTV2reglabel.Location = New System.Drawing.Point(552, 690)
        Me.B3DTV2reglabel.Name = "B3DTV2reglabel"
        Me.B3DTV2reglabel.Size = New System.Drawing.Size(47, 17)
        Me.B3DTV2reglabel.TabIndex = 440
        Me.B3DTV2reglabel.Text = "DVB1B"
        Me.B3DTV2reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3DTV1reglabel
        '
        Me.B3DTV1reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B3DTV1reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3DTV1reglabel.Location = New System.Drawing.Point(502, 690)
        Me.B3DTV1reglabel.Name = "B3DTV1reglabel"
        Me.B3DTV1reglabel.Size = New System.Drawing.Size(47, 17)
        Me.B3DTV1reglabel.TabIndex = 441
        Me.B3DTV1reglabel.Text = "DVB1A"
        Me.B3DTV1reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2DTV2reglabel
        '
        Me.B2DTV2reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B2DTV2reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2DTV2reglabel.Location = New System.Drawing.Point(452, 690)
        Me.B2DTV2reglabel.Name = "B2DTV2reglabel"
        Me.B2DTV2reglabel.Size = New System.Drawing.Size(47, 17)
        Me.B2DTV2reglabel.TabIndex = 442
        Me.B2DTV2reglabel.Text = "CNTRL"
        Me.B2DTV2reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelLDO4
        '
        Me.RegulatorLabelLDO4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelLDO4.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelLDO4.Location = New System.Drawing.Point(783, 78)
        Me.RegulatorLabelLDO4.Name = "RegulatorLabelLDO4"
        Me.RegulatorLabelLDO4.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelLDO4.TabIndex = 443
        Me.RegulatorLabelLDO4.Text = "LDO4"
        Me.RegulatorLabelLDO4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(370, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 20)
        Me.Label37.TabIndex = 444
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(520, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 20)
        Me.Label29.TabIndex = 445
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2DTV1reglabel
        '
        Me.B2DTV1reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B2DTV1reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2DTV1reglabel.Location = New System.Drawing.Point(402, 690)
        Me.B2DTV1reglabel.Name = "B2DTV1reglabel"
        Me.B2DTV1reglabel.Size = New System.Drawing.Size(47, 17)
        Me.B2DTV1reglabel.TabIndex = 446
        Me.B2DTV1reglabel.Text = "SQD2"
        Me.B2DTV1reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelLDO3
        '
        Me.RegulatorLabelLDO3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelLDO3.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelLDO3.Location = New System.Drawing.Point(673, 78)
        Me.RegulatorLabelLDO3.Name = "RegulatorLabelLDO3"
        Me.RegulatorLabelLDO3.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelLDO3.TabIndex = 447
        Me.RegulatorLabelLDO3.Text = "LDO3"
        Me.RegulatorLabelLDO3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(740, 290)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 21)
        Me.Label8.TabIndex = 448
        Me.Label8.Text = "V"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(630, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 21)
        Me.Label7.TabIndex = 449
        Me.Label7.Text = "V"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VRRCRreglabel
        '
        Me.VRRCRreglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VRRCRreglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRRCRreglabel.Location = New System.Drawing.Point(352, 690)
        Me.VRRCRreglabel.Name = "VRRCRreglabel"
        Me.VRRCRreglabel.Size = New System.Drawing.Size(47, 17)
        Me.VRRCRreglabel.TabIndex = 450
        Me.VRRCRreglabel.Text = "SQD1"
        Me.VRRCRreglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Logo
        '
        Me.Logo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Logo.Location = New System.Drawing.Point(10, 5)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(110, 60)
        Me.Logo.TabIndex = 451
        Me.Logo.TabStop = False
        '
        'B1DTV2reglabel
        '
        Me.B1DTV2reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B1DTV2reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1DTV2reglabel.Location = New System.Drawing.Point(302, 690)
        Me.B1DTV2reglabel.Name = "B1DTV2reglabel"
        Me.B1DTV2reglabel.Size = New System.Drawing.Size(47, 17)
        Me.B1DTV2reglabel.TabIndex = 452
        Me.B1DTV2reglabel.Text = "LDOB"
        Me.B1DTV2reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1DTV1reglabel
        '
        Me.B1DTV1reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B1DTV1reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1DTV1reglabel.Location = New System.Drawing.Point(252, 690)
        Me.B1DTV1reglabel.Name = "B1DTV1reglabel"
        Me.B1DTV1reglabel.Size = New System.Drawing.Size(47, 17)
        Me.B1DTV1reglabel.TabIndex = 453
        Me.B1DTV1reglabel.Text = "LDOA"
        Me.B1DTV1reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VCCRreglabel
        '
        Me.VCCRreglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VCCRreglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCCRreglabel.Location = New System.Drawing.Point(202, 690)
        Me.VCCRreglabel.Name = "VCCRreglabel"
        Me.VCCRreglabel.Size = New System.Drawing.Size(47, 17)
        Me.VCCRreglabel.TabIndex = 454
        Me.VCCRreglabel.Text = "BUCK4"
        Me.VCCRreglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SCR2reglabel
        '
        Me.SCR2reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SCR2reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCR2reglabel.Location = New System.Drawing.Point(152, 690)
        Me.SCR2reglabel.Name = "SCR2reglabel"
        Me.SCR2reglabel.Size = New System.Drawing.Size(47, 17)
        Me.SCR2reglabel.TabIndex = 455
        Me.SCR2reglabel.Text = "BUCK3"
        Me.SCR2reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OVENreglabel
        '
        Me.OVENreglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OVENreglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OVENreglabel.Location = New System.Drawing.Point(102, 690)
        Me.OVENreglabel.Name = "OVENreglabel"
        Me.OVENreglabel.Size = New System.Drawing.Size(47, 17)
        Me.OVENreglabel.TabIndex = 456
        Me.OVENreglabel.Text = "BUCK2"
        Me.OVENreglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SCR1reglabel
        '
        Me.SCR1reglabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SCR1reglabel.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCR1reglabel.Location = New System.Drawing.Point(52, 690)
        Me.SCR1reglabel.Name = "SCR1reglabel"
        Me.SCR1reglabel.Size = New System.Drawing.Size(47, 17)
        Me.SCR1reglabel.TabIndex = 457
        Me.SCR1reglabel.Text = "BUCK1"
        Me.SCR1reglabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'StatusRegLabel
        '
        Me.StatusRegLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusRegLabel.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusRegLabel.Location = New System.Drawing.Point(895, 45)
        Me.StatusRegLabel.Name = "StatusRegLabel"
        Me.StatusRegLabel.Size = New System.Drawing.Size(320, 22)
        Me.StatusRegLabel.TabIndex = 480
        Me.StatusRegLabel.Text = "Status Registers"
        Me.StatusRegLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CommandRegLabel
        '
        Me.CommandRegLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CommandRegLabel.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandRegLabel.Location = New System.Drawing.Point(460, 656)
        Me.CommandRegLabel.Name = "CommandRegLabel"
        Me.CommandRegLabel.Size = New System.Drawing.Size(200, 18)
        Me.CommandRegLabel.TabIndex = 481
        Me.CommandRegLabel.Text = "Command Registers"
        Me.CommandRegLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(400, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 20)
        Me.Label50.TabIndex = 482
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(430, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 20)
        Me.Label49.TabIndex = 483
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(460, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 20)
        Me.Label48.TabIndex = 484
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(550, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 20)
        Me.Label30.TabIndex = 485
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(852, 483)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 20)
        Me.Label27.TabIndex = 486
        Me.Label27.Text = "V"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(963, 483)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 20)
        Me.Label26.TabIndex = 487
        Me.Label26.Text = "V"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(630, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 21)
        Me.Label10.TabIndex = 488
        Me.Label10.Text = "mV"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(520, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 21)
        Me.Label9.TabIndex = 489
        Me.Label9.Text = "mV"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelLDO2
        '
        Me.RegulatorLabelLDO2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelLDO2.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelLDO2.Location = New System.Drawing.Point(563, 78)
        Me.RegulatorLabelLDO2.Name = "RegulatorLabelLDO2"
        Me.RegulatorLabelLDO2.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelLDO2.TabIndex = 490
        Me.RegulatorLabelLDO2.Text = "LDO2"
        Me.RegulatorLabelLDO2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelLDO1
        '
        Me.RegulatorLabelLDO1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelLDO1.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelLDO1.Location = New System.Drawing.Point(453, 78)
        Me.RegulatorLabelLDO1.Name = "RegulatorLabelLDO1"
        Me.RegulatorLabelLDO1.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelLDO1.TabIndex = 491
        Me.RegulatorLabelLDO1.Text = "LDO1"
        Me.RegulatorLabelLDO1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'InterruptFlag
        '
        Me.InterruptFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InterruptFlag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterruptFlag.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterruptFlag.Location = New System.Drawing.Point(1007, 590)
        Me.InterruptFlag.Name = "InterruptFlag"
        Me.InterruptFlag.Size = New System.Drawing.Size(200, 36)
        Me.InterruptFlag.TabIndex = 492
        Me.InterruptFlag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegulatorLabelB3
        '
        Me.RegulatorLabelB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelB3.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelB3.Location = New System.Drawing.Point(233, 78)
        Me.RegulatorLabelB3.Name = "RegulatorLabelB3"
        Me.RegulatorLabelB3.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelB3.TabIndex = 493
        Me.RegulatorLabelB3.Text = "Buck 3"
        Me.RegulatorLabelB3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(490, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 20)
        Me.Label15.TabIndex = 494
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelB2
        '
        Me.RegulatorLabelB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelB2.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelB2.Location = New System.Drawing.Point(123, 78)
        Me.RegulatorLabelB2.Name = "RegulatorLabelB2"
        Me.RegulatorLabelB2.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelB2.TabIndex = 495
        Me.RegulatorLabelB2.Text = "Buck 2"
        Me.RegulatorLabelB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegulatorLabelBB
        '
        Me.RegulatorLabelBB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegulatorLabelBB.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegulatorLabelBB.Location = New System.Drawing.Point(343, 78)
        Me.RegulatorLabelBB.Name = "RegulatorLabelBB"
        Me.RegulatorLabelBB.Size = New System.Drawing.Size(106, 24)
        Me.RegulatorLabelBB.TabIndex = 496
        Me.RegulatorLabelBB.Text = "Buck 4"
        Me.RegulatorLabelBB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ModeTextBox
        '
        Me.ModeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ModeTextBox.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeTextBox.Location = New System.Drawing.Point(470, 526)
        Me.ModeTextBox.Name = "ModeTextBox"
        Me.ModeTextBox.ReadOnly = True
        Me.ModeTextBox.Size = New System.Drawing.Size(190, 26)
        Me.ModeTextBox.TabIndex = 497
        Me.ModeTextBox.TabStop = False
        Me.ModeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(13, 204)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(106, 186)
        Me.TabControl1.TabIndex = 498
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Buck1NormDACslider)
        Me.TabPage1.Controls.Add(Me.Buck1NORMSetBox)
        Me.TabPage1.Controls.Add(Me.Buck1NORMVrefBox)
        Me.TabPage1.Controls.Add(Me.B1NormVrefLabel)
        Me.TabPage1.Controls.Add(Me.B1NormNomLabel)
        Me.TabPage1.Controls.Add(Me.B1NormVLabel)
        Me.TabPage1.Controls.Add(Me.B1NormVrefVLabel)
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(98, 160)
        Me.TabPage1.TabIndex = 499
        Me.TabPage1.Text = "Norm"
        '
        'Buck1NormDACslider
        '
        Me.Buck1NormDACslider.LargeChange = 1
        Me.Buck1NormDACslider.Location = New System.Drawing.Point(2, 3)
        Me.Buck1NormDACslider.Maximum = 31
        Me.Buck1NormDACslider.Name = "Buck1NormDACslider"
        Me.Buck1NormDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck1NormDACslider.TabIndex = 500
        Me.Buck1NormDACslider.Value = 6
        '
        'B1NormVrefLabel
        '
        Me.B1NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1NormVrefLabel.Location = New System.Drawing.Point(31, 87)
        Me.B1NormVrefLabel.Name = "B1NormVrefLabel"
        Me.B1NormVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.B1NormVrefLabel.TabIndex = 501
        Me.B1NormVrefLabel.Text = "Normal Vref"
        Me.B1NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1NormNomLabel
        '
        Me.B1NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1NormNomLabel.Location = New System.Drawing.Point(22, 3)
        Me.B1NormNomLabel.Name = "B1NormNomLabel"
        Me.B1NormNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.B1NormNomLabel.TabIndex = 502
        Me.B1NormNomLabel.Text = "Normal Nominal Voltage"
        Me.B1NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1NormVLabel
        '
        Me.B1NormVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1NormVLabel.Location = New System.Drawing.Point(74, 60)
        Me.B1NormVLabel.Name = "B1NormVLabel"
        Me.B1NormVLabel.Size = New System.Drawing.Size(20, 20)
        Me.B1NormVLabel.TabIndex = 503
        Me.B1NormVLabel.Text = "V"
        Me.B1NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1NormVrefVLabel
        '
        Me.B1NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1NormVrefVLabel.Location = New System.Drawing.Point(73, 127)
        Me.B1NormVrefVLabel.Name = "B1NormVrefVLabel"
        Me.B1NormVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.B1NormVrefVLabel.TabIndex = 504
        Me.B1NormVrefVLabel.Text = "mV"
        Me.B1NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Buck1STBYDACslider)
        Me.TabPage2.Controls.Add(Me.Buck1STBYSetBox)
        Me.TabPage2.Controls.Add(Me.Buck1STBYVrefBox)
        Me.TabPage2.Controls.Add(Me.B1STBYVrefLabel)
        Me.TabPage2.Controls.Add(Me.B1STBYNomLabel)
        Me.TabPage2.Controls.Add(Me.B1STBYVLabel)
        Me.TabPage2.Controls.Add(Me.B1STBYVrefVLabel)
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(98, 160)
        Me.TabPage2.TabIndex = 505
        Me.TabPage2.Text = "Stby"
        '
        'Buck1STBYDACslider
        '
        Me.Buck1STBYDACslider.LargeChange = 1
        Me.Buck1STBYDACslider.Location = New System.Drawing.Point(78, 3)
        Me.Buck1STBYDACslider.Maximum = 31
        Me.Buck1STBYDACslider.Name = "Buck1STBYDACslider"
        Me.Buck1STBYDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck1STBYDACslider.TabIndex = 506
        Me.Buck1STBYDACslider.Value = 6
        '
        'B1STBYVrefVLabel
        '
        Me.B1STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1STBYVrefVLabel.Location = New System.Drawing.Point(44, 127)
        Me.B1STBYVrefVLabel.Name = "B1STBYVrefVLabel"
        Me.B1STBYVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.B1STBYVrefVLabel.TabIndex = 507
        Me.B1STBYVrefVLabel.Text = "mV"
        Me.B1STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1STBYVLabel
        '
        Me.B1STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1STBYVLabel.Location = New System.Drawing.Point(45, 60)
        Me.B1STBYVLabel.Name = "B1STBYVLabel"
        Me.B1STBYVLabel.Size = New System.Drawing.Size(20, 20)
        Me.B1STBYVLabel.TabIndex = 508
        Me.B1STBYVLabel.Text = "V"
        Me.B1STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1STBYNomLabel
        '
        Me.B1STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1STBYNomLabel.Location = New System.Drawing.Point(2, 3)
        Me.B1STBYNomLabel.Name = "B1STBYNomLabel"
        Me.B1STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.B1STBYNomLabel.TabIndex = 509
        Me.B1STBYNomLabel.Text = "Standby Nominal Voltage"
        Me.B1STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B1STBYVrefLabel
        '
        Me.B1STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B1STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        Me.B1STBYVrefLabel.Name = "B1STBYVrefLabel"
        Me.B1STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.B1STBYVrefLabel.TabIndex = 510
        Me.B1STBYVrefLabel.Text = "Standby Vref"
        Me.B1STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(123, 204)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(106, 186)
        Me.TabControl2.TabIndex = 511
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Buck2NormDACslider)
        Me.TabPage3.Controls.Add(Me.Buck2NORMSetBox)
        Me.TabPage3.Controls.Add(Me.Buck2NORMVrefBox)
        Me.TabPage3.Controls.Add(Me.B2NormVrefLabel)
        Me.TabPage3.Controls.Add(Me.B2NormNomLabel)
        Me.TabPage3.Controls.Add(Me.B2NormVLabel)
        Me.TabPage3.Controls.Add(Me.B2NormVrefVLabel)
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(98, 160)
        Me.TabPage3.TabIndex = 512
        Me.TabPage3.Text = "Norm"
        '
        'Buck2NormDACslider
        '
        Me.Buck2NormDACslider.LargeChange = 1
        Me.Buck2NormDACslider.Location = New System.Drawing.Point(2, 3)
        Me.Buck2NormDACslider.Maximum = 31
        Me.Buck2NormDACslider.Name = "Buck2NormDACslider"
        Me.Buck2NormDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck2NormDACslider.TabIndex = 513
        Me.Buck2NormDACslider.Value = 6
        '
        'B2NormVrefLabel
        '
        Me.B2NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2NormVrefLabel.Location = New System.Drawing.Point(31, 87)
        Me.B2NormVrefLabel.Name = "B2NormVrefLabel"
        Me.B2NormVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.B2NormVrefLabel.TabIndex = 514
        Me.B2NormVrefLabel.Text = "Normal Vref"
        Me.B2NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2NormNomLabel
        '
        Me.B2NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2NormNomLabel.Location = New System.Drawing.Point(22, 3)
        Me.B2NormNomLabel.Name = "B2NormNomLabel"
        Me.B2NormNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.B2NormNomLabel.TabIndex = 515
        Me.B2NormNomLabel.Text = "Normal Nominal Voltage"
        Me.B2NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2NormVLabel
        '
        Me.B2NormVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2NormVLabel.Location = New System.Drawing.Point(74, 60)
        Me.B2NormVLabel.Name = "B2NormVLabel"
        Me.B2NormVLabel.Size = New System.Drawing.Size(20, 20)
        Me.B2NormVLabel.TabIndex = 516
        Me.B2NormVLabel.Text = "V"
        Me.B2NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2NormVrefVLabel
        '
        Me.B2NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2NormVrefVLabel.Location = New System.Drawing.Point(73, 127)
        Me.B2NormVrefVLabel.Name = "B2NormVrefVLabel"
        Me.B2NormVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.B2NormVrefVLabel.TabIndex = 517
        Me.B2NormVrefVLabel.Text = "mV"
        Me.B2NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Buck2STBYDACslider)
        Me.TabPage4.Controls.Add(Me.Buck2STBYSetBox)
        Me.TabPage4.Controls.Add(Me.Buck2STBYVrefBox)
        Me.TabPage4.Controls.Add(Me.B2STBYVrefLabel)
        Me.TabPage4.Controls.Add(Me.B2STBYNomLabel)
        Me.TabPage4.Controls.Add(Me.B2STBYVLabel)
        Me.TabPage4.Controls.Add(Me.B2STBYVrefVLabel)
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(98, 160)
        Me.TabPage4.TabIndex = 518
        Me.TabPage4.Text = "Stby"
        '
        'Buck2STBYDACslider
        '
        Me.Buck2STBYDACslider.LargeChange = 1
        Me.Buck2STBYDACslider.Location = New System.Drawing.Point(78, 3)
        Me.Buck2STBYDACslider.Maximum = 31
        Me.Buck2STBYDACslider.Name = "Buck2STBYDACslider"
        Me.Buck2STBYDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck2STBYDACslider.TabIndex = 519
        Me.Buck2STBYDACslider.Value = 6
        '
        'B2STBYVrefVLabel
        '
        Me.B2STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2STBYVrefVLabel.Location = New System.Drawing.Point(44, 127)
        Me.B2STBYVrefVLabel.Name = "B2STBYVrefVLabel"
        Me.B2STBYVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.B2STBYVrefVLabel.TabIndex = 520
        Me.B2STBYVrefVLabel.Text = "mV"
        Me.B2STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2STBYVLabel
        '
        Me.B2STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2STBYVLabel.Location = New System.Drawing.Point(45, 60)
        Me.B2STBYVLabel.Name = "B2STBYVLabel"
        Me.B2STBYVLabel.Size = New System.Drawing.Size(20, 20)
        Me.B2STBYVLabel.TabIndex = 521
        Me.B2STBYVLabel.Text = "V"
        Me.B2STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2STBYNomLabel
        '
        Me.B2STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2STBYNomLabel.Location = New System.Drawing.Point(2, 3)
        Me.B2STBYNomLabel.Name = "B2STBYNomLabel"
        Me.B2STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.B2STBYNomLabel.TabIndex = 522
        Me.B2STBYNomLabel.Text = "Standby Nominal Voltage"
        Me.B2STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B2STBYVrefLabel
        '
        Me.B2STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B2STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        Me.B2STBYVrefLabel.Name = "B2STBYVrefLabel"
        Me.B2STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.B2STBYVrefLabel.TabIndex = 523
        Me.B2STBYVrefLabel.Text = "Standby Vref"
        Me.B2STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl3.Location = New System.Drawing.Point(233, 204)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(106, 186)
        Me.TabControl3.TabIndex = 524
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Buck3NormDACslider)
        Me.TabPage5.Controls.Add(Me.Buck3NORMSetBox)
        Me.TabPage5.Controls.Add(Me.Buck3NORMVrefBox)
        Me.TabPage5.Controls.Add(Me.B3NormVrefLabel)
        Me.TabPage5.Controls.Add(Me.B3NormNomLabel)
        Me.TabPage5.Controls.Add(Me.B3NormVLabel)
        Me.TabPage5.Controls.Add(Me.B3NormVrefVLabel)
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(98, 160)
        Me.TabPage5.TabIndex = 525
        Me.TabPage5.Text = "Norm"
        '
        'Buck3NormDACslider
        '
        Me.Buck3NormDACslider.LargeChange = 1
        Me.Buck3NormDACslider.Location = New System.Drawing.Point(2, 3)
        Me.Buck3NormDACslider.Maximum = 31
        Me.Buck3NormDACslider.Name = "Buck3NormDACslider"
        Me.Buck3NormDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck3NormDACslider.TabIndex = 526
        Me.Buck3NormDACslider.Value = 6
        '
        'B3NormVrefLabel
        '
        Me.B3NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3NormVrefLabel.Location = New System.Drawing.Point(31, 87)
        Me.B3NormVrefLabel.Name = "B3NormVrefLabel"
        Me.B3NormVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.B3NormVrefLabel.TabIndex = 527
        Me.B3NormVrefLabel.Text = "Normal Vref"
        Me.B3NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3NormNomLabel
        '
        Me.B3NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3NormNomLabel.Location = New System.Drawing.Point(22, 3)
        Me.B3NormNomLabel.Name = "B3NormNomLabel"
        Me.B3NormNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.B3NormNomLabel.TabIndex = 528
        Me.B3NormNomLabel.Text = "Normal Nominal Voltage"
        Me.B3NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3NormVLabel
        '
        Me.B3NormVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3NormVLabel.Location = New System.Drawing.Point(74, 60)
        Me.B3NormVLabel.Name = "B3NormVLabel"
        Me.B3NormVLabel.Size = New System.Drawing.Size(20, 20)
        Me.B3NormVLabel.TabIndex = 529
        Me.B3NormVLabel.Text = "V"
        Me.B3NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3NormVrefVLabel
        '
        Me.B3NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3NormVrefVLabel.Location = New System.Drawing.Point(73, 127)
        Me.B3NormVrefVLabel.Name = "B3NormVrefVLabel"
        Me.B3NormVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.B3NormVrefVLabel.TabIndex = 530
        Me.B3NormVrefVLabel.Text = "mV"
        Me.B3NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Buck3STBYDACslider)
        Me.TabPage6.Controls.Add(Me.Buck3STBYSetBox)
        Me.TabPage6.Controls.Add(Me.Buck3STBYVrefBox)
        Me.TabPage6.Controls.Add(Me.B3STBYVrefLabel)
        Me.TabPage6.Controls.Add(Me.B3STBYNomLabel)
        Me.TabPage6.Controls.Add(Me.B3STBYVLabel)
        Me.TabPage6.Controls.Add(Me.B3STBYVrefVLabel)
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(98, 160)
        Me.TabPage6.TabIndex = 531
        Me.TabPage6.Text = "Stby"
        '
        'Buck3STBYDACslider
        '
        Me.Buck3STBYDACslider.LargeChange = 1
        Me.Buck3STBYDACslider.Location = New System.Drawing.Point(78, 3)
        Me.Buck3STBYDACslider.Maximum = 31
        Me.Buck3STBYDACslider.Name = "Buck3STBYDACslider"
        Me.Buck3STBYDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck3STBYDACslider.TabIndex = 532
        Me.Buck3STBYDACslider.Value = 6
        '
        'B3STBYVrefVLabel
        '
        Me.B3STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3STBYVrefVLabel.Location = New System.Drawing.Point(44, 127)
        Me.B3STBYVrefVLabel.Name = "B3STBYVrefVLabel"
        Me.B3STBYVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.B3STBYVrefVLabel.TabIndex = 533
        Me.B3STBYVrefVLabel.Text = "mV"
        Me.B3STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3STBYVLabel
        '
        Me.B3STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3STBYVLabel.Location = New System.Drawing.Point(45, 60)
        Me.B3STBYVLabel.Name = "B3STBYVLabel"
        Me.B3STBYVLabel.Size = New System.Drawing.Size(20, 20)
        Me.B3STBYVLabel.TabIndex = 534
        Me.B3STBYVLabel.Text = "V"
        Me.B3STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3STBYNomLabel
        '
        Me.B3STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3STBYNomLabel.Location = New System.Drawing.Point(2, 3)
        Me.B3STBYNomLabel.Name = "B3STBYNomLabel"
        Me.B3STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.B3STBYNomLabel.TabIndex = 535
        Me.B3STBYNomLabel.Text = "Standby Nominal Voltage"
        Me.B3STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B3STBYVrefLabel
        '
        Me.B3STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.B3STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        Me.B3STBYVrefLabel.Name = "B3STBYVrefLabel"
        Me.B3STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.B3STBYVrefLabel.TabIndex = 536
        Me.B3STBYVrefLabel.Text = "Standby Vref"
        Me.B3STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage7)
        Me.TabControl4.Controls.Add(Me.TabPage8)
        Me.TabControl4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl4.Location = New System.Drawing.Point(343, 204)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(106, 186)
        Me.TabControl4.TabIndex = 537
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Buck4NormDACslider)
        Me.TabPage7.Controls.Add(Me.Buck4NORMSetBox)
        Me.TabPage7.Controls.Add(Me.Buck4NORMVrefBox)
        Me.TabPage7.Controls.Add(Me.LDO2NormVrefLabel)
        Me.TabPage7.Controls.Add(Me.LDO2NormNomLabel)
        Me.TabPage7.Controls.Add(Me.LDO2NormVLabel)
        Me.TabPage7.Controls.Add(Me.LDO2NormVrefVLabel)
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(98, 160)
        Me.TabPage7.TabIndex = 538
        Me.TabPage7.Text = "Norm"
        '
        'Buck4NormDACslider
        '
        Me.Buck4NormDACslider.LargeChange = 1
        Me.Buck4NormDACslider.Location = New System.Drawing.Point(2, 3)
        Me.Buck4NormDACslider.Maximum = 31
        Me.Buck4NormDACslider.Name = "Buck4NormDACslider"
        Me.Buck4NormDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck4NormDACslider.TabIndex = 539
        Me.Buck4NormDACslider.Value = 6
        '
        'LDO2NormVrefLabel
        '
        Me.LDO2NormVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2NormVrefLabel.Location = New System.Drawing.Point(31, 87)
        Me.LDO2NormVrefLabel.Name = "LDO2NormVrefLabel"
        Me.LDO2NormVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.LDO2NormVrefLabel.TabIndex = 540
        Me.LDO2NormVrefLabel.Text = "Normal Vref"
        Me.LDO2NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LDO2NormNomLabel
        '
        Me.LDO2NormNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2NormNomLabel.Location = New System.Drawing.Point(22, 3)
        Me.LDO2NormNomLabel.Name = "LDO2NormNomLabel"
        Me.LDO2NormNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.LDO2NormNomLabel.TabIndex = 541
        Me.LDO2NormNomLabel.Text = "Normal Nominal Voltage"
        Me.LDO2NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LDO2NormVLabel
        '
        Me.LDO2NormVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2NormVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2NormVLabel.Location = New System.Drawing.Point(74, 60)
        Me.LDO2NormVLabel.Name = "LDO2NormVLabel"
        Me.LDO2NormVLabel.Size = New System.Drawing.Size(20, 20)
        Me.LDO2NormVLabel.TabIndex = 542
        Me.LDO2NormVLabel.Text = "V"
        Me.LDO2NormVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LDO2NormVrefVLabel
        '
        Me.LDO2NormVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2NormVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2NormVrefVLabel.Location = New System.Drawing.Point(73, 127)
        Me.LDO2NormVrefVLabel.Name = "LDO2NormVrefVLabel"
        Me.LDO2NormVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.LDO2NormVrefVLabel.TabIndex = 543
        Me.LDO2NormVrefVLabel.Text = "mV"
        Me.LDO2NormVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Buck4STBYDACslider)
        Me.TabPage8.Controls.Add(Me.Buck4STBYSetBox)
        Me.TabPage8.Controls.Add(Me.Buck4STBYVrefBox)
        Me.TabPage8.Controls.Add(Me.LDO2STBYVrefLabel)
        Me.TabPage8.Controls.Add(Me.LDO2STBYNomLabel)
        Me.TabPage8.Controls.Add(Me.LDO2STBYVLabel)
        Me.TabPage8.Controls.Add(Me.LDO2STBYVrefVLabel)
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(98, 160)
        Me.TabPage8.TabIndex = 544
        Me.TabPage8.Text = "Stby"
        '
        'Buck4STBYDACslider
        '
        Me.Buck4STBYDACslider.LargeChange = 1
        Me.Buck4STBYDACslider.Location = New System.Drawing.Point(78, 3)
        Me.Buck4STBYDACslider.Maximum = 31
        Me.Buck4STBYDACslider.Name = "Buck4STBYDACslider"
        Me.Buck4STBYDACslider.Size = New System.Drawing.Size(17, 150)
        Me.Buck4STBYDACslider.TabIndex = 545
        Me.Buck4STBYDACslider.Value = 6
        '
        'LDO2STBYVrefVLabel
        '
        Me.LDO2STBYVrefVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2STBYVrefVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2STBYVrefVLabel.Location = New System.Drawing.Point(44, 127)
        Me.LDO2STBYVrefVLabel.Name = "LDO2STBYVrefVLabel"
        Me.LDO2STBYVrefVLabel.Size = New System.Drawing.Size(28, 20)
        Me.LDO2STBYVrefVLabel.TabIndex = 546
        Me.LDO2STBYVrefVLabel.Text = "mV"
        Me.LDO2STBYVrefVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LDO2STBYVLabel
        '
        Me.LDO2STBYVLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2STBYVLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2STBYVLabel.Location = New System.Drawing.Point(45, 60)
        Me.LDO2STBYVLabel.Name = "LDO2STBYVLabel"
        Me.LDO2STBYVLabel.Size = New System.Drawing.Size(20, 20)
        Me.LDO2STBYVLabel.TabIndex = 547
        Me.LDO2STBYVLabel.Text = "V"
        Me.LDO2STBYVLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LDO2STBYNomLabel
        '
        Me.LDO2STBYNomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2STBYNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2STBYNomLabel.Location = New System.Drawing.Point(2, 3)
        Me.LDO2STBYNomLabel.Name = "LDO2STBYNomLabel"
    End Sub

End Class
