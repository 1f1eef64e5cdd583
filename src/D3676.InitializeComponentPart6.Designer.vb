Partial Class D3676
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'LDO2STBYNomLabel
        '
        Me.LDO2STBYNomLabel.Size = New System.Drawing.Size(71, 51)
        Me.LDO2STBYNomLabel.TabIndex = 124
        Me.LDO2STBYNomLabel.Text = "Standby Nominal Voltage"
        Me.LDO2STBYNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LDO2STBYVrefLabel
        '
        Me.LDO2STBYVrefLabel.BackColor = System.Drawing.SystemColors.Control
        Me.LDO2STBYVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDO2STBYVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2STBYVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDO2STBYVrefLabel.Location = New System.Drawing.Point(2, 87)
        Me.LDO2STBYVrefLabel.Name = "LDO2STBYVrefLabel"
        Me.LDO2STBYVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO2STBYVrefLabel.Size = New System.Drawing.Size(65, 33)
        Me.LDO2STBYVrefLabel.TabIndex = 123
        Me.LDO2STBYVrefLabel.Text = "Standby Vref"
        Me.LDO2STBYVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(702, 690)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(47, 17)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "DVB3A"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(753, 690)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(46, 17)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "DVB3B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(802, 690)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(47, 17)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "DVB4A"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(852, 690)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(46, 17)
        Me.Label5.TabIndex = 269
        Me.Label5.Text = "DVB4B"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DVB3AwriteBox
        '
        Me.DVB3AwriteBox.AcceptsReturn = True
        Me.DVB3AwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB3AwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB3AwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB3AwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB3AwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB3AwriteBox.Location = New System.Drawing.Point(713, 720)
        Me.DVB3AwriteBox.MaxLength = 2
        Me.DVB3AwriteBox.Name = "DVB3AwriteBox"
        Me.DVB3AwriteBox.ReadOnly = True
        Me.DVB3AwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB3AwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB3AwriteBox.TabIndex = 270
        Me.DVB3AwriteBox.TabStop = False
        Me.DVB3AwriteBox.Text = "19"
        Me.DVB3AwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB3AreadBox
        '
        Me.DVB3AreadBox.AcceptsReturn = True
        Me.DVB3AreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB3AreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB3AreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB3AreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB3AreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB3AreadBox.Location = New System.Drawing.Point(713, 760)
        Me.DVB3AreadBox.MaxLength = 2
        Me.DVB3AreadBox.Name = "DVB3AreadBox"
        Me.DVB3AreadBox.ReadOnly = True
        Me.DVB3AreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB3AreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB3AreadBox.TabIndex = 271
        Me.DVB3AreadBox.TabStop = False
        Me.DVB3AreadBox.Text = "00"
        Me.DVB3AreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB3BwriteBox
        '
        Me.DVB3BwriteBox.AcceptsReturn = True
        Me.DVB3BwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB3BwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB3BwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB3BwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB3BwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB3BwriteBox.Location = New System.Drawing.Point(763, 720)
        Me.DVB3BwriteBox.MaxLength = 2
        Me.DVB3BwriteBox.Name = "DVB3BwriteBox"
        Me.DVB3BwriteBox.ReadOnly = True
        Me.DVB3BwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB3BwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB3BwriteBox.TabIndex = 272
        Me.DVB3BwriteBox.TabStop = False
        Me.DVB3BwriteBox.Text = "19"
        Me.DVB3BwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB3BreadBox
        '
        Me.DVB3BreadBox.AcceptsReturn = True
        Me.DVB3BreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB3BreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB3BreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB3BreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB3BreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB3BreadBox.Location = New System.Drawing.Point(763, 760)
        Me.DVB3BreadBox.MaxLength = 2
        Me.DVB3BreadBox.Name = "DVB3BreadBox"
        Me.DVB3BreadBox.ReadOnly = True
        Me.DVB3BreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB3BreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB3BreadBox.TabIndex = 273
        Me.DVB3BreadBox.TabStop = False
        Me.DVB3BreadBox.Text = "00"
        Me.DVB3BreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB4AwriteBox
        '
        Me.DVB4AwriteBox.AcceptsReturn = True
        Me.DVB4AwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB4AwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB4AwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB4AwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB4AwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB4AwriteBox.Location = New System.Drawing.Point(813, 720)
        Me.DVB4AwriteBox.MaxLength = 2
        Me.DVB4AwriteBox.Name = "DVB4AwriteBox"
        Me.DVB4AwriteBox.ReadOnly = True
        Me.DVB4AwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB4AwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB4AwriteBox.TabIndex = 274
        Me.DVB4AwriteBox.TabStop = False
        Me.DVB4AwriteBox.Text = "19"
        Me.DVB4AwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB4AreadBox
        '
        Me.DVB4AreadBox.AcceptsReturn = True
        Me.DVB4AreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB4AreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB4AreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB4AreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB4AreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB4AreadBox.Location = New System.Drawing.Point(813, 760)
        Me.DVB4AreadBox.MaxLength = 2
        Me.DVB4AreadBox.Name = "DVB4AreadBox"
        Me.DVB4AreadBox.ReadOnly = True
        Me.DVB4AreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB4AreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB4AreadBox.TabIndex = 275
        Me.DVB4AreadBox.TabStop = False
        Me.DVB4AreadBox.Text = "00"
        Me.DVB4AreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB4BwriteBox
        '
        Me.DVB4BwriteBox.AcceptsReturn = True
        Me.DVB4BwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB4BwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB4BwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB4BwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB4BwriteBox.ForeColor = System.Drawing.Color.Black
        Me.DVB4BwriteBox.Location = New System.Drawing.Point(863, 720)
        Me.DVB4BwriteBox.MaxLength = 2
        Me.DVB4BwriteBox.Name = "DVB4BwriteBox"
        Me.DVB4BwriteBox.ReadOnly = True
        Me.DVB4BwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB4BwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB4BwriteBox.TabIndex = 276
        Me.DVB4BwriteBox.TabStop = False
        Me.DVB4BwriteBox.Text = "19"
        Me.DVB4BwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DVB4BreadBox
        '
        Me.DVB4BreadBox.AcceptsReturn = True
        Me.DVB4BreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.DVB4BreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DVB4BreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DVB4BreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVB4BreadBox.ForeColor = System.Drawing.Color.Black
        Me.DVB4BreadBox.Location = New System.Drawing.Point(863, 760)
        Me.DVB4BreadBox.MaxLength = 2
        Me.DVB4BreadBox.Name = "DVB4BreadBox"
        Me.DVB4BreadBox.ReadOnly = True
        Me.DVB4BreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DVB4BreadBox.Size = New System.Drawing.Size(25, 22)
        Me.DVB4BreadBox.TabIndex = 277
        Me.DVB4BreadBox.TabStop = False
        Me.DVB4BreadBox.Text = "00"
        Me.DVB4BreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(898, 690)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(54, 17)
        Me.Label11.TabIndex = 278
        Me.Label11.Text = "MSKIRQ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(952, 690)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(50, 17)
        Me.Label12.TabIndex = 279
        Me.Label12.Text = "MSKPG"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(1007, 690)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(39, 17)
        Me.Label18.TabIndex = 280
        Me.Label18.Text = "USER"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MSKIRQwriteBox
        '
        Me.MSKIRQwriteBox.AcceptsReturn = True
        Me.MSKIRQwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.MSKIRQwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MSKIRQwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MSKIRQwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSKIRQwriteBox.ForeColor = System.Drawing.Color.Black
        Me.MSKIRQwriteBox.Location = New System.Drawing.Point(913, 720)
        Me.MSKIRQwriteBox.MaxLength = 2
        Me.MSKIRQwriteBox.Name = "MSKIRQwriteBox"
        Me.MSKIRQwriteBox.ReadOnly = True
        Me.MSKIRQwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MSKIRQwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.MSKIRQwriteBox.TabIndex = 281
        Me.MSKIRQwriteBox.TabStop = False
        Me.MSKIRQwriteBox.Text = "00"
        Me.MSKIRQwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MSKPGwriteBox
        '
        Me.MSKPGwriteBox.AcceptsReturn = True
        Me.MSKPGwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.MSKPGwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MSKPGwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MSKPGwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSKPGwriteBox.ForeColor = System.Drawing.Color.Black
        Me.MSKPGwriteBox.Location = New System.Drawing.Point(963, 720)
        Me.MSKPGwriteBox.MaxLength = 2
        Me.MSKPGwriteBox.Name = "MSKPGwriteBox"
        Me.MSKPGwriteBox.ReadOnly = True
        Me.MSKPGwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MSKPGwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.MSKPGwriteBox.TabIndex = 282
        Me.MSKPGwriteBox.TabStop = False
        Me.MSKPGwriteBox.Text = "00"
        Me.MSKPGwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'USERwriteBox
        '
        Me.USERwriteBox.AcceptsReturn = True
        Me.USERwriteBox.BackColor = System.Drawing.SystemColors.Control
        Me.USERwriteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.USERwriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.USERwriteBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USERwriteBox.ForeColor = System.Drawing.Color.Black
        Me.USERwriteBox.Location = New System.Drawing.Point(1013, 720)
        Me.USERwriteBox.MaxLength = 2
        Me.USERwriteBox.Name = "USERwriteBox"
        Me.USERwriteBox.ReadOnly = True
        Me.USERwriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.USERwriteBox.Size = New System.Drawing.Size(25, 22)
        Me.USERwriteBox.TabIndex = 283
        Me.USERwriteBox.TabStop = False
        Me.USERwriteBox.Text = "00"
        Me.USERwriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MSKIRQreadBox
        '
        Me.MSKIRQreadBox.AcceptsReturn = True
        Me.MSKIRQreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.MSKIRQreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MSKIRQreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MSKIRQreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSKIRQreadBox.ForeColor = System.Drawing.Color.Black
        Me.MSKIRQreadBox.Location = New System.Drawing.Point(913, 760)
        Me.MSKIRQreadBox.MaxLength = 2
        Me.MSKIRQreadBox.Name = "MSKIRQreadBox"
        Me.MSKIRQreadBox.ReadOnly = True
        Me.MSKIRQreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MSKIRQreadBox.Size = New System.Drawing.Size(25, 22)
        Me.MSKIRQreadBox.TabIndex = 284
        Me.MSKIRQreadBox.TabStop = False
        Me.MSKIRQreadBox.Text = "00"
        Me.MSKIRQreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MSKPGreadBox
        '
        Me.MSKPGreadBox.AcceptsReturn = True
        Me.MSKPGreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.MSKPGreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MSKPGreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MSKPGreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSKPGreadBox.ForeColor = System.Drawing.Color.Black
        Me.MSKPGreadBox.Location = New System.Drawing.Point(963, 760)
        Me.MSKPGreadBox.MaxLength = 2
        Me.MSKPGreadBox.Name = "MSKPGreadBox"
        Me.MSKPGreadBox.ReadOnly = True
        Me.MSKPGreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MSKPGreadBox.Size = New System.Drawing.Size(25, 22)
        Me.MSKPGreadBox.TabIndex = 285
        Me.MSKPGreadBox.TabStop = False
        Me.MSKPGreadBox.Text = "00"
        Me.MSKPGreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'USERreadBox
        '
        Me.USERreadBox.AcceptsReturn = True
        Me.USERreadBox.BackColor = System.Drawing.SystemColors.Control
        Me.USERreadBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.USERreadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.USERreadBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USERreadBox.ForeColor = System.Drawing.Color.Black
        Me.USERreadBox.Location = New System.Drawing.Point(1013, 760)
        Me.USERreadBox.MaxLength = 2
        Me.USERreadBox.Name = "USERreadBox"
        Me.USERreadBox.ReadOnly = True
        Me.USERreadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.USERreadBox.Size = New System.Drawing.Size(25, 22)
        Me.USERreadBox.TabIndex = 286
        Me.USERreadBox.TabStop = False
        Me.USERreadBox.Text = "00"
        Me.USERreadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(1110, 73)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(97, 21)
        Me.Label20.TabIndex = 292
        Me.Label20.Text = "PGSTATRT"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PGSTATRTBox
        '
        Me.PGSTATRTBox.AcceptsReturn = True
        Me.PGSTATRTBox.BackColor = System.Drawing.Color.White
        Me.PGSTATRTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PGSTATRTBox.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGSTATRTBox.ForeColor = System.Drawing.Color.Black
        Me.PGSTATRTBox.Location = New System.Drawing.Point(1138, 90)
        Me.PGSTATRTBox.MaxLength = 0
        Me.PGSTATRTBox.Name = "PGSTATRTBox"
        Me.PGSTATRTBox.ReadOnly = True
        Me.PGSTATRTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGSTATRTBox.Size = New System.Drawing.Size(52, 22)
        Me.PGSTATRTBox.TabIndex = 296
        Me.PGSTATRTBox.TabStop = False
        Me.PGSTATRTBox.Text = "00"
        Me.PGSTATRTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Buck4Mode
        '
        Me.Buck4Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buck4Mode.Controls.Add(Me.optBuck4Skip)
        Me.Buck4Mode.Controls.Add(Me.optBuck4Burst)
        Me.Buck4Mode.Controls.Add(Me.optBuck4Forced)
        Me.Buck4Mode.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck4Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buck4Mode.Location = New System.Drawing.Point(343, 110)
        Me.Buck4Mode.Name = "Buck4Mode"
        Me.Buck4Mode.Padding = New System.Windows.Forms.Padding(0)
        Me.Buck4Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck4Mode.Size = New System.Drawing.Size(106, 91)
        Me.Buck4Mode.TabIndex = 298
        Me.Buck4Mode.TabStop = False
        Me.Buck4Mode.Text = "Mode"
        '
        'optBuck4Skip
        '
        Me.optBuck4Skip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck4Skip.Checked = True
        Me.optBuck4Skip.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck4Skip.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck4Skip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck4Skip.Location = New System.Drawing.Point(3, 20)
        Me.optBuck4Skip.Name = "optBuck4Skip"
        Me.optBuck4Skip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck4Skip.Size = New System.Drawing.Size(91, 25)
        Me.optBuck4Skip.TabIndex = 184
        Me.optBuck4Skip.TabStop = True
        Me.optBuck4Skip.Text = "Pulse Skip"
        Me.optBuck4Skip.UseVisualStyleBackColor = False
        '
        'optBuck4Burst
        '
        Me.optBuck4Burst.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck4Burst.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck4Burst.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck4Burst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck4Burst.Location = New System.Drawing.Point(3, 40)
        Me.optBuck4Burst.Name = "optBuck4Burst"
        Me.optBuck4Burst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck4Burst.Size = New System.Drawing.Size(79, 25)
        Me.optBuck4Burst.TabIndex = 183
        Me.optBuck4Burst.Text = "Burst"
        Me.optBuck4Burst.UseVisualStyleBackColor = False
        '
        'optBuck4Forced
        '
        Me.optBuck4Forced.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optBuck4Forced.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBuck4Forced.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuck4Forced.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBuck4Forced.Location = New System.Drawing.Point(3, 60)
        Me.optBuck4Forced.Name = "optBuck4Forced"
        Me.optBuck4Forced.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBuck4Forced.Size = New System.Drawing.Size(101, 25)
        Me.optBuck4Forced.TabIndex = 182
        Me.optBuck4Forced.Text = "Continuous"
        Me.optBuck4Forced.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(850, 290)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(21, 21)
        Me.Label25.TabIndex = 300
        Me.Label25.Text = "V"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(850, 360)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(31, 21)
        Me.Label43.TabIndex = 306
        Me.Label43.Text = "mV"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(800, 340)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(61, 21)
        Me.Label55.TabIndex = 305
        Me.Label55.Text = "Vref"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBoxBuck4Phase
        '
        Me.ComboBoxBuck4Phase.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck4Phase.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck4Phase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck4Phase.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck4Phase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck4Phase.Items.AddRange(New Object() {"Phase 1", "Phase 2"})
        Me.ComboBoxBuck4Phase.Location = New System.Drawing.Point(350, 579)
        Me.ComboBoxBuck4Phase.Name = "ComboBoxBuck4Phase"
        Me.ComboBoxBuck4Phase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck4Phase.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck4Phase.TabIndex = 311
        '
        'ComboBoxBuck4Freq
        '
        Me.ComboBoxBuck4Freq.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBuck4Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBuck4Freq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuck4Freq.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuck4Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBuck4Freq.Items.AddRange(New Object() {"1.125MHz", "2.25MHz"})
        Me.ComboBoxBuck4Freq.Location = New System.Drawing.Point(350, 529)
        Me.ComboBoxBuck4Freq.Name = "ComboBoxBuck4Freq"
        Me.ComboBoxBuck4Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBuck4Freq.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxBuck4Freq.TabIndex = 309
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(349, 559)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(98, 21)
        Me.Label56.TabIndex = 312
        Me.Label56.Text = "Phase"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(349, 509)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(98, 21)
        Me.Label57.TabIndex = 310
        Me.Label57.Text = "Frequency"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBoxdvdtBuck1
        '
        Me.ComboBoxdvdtBuck1.AllowDrop = True
        Me.ComboBoxdvdtBuck1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxdvdtBuck1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxdvdtBuck1.FormattingEnabled = True
        Me.ComboBoxdvdtBuck1.Items.AddRange(New Object() {"Slow", "Fast"})
        Me.ComboBoxdvdtBuck1.Location = New System.Drawing.Point(20, 645)
        Me.ComboBoxdvdtBuck1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxdvdtBuck1.Name = "ComboBoxdvdtBuck1"
        Me.ComboBoxdvdtBuck1.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxdvdtBuck1.TabIndex = 314
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(13, 610)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(106, 32)
        Me.Label44.TabIndex = 313
        Me.Label44.Text = "Switching dv/dt Control"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxdvdtBuck2
        '
        Me.ComboBoxdvdtBuck2.AllowDrop = True
        Me.ComboBoxdvdtBuck2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxdvdtBuck2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxdvdtBuck2.FormattingEnabled = True
        Me.ComboBoxdvdtBuck2.Items.AddRange(New Object() {"Slow", "Fast"})
        Me.ComboBoxdvdtBuck2.Location = New System.Drawing.Point(130, 645)
        Me.ComboBoxdvdtBuck2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxdvdtBuck2.Name = "ComboBoxdvdtBuck2"
        Me.ComboBoxdvdtBuck2.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxdvdtBuck2.TabIndex = 316
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(123, 610)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(106, 32)
        Me.Label45.TabIndex = 315
        Me.Label45.Text = "Switching dv/dt Control"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxdvdtBuck3
        '
        Me.ComboBoxdvdtBuck3.AllowDrop = True
        Me.ComboBoxdvdtBuck3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxdvdtBuck3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxdvdtBuck3.FormattingEnabled = True
        Me.ComboBoxdvdtBuck3.Items.AddRange(New Object() {"Slow", "Fast"})
        Me.ComboBoxdvdtBuck3.Location = New System.Drawing.Point(240, 645)
        Me.ComboBoxdvdtBuck3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxdvdtBuck3.Name = "ComboBoxdvdtBuck3"
        Me.ComboBoxdvdtBuck3.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxdvdtBuck3.TabIndex = 318
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(233, 610)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(106, 32)
        Me.Label46.TabIndex = 317
        Me.Label46.Text = "Switching dv/dt Control"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxdvdtBuck4
        '
        Me.ComboBoxdvdtBuck4.AllowDrop = True
        Me.ComboBoxdvdtBuck4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxdvdtBuck4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxdvdtBuck4.FormattingEnabled = True
        Me.ComboBoxdvdtBuck4.Items.AddRange(New Object() {"Slow", "Fast"})
        Me.ComboBoxdvdtBuck4.Location = New System.Drawing.Point(350, 645)
        Me.ComboBoxdvdtBuck4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxdvdtBuck4.Name = "ComboBoxdvdtBuck4"
        Me.ComboBoxdvdtBuck4.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxdvdtBuck4.TabIndex = 320
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(343, 610)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(106, 32)
        Me.Label47.TabIndex = 319
        Me.Label47.Text = "Switching dv/dt Control"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboUVWarning
        '
        Me.ComboUVWarning.BackColor = System.Drawing.SystemColors.Window
        Me.ComboUVWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboUVWarning.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboUVWarning.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboUVWarning.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboUVWarning.Items.AddRange(New Object() {"2.7V", "2.8V", "2.9V", "3.0V", "3.1V", "3.2V", "3.3V", "3.4V"})
        Me.ComboUVWarning.Location = New System.Drawing.Point(1007, 480)
        Me.ComboUVWarning.Name = "ComboUVWarning"
        Me.ComboUVWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboUVWarning.Size = New System.Drawing.Size(70, 26)
        Me.ComboUVWarning.TabIndex = 321
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(993, 447)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(98, 32)
        Me.Label39.TabIndex = 322
        Me.Label39.Text = "UV Warning Threshold"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboOTWarning
        '
        Me.ComboOTWarning.BackColor = System.Drawing.SystemColors.Window
        Me.ComboOTWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboOTWarning.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboOTWarning.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboOTWarning.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboOTWarning.Items.AddRange(New Object() {"OT - 10°C", "OT - 20°C", "OT - 30°C", "OT - 40°C"})
        Me.ComboOTWarning.Location = New System.Drawing.Point(1103, 480)
        Me.ComboOTWarning.Name = "ComboOTWarning"
        Me.ComboOTWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboOTWarning.Size = New System.Drawing.Size(110, 26)
        Me.ComboOTWarning.TabIndex = 323
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(1105, 447)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(104, 41)
        Me.Label42.TabIndex = 324
        Me.Label42.Text = "Over-Temp Warning Thld"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'D3676
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1219, 856)
        Me.Controls.Add(Me.ComboOTWarning)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.ComboUVWarning)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ComboBoxdvdtBuck4)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.ComboBoxdvdtBuck3)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.ComboBoxdvdtBuck2)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.ComboBoxdvdtBuck1)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.ComboBoxBuck4Phase)
        Me.Controls.Add(Me.ComboBoxBuck4Freq)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.LDO4VrefBox)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.LDO4SetBox)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Buck4Mode)
        Me.Controls.Add(Me.comHardReset)
        Me.Controls.Add(Me.PGSTATRTBox)
        Me.Controls.Add(Me.CheckPGSTATRTBuck1)
        Me.Controls.Add(Me.CheckPGSTATRTLDO3)
        Me.Controls.Add(Me.CheckPGSTATRTLDO2)
        Me.Controls.Add(Me.CheckPGSTATRTLDO1)
        Me.Controls.Add(Me.CheckPGSTATRTBuck3)
        Me.Controls.Add(Me.CheckPGSTATRTBuck4)
        Me.Controls.Add(Me.CheckPGSTATRTBuck2)
        Me.Controls.Add(Me.CheckPGSTATRTLDO4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.USERreadBox)
        Me.Controls.Add(Me.MSKPGreadBox)
        Me.Controls.Add(Me.MSKIRQreadBox)
    End Sub

End Class
