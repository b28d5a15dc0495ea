Partial Class D3351
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'ADC_Enable_GroupBox
        '
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vout_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Iin_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap2_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap3_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vout_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.VCap_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap4_Enab_Label)
        Me.ADC_Enable_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enable_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADC_Enable_GroupBox.Location = New System.Drawing.Point(69, 15)
        Me.ADC_Enable_GroupBox.Name = "ADC_Enable_GroupBox"
        Me.ADC_Enable_GroupBox.Size = New System.Drawing.Size(246, 559)
        Me.ADC_Enable_GroupBox.TabIndex = 545
        Me.ADC_Enable_GroupBox.TabStop = False
        Me.ADC_Enable_GroupBox.Text = "ENABLES"
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label342.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label342.Location = New System.Drawing.Point(164, 15)
        Me.Label342.Name = "Label342"
        Me.Label342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label342.Size = New System.Drawing.Size(58, 20)
        Me.Label342.TabIndex = 548
        Me.Label342.Text = "Backup"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Vcap_Chg_Enab_CheckBox
        '
        Me.Vcap_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 38)
        Me.Vcap_Chg_Enab_CheckBox.Name = "Vcap_Chg_Enab_CheckBox"
        Me.Vcap_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap_Chg_Enab_CheckBox.TabIndex = 515
        Me.Vcap_Chg_Enab_CheckBox.Text = "0"
        Me.Vcap_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.Transparent
        Me.Label343.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label343.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label343.Location = New System.Drawing.Point(100, 15)
        Me.Label343.Name = "Label343"
        Me.Label343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label343.Size = New System.Drawing.Size(58, 20)
        Me.Label343.TabIndex = 547
        Me.Label343.Text = "Charging"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label340.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label340.Location = New System.Drawing.Point(169, 503)
        Me.Label340.Name = "Label340"
        Me.Label340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label340.Size = New System.Drawing.Size(46, 17)
        Me.Label340.TabIndex = 543
        Me.Label340.Text = "Read"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Vcap4_Bup_Enab_CheckBox
        '
        Me.Vcap4_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap4_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap4_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap4_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 120)
        Me.Vcap4_Bup_Enab_CheckBox.Name = "Vcap4_Bup_Enab_CheckBox"
        Me.Vcap4_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap4_Bup_Enab_CheckBox.TabIndex = 520
        Me.Vcap4_Bup_Enab_CheckBox.Text = "0"
        Me.Vcap4_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap4_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.Transparent
        Me.Label341.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label341.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label341.Location = New System.Drawing.Point(169, 452)
        Me.Label341.Name = "Label341"
        Me.Label341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label341.Size = New System.Drawing.Size(46, 18)
        Me.Label341.TabIndex = 544
        Me.Label341.Text = "Write"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Vcap4_Chg_Enab_CheckBox
        '
        Me.Vcap4_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap4_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap4_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap4_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 120)
        Me.Vcap4_Chg_Enab_CheckBox.Name = "Vcap4_Chg_Enab_CheckBox"
        Me.Vcap4_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap4_Chg_Enab_CheckBox.TabIndex = 519
        Me.Vcap4_Chg_Enab_CheckBox.Text = "0"
        Me.Vcap4_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap4_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'ADC_Enable_Bup_Write_TextBox
        '
        Me.ADC_Enable_Bup_Write_TextBox.AcceptsReturn = True
        Me.ADC_Enable_Bup_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.ADC_Enable_Bup_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ADC_Enable_Bup_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enable_Bup_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.ADC_Enable_Bup_Write_TextBox.Location = New System.Drawing.Point(167, 473)
        Me.ADC_Enable_Bup_Write_TextBox.MaxLength = 0
        Me.ADC_Enable_Bup_Write_TextBox.Name = "ADC_Enable_Bup_Write_TextBox"
        Me.ADC_Enable_Bup_Write_TextBox.ReadOnly = True
        Me.ADC_Enable_Bup_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADC_Enable_Bup_Write_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.ADC_Enable_Bup_Write_TextBox.TabIndex = 541
        Me.ADC_Enable_Bup_Write_TextBox.TabStop = False
        Me.ADC_Enable_Bup_Write_TextBox.Text = "0000"
        Me.ADC_Enable_Bup_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vcap3_Chg_Enab_CheckBox
        '
        Me.Vcap3_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap3_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap3_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap3_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 150)
        Me.Vcap3_Chg_Enab_CheckBox.Name = "Vcap3_Chg_Enab_CheckBox"
        Me.Vcap3_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap3_Chg_Enab_CheckBox.TabIndex = 521
        Me.Vcap3_Chg_Enab_CheckBox.Text = "0"
        Me.Vcap3_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap3_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'ADC_Enable_Bup_Read_TextBox
        '
        Me.ADC_Enable_Bup_Read_TextBox.AcceptsReturn = True
        Me.ADC_Enable_Bup_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.ADC_Enable_Bup_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ADC_Enable_Bup_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enable_Bup_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.ADC_Enable_Bup_Read_TextBox.Location = New System.Drawing.Point(167, 524)
        Me.ADC_Enable_Bup_Read_TextBox.MaxLength = 0
        Me.ADC_Enable_Bup_Read_TextBox.Name = "ADC_Enable_Bup_Read_TextBox"
        Me.ADC_Enable_Bup_Read_TextBox.ReadOnly = True
        Me.ADC_Enable_Bup_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADC_Enable_Bup_Read_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.ADC_Enable_Bup_Read_TextBox.TabIndex = 542
        Me.ADC_Enable_Bup_Read_TextBox.TabStop = False
        Me.ADC_Enable_Bup_Read_TextBox.Text = "0000"
        Me.ADC_Enable_Bup_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ichrg_Bup_Enab_CheckBox
        '
        Me.Ichrg_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ichrg_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Ichrg_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Ichrg_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 74)
        Me.Ichrg_Bup_Enab_CheckBox.Name = "Ichrg_Bup_Enab_CheckBox"
        Me.Ichrg_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Ichrg_Bup_Enab_CheckBox.TabIndex = 518
        Me.Ichrg_Bup_Enab_CheckBox.Text = "0"
        Me.Ichrg_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ichrg_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label277.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label277.Location = New System.Drawing.Point(105, 503)
        Me.Label277.Name = "Label277"
        Me.Label277.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label277.Size = New System.Drawing.Size(46, 17)
        Me.Label277.TabIndex = 501
        Me.Label277.Text = "Read"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Vcap3_Bup_Enab_CheckBox
        '
        Me.Vcap3_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap3_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap3_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap3_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 150)
        Me.Vcap3_Bup_Enab_CheckBox.Name = "Vcap3_Bup_Enab_CheckBox"
        Me.Vcap3_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap3_Bup_Enab_CheckBox.TabIndex = 522
        Me.Vcap3_Bup_Enab_CheckBox.Text = "0"
        Me.Vcap3_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap3_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'DieTemp_Bup_Enab_CheckBox
        '
        Me.DieTemp_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.DieTemp_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.DieTemp_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DieTemp_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 416)
        Me.DieTemp_Bup_Enab_CheckBox.Name = "DieTemp_Bup_Enab_CheckBox"
        Me.DieTemp_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.DieTemp_Bup_Enab_CheckBox.TabIndex = 536
        Me.DieTemp_Bup_Enab_CheckBox.Text = "0"
        Me.DieTemp_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DieTemp_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Ichrg_Chg_Enab_CheckBox
        '
        Me.Ichrg_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ichrg_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Ichrg_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Ichrg_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 74)
        Me.Ichrg_Chg_Enab_CheckBox.Name = "Ichrg_Chg_Enab_CheckBox"
        Me.Ichrg_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Ichrg_Chg_Enab_CheckBox.TabIndex = 517
        Me.Ichrg_Chg_Enab_CheckBox.Text = "0"
        Me.Ichrg_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ichrg_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label306.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label306.Location = New System.Drawing.Point(105, 452)
        Me.Label306.Name = "Label306"
        Me.Label306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label306.Size = New System.Drawing.Size(46, 18)
        Me.Label306.TabIndex = 502
        Me.Label306.Text = "Write"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Vcap2_Chg_Enab_CheckBox
        '
        Me.Vcap2_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap2_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap2_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap2_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 181)
        Me.Vcap2_Chg_Enab_CheckBox.Name = "Vcap2_Chg_Enab_CheckBox"
        Me.Vcap2_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap2_Chg_Enab_CheckBox.TabIndex = 523
        Me.Vcap2_Chg_Enab_CheckBox.Text = "0"
        Me.Vcap2_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap2_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Vcap_Bup_Enab_CheckBox
        '
        Me.Vcap_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 38)
        Me.Vcap_Bup_Enab_CheckBox.Name = "Vcap_Bup_Enab_CheckBox"
        Me.Vcap_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap_Bup_Enab_CheckBox.TabIndex = 516
        Me.Vcap_Bup_Enab_CheckBox.Text = "0"
        Me.Vcap_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'ADC_Enable_Vin_Write_TextBox
        '
        Me.ADC_Enable_Vin_Write_TextBox.AcceptsReturn = True
        Me.ADC_Enable_Vin_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.ADC_Enable_Vin_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ADC_Enable_Vin_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enable_Vin_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.ADC_Enable_Vin_Write_TextBox.Location = New System.Drawing.Point(103, 473)
        Me.ADC_Enable_Vin_Write_TextBox.MaxLength = 0
        Me.ADC_Enable_Vin_Write_TextBox.Name = "ADC_Enable_Vin_Write_TextBox"
        Me.ADC_Enable_Vin_Write_TextBox.ReadOnly = True
        Me.ADC_Enable_Vin_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADC_Enable_Vin_Write_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.ADC_Enable_Vin_Write_TextBox.TabIndex = 499
        Me.ADC_Enable_Vin_Write_TextBox.TabStop = False
        Me.ADC_Enable_Vin_Write_TextBox.Text = "0000"
        Me.ADC_Enable_Vin_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vcap2_Bup_Enab_CheckBox
        '
        Me.Vcap2_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap2_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap2_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap2_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 181)
        Me.Vcap2_Bup_Enab_CheckBox.Name = "Vcap2_Bup_Enab_CheckBox"
        Me.Vcap2_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap2_Bup_Enab_CheckBox.TabIndex = 524
        Me.Vcap2_Bup_Enab_CheckBox.Text = "0"
        Me.Vcap2_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap2_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'ADC_Enable_Vin_Read_TextBox
        '
        Me.ADC_Enable_Vin_Read_TextBox.AcceptsReturn = True
        Me.ADC_Enable_Vin_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.ADC_Enable_Vin_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ADC_Enable_Vin_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enable_Vin_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.ADC_Enable_Vin_Read_TextBox.Location = New System.Drawing.Point(103, 524)
        Me.ADC_Enable_Vin_Read_TextBox.MaxLength = 0
        Me.ADC_Enable_Vin_Read_TextBox.Name = "ADC_Enable_Vin_Read_TextBox"
        Me.ADC_Enable_Vin_Read_TextBox.ReadOnly = True
        Me.ADC_Enable_Vin_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADC_Enable_Vin_Read_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.ADC_Enable_Vin_Read_TextBox.TabIndex = 500
        Me.ADC_Enable_Vin_Read_TextBox.TabStop = False
        Me.ADC_Enable_Vin_Read_TextBox.Text = "0000"
        Me.ADC_Enable_Vin_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vcap1_Chg_Enab_CheckBox
        '
        Me.Vcap1_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap1_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap1_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap1_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 212)
        Me.Vcap1_Chg_Enab_CheckBox.Name = "Vcap1_Chg_Enab_CheckBox"
        Me.Vcap1_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap1_Chg_Enab_CheckBox.TabIndex = 525
        Me.Vcap1_Chg_Enab_CheckBox.Text = "0"
        Me.Vcap1_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap1_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'DieTemp_Chg_Enab_CheckBox
        '
        Me.DieTemp_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.DieTemp_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.DieTemp_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DieTemp_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 416)
        Me.DieTemp_Chg_Enab_CheckBox.Name = "DieTemp_Chg_Enab_CheckBox"
        Me.DieTemp_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.DieTemp_Chg_Enab_CheckBox.TabIndex = 535
        Me.DieTemp_Chg_Enab_CheckBox.Text = "0"
        Me.DieTemp_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DieTemp_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Vcap1_Bup_Enab_CheckBox
        '
        Me.Vcap1_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vcap1_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vcap1_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vcap1_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 212)
        Me.Vcap1_Bup_Enab_CheckBox.Name = "Vcap1_Bup_Enab_CheckBox"
        Me.Vcap1_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vcap1_Bup_Enab_CheckBox.TabIndex = 526
        Me.Vcap1_Bup_Enab_CheckBox.Text = "0"
        Me.Vcap1_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcap1_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Vin_Chg_Enab_CheckBox
        '
        Me.Vin_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vin_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vin_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vin_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 251)
        Me.Vin_Chg_Enab_CheckBox.Name = "Vin_Chg_Enab_CheckBox"
        Me.Vin_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vin_Chg_Enab_CheckBox.TabIndex = 527
        Me.Vin_Chg_Enab_CheckBox.Text = "0"
        Me.Vin_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vin_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'GPImon_Bup_Enab_CheckBox
        '
        Me.GPImon_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.GPImon_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.GPImon_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GPImon_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 363)
        Me.GPImon_Bup_Enab_CheckBox.Name = "GPImon_Bup_Enab_CheckBox"
        Me.GPImon_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.GPImon_Bup_Enab_CheckBox.TabIndex = 534
        Me.GPImon_Bup_Enab_CheckBox.Text = "0"
        Me.GPImon_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPImon_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Vin_Bup_Enab_CheckBox
        '
        Me.Vin_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vin_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vin_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vin_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 251)
        Me.Vin_Bup_Enab_CheckBox.Name = "Vin_Bup_Enab_CheckBox"
        Me.Vin_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vin_Bup_Enab_CheckBox.TabIndex = 528
        Me.Vin_Bup_Enab_CheckBox.Text = "0"
        Me.Vin_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vin_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Iin_Chg_Enab_CheckBox
        '
        Me.Iin_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Iin_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Iin_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Iin_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 286)
        Me.Iin_Chg_Enab_CheckBox.Name = "Iin_Chg_Enab_CheckBox"
        Me.Iin_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Iin_Chg_Enab_CheckBox.TabIndex = 529
        Me.Iin_Chg_Enab_CheckBox.Text = "0"
        Me.Iin_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Iin_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'GPImon_Chg_Enab_CheckBox
        '
        Me.GPImon_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.GPImon_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.GPImon_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GPImon_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 363)
        Me.GPImon_Chg_Enab_CheckBox.Name = "GPImon_Chg_Enab_CheckBox"
        Me.GPImon_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.GPImon_Chg_Enab_CheckBox.TabIndex = 533
        Me.GPImon_Chg_Enab_CheckBox.Text = "0"
        Me.GPImon_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GPImon_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Iin_Bup_Enab_CheckBox
        '
        Me.Iin_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Iin_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Iin_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Iin_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 286)
        Me.Iin_Bup_Enab_CheckBox.Name = "Iin_Bup_Enab_CheckBox"
        Me.Iin_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Iin_Bup_Enab_CheckBox.TabIndex = 530
        Me.Iin_Bup_Enab_CheckBox.Text = "0"
        Me.Iin_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Iin_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Vin_Enab_Label
        '
        Me.Vin_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Vin_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vin_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vin_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vin_Enab_Label.Location = New System.Drawing.Point(30, 253)
        Me.Vin_Enab_Label.Name = "Vin_Enab_Label"
        Me.Vin_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vin_Enab_Label.Size = New System.Drawing.Size(56, 18)
        Me.Vin_Enab_Label.TabIndex = 505
        Me.Vin_Enab_Label.Text = "VIN"
        Me.Vin_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ichrg_Enab_Label
        '
        Me.Ichrg_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Ichrg_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ichrg_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ichrg_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ichrg_Enab_Label.Location = New System.Drawing.Point(24, 77)
        Me.Ichrg_Enab_Label.Name = "Ichrg_Enab_Label"
        Me.Ichrg_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ichrg_Enab_Label.Size = New System.Drawing.Size(62, 18)
        Me.Ichrg_Enab_Label.TabIndex = 509
        Me.Ichrg_Enab_Label.Text = "ICHRG"
        Me.Ichrg_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DieTemp_Enab_Label
        '
        Me.DieTemp_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.DieTemp_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.DieTemp_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DieTemp_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DieTemp_Enab_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DieTemp_Enab_Label.Location = New System.Drawing.Point(25, 410)
        Me.DieTemp_Enab_Label.Name = "DieTemp_Enab_Label"
        Me.DieTemp_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DieTemp_Enab_Label.Size = New System.Drawing.Size(59, 38)
        Me.DieTemp_Enab_Label.TabIndex = 510
        Me.DieTemp_Enab_Label.Text = "Die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temp"
        Me.DieTemp_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vout_Chg_Enab_CheckBox
        '
        Me.Vout_Chg_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vout_Chg_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vout_Chg_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vout_Chg_Enab_CheckBox.Location = New System.Drawing.Point(102, 319)
        Me.Vout_Chg_Enab_CheckBox.Name = "Vout_Chg_Enab_CheckBox"
        Me.Vout_Chg_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vout_Chg_Enab_CheckBox.TabIndex = 531
        Me.Vout_Chg_Enab_CheckBox.Text = "0"
        Me.Vout_Chg_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vout_Chg_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Vcap1_Enab_Label
        '
        Me.Vcap1_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Vcap1_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vcap1_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcap1_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vcap1_Enab_Label.Location = New System.Drawing.Point(17, 211)
        Me.Vcap1_Enab_Label.Name = "Vcap1_Enab_Label"
        Me.Vcap1_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vcap1_Enab_Label.Size = New System.Drawing.Size(70, 18)
        Me.Vcap1_Enab_Label.TabIndex = 500
        Me.Vcap1_Enab_Label.Text = "VCAP1"
        Me.Vcap1_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GPImon_Enab_Label
        '
        Me.GPImon_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.GPImon_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.GPImon_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPImon_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GPImon_Enab_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPImon_Enab_Label.Location = New System.Drawing.Point(38, 353)
        Me.GPImon_Enab_Label.Name = "GPImon_Enab_Label"
        Me.GPImon_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPImon_Enab_Label.Size = New System.Drawing.Size(45, 48)
        Me.GPImon_Enab_Label.TabIndex = 504
        Me.GPImon_Enab_Label.Text = "GPI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mon"
        Me.GPImon_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vout_Bup_Enab_CheckBox
        '
        Me.Vout_Bup_Enab_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Vout_Bup_Enab_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.Vout_Bup_Enab_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vout_Bup_Enab_CheckBox.Location = New System.Drawing.Point(167, 319)
        Me.Vout_Bup_Enab_CheckBox.Name = "Vout_Bup_Enab_CheckBox"
        Me.Vout_Bup_Enab_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.Vout_Bup_Enab_CheckBox.TabIndex = 532
        Me.Vout_Bup_Enab_CheckBox.Text = "0"
        Me.Vout_Bup_Enab_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vout_Bup_Enab_CheckBox.UseVisualStyleBackColor = False
        '
        'Iin_Enab_Label
        '
        Me.Iin_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Iin_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Iin_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Iin_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Iin_Enab_Label.Location = New System.Drawing.Point(43, 290)
        Me.Iin_Enab_Label.Name = "Iin_Enab_Label"
        Me.Iin_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Iin_Enab_Label.Size = New System.Drawing.Size(43, 18)
        Me.Iin_Enab_Label.TabIndex = 508
        Me.Iin_Enab_Label.Text = "IIN"
        Me.Iin_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vcap2_Enab_Label
        '
        Me.Vcap2_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Vcap2_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vcap2_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcap2_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vcap2_Enab_Label.Location = New System.Drawing.Point(14, 182)
        Me.Vcap2_Enab_Label.Name = "Vcap2_Enab_Label"
        Me.Vcap2_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vcap2_Enab_Label.Size = New System.Drawing.Size(73, 18)
        Me.Vcap2_Enab_Label.TabIndex = 501
        Me.Vcap2_Enab_Label.Text = "VCAP2"
        Me.Vcap2_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vcap3_Enab_Label
        '
        Me.Vcap3_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Vcap3_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vcap3_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcap3_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vcap3_Enab_Label.Location = New System.Drawing.Point(14, 152)
        Me.Vcap3_Enab_Label.Name = "Vcap3_Enab_Label"
        Me.Vcap3_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vcap3_Enab_Label.Size = New System.Drawing.Size(73, 18)
        Me.Vcap3_Enab_Label.TabIndex = 502
        Me.Vcap3_Enab_Label.Text = "VCAP3"
        Me.Vcap3_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vout_Enab_Label
        '
        Me.Vout_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Vout_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vout_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vout_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vout_Enab_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Vout_Enab_Label.Location = New System.Drawing.Point(23, 322)
        Me.Vout_Enab_Label.Name = "Vout_Enab_Label"
        Me.Vout_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vout_Enab_Label.Size = New System.Drawing.Size(63, 18)
        Me.Vout_Enab_Label.TabIndex = 507
        Me.Vout_Enab_Label.Text = "VOUT"
        Me.Vout_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VCap_Enab_Label
        '
        Me.VCap_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.VCap_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.VCap_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCap_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VCap_Enab_Label.Location = New System.Drawing.Point(28, 41)
        Me.VCap_Enab_Label.Name = "VCap_Enab_Label"
        Me.VCap_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCap_Enab_Label.Size = New System.Drawing.Size(59, 18)
        Me.VCap_Enab_Label.TabIndex = 506
        Me.VCap_Enab_Label.Text = "VCAP"
        Me.VCap_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vcap4_Enab_Label
        '
        Me.Vcap4_Enab_Label.BackColor = System.Drawing.Color.Transparent
        Me.Vcap4_Enab_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vcap4_Enab_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcap4_Enab_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vcap4_Enab_Label.Location = New System.Drawing.Point(20, 122)
        Me.Vcap4_Enab_Label.Name = "Vcap4_Enab_Label"
        Me.Vcap4_Enab_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vcap4_Enab_Label.Size = New System.Drawing.Size(67, 18)
        Me.Vcap4_Enab_Label.TabIndex = 503
        Me.Vcap4_Enab_Label.Text = "VCAP4"
        Me.Vcap4_Enab_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ADCEnable_SuperTabItem
        '
        Me.ADCEnable_SuperTabItem.AttachedControl = Me.SuperTabControlPanel2
        Me.ADCEnable_SuperTabItem.CloseButtonVisible = False
        Me.ADCEnable_SuperTabItem.GlobalItem = False
        Me.ADCEnable_SuperTabItem.Name = "ADCEnable_SuperTabItem"
        Me.ADCEnable_SuperTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Magenta
        Me.ADCEnable_SuperTabItem.Text = "ADC Enable"
        '
        'superTabControlPanel15
        '
        Me.superTabControlPanel15.Controls.Add(Me.GroupBox9)
        Me.superTabControlPanel15.Controls.Add(Me.GroupBox8)
        Me.superTabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel15.Location = New System.Drawing.Point(0, 22)
        Me.superTabControlPanel15.Name = "superTabControlPanel15"
        Me.superTabControlPanel15.Size = New System.Drawing.Size(653, 645)
        Me.superTabControlPanel15.TabIndex = 0
        Me.superTabControlPanel15.TabItem = Me.Monitor_superTabItem
        Me.superTabControlPanel15.Visible = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Unused_Label)
        Me.GroupBox9.Controls.Add(Me.mon_disable_charger_Label)
        Me.GroupBox9.Controls.Add(Me.msk_mon_disable_charger_CheckBox)
        Me.GroupBox9.Controls.Add(Me.mon_cap_meas_active_Label)
        Me.GroupBox9.Controls.Add(Me.msk_mon_cap_meas_active_CheckBox)
        Me.GroupBox9.Controls.Add(Me.mon_reset_Label)
        Me.GroupBox9.Controls.Add(Me.mon_balancing_Label)
        Me.GroupBox9.Controls.Add(Me.msk_mon_cap_precharge_CheckBox)
        Me.GroupBox9.Controls.Add(Me.LabelESRDone)
        Me.GroupBox9.Controls.Add(Me.msk_mon_reset_CheckBox)
        Me.GroupBox9.Controls.Add(Me.mon_cap_precharge_Label)
        Me.GroupBox9.Controls.Add(Me.msk_mon_balancing_CheckBox)
        Me.GroupBox9.Controls.Add(Me.LabelActive)
        Me.GroupBox9.Controls.Add(Me.CheckMCAPDone)
        Me.GroupBox9.Controls.Add(Me.msk_boost_shutdown_CheckBox)
        Me.GroupBox9.Controls.Add(Me.CheckMESRDone)
        Me.GroupBox9.Controls.Add(Me.LabelCAPDone)
        Me.GroupBox9.Controls.Add(Me.CheckMActive)
        Me.GroupBox9.Controls.Add(Me.CheckMPending)
        Me.GroupBox9.Controls.Add(Me.mon_boost_shutdown_Label)
        Me.GroupBox9.Controls.Add(Me.LabelPending)
        Me.GroupBox9.Controls.Add(Me.mon_esr_meas_active_Label)
        Me.GroupBox9.Controls.Add(Me.CheckMScheduled)
        Me.GroupBox9.Controls.Add(Me.msk_mon_esr_meas_active_CheckBox)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.CheckMPowerReturned)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.LabelPowerReturned)
        Me.GroupBox9.Controls.Add(Me.MonStatRead)
        Me.GroupBox9.Controls.Add(Me.CheckMPowerFailed)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.LabelPowerFailed)
        Me.GroupBox9.Controls.Add(Me.MMonRead)
        Me.GroupBox9.Controls.Add(Me.MMonWrite)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.msk_mon_shunting_CheckBox)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.mon_shunting_Label)
        Me.GroupBox9.Controls.Add(Me.msk_mon_meas_failed_CheckBox)
        Me.GroupBox9.Controls.Add(Me.mon_meas_failed_Label)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox9.Location = New System.Drawing.Point(53, 21)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(206, 594)
        Me.GroupBox9.TabIndex = 207
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Monitor Status"
        '
        'Unused_Label
        '
        Me.Unused_Label.BackColor = System.Drawing.Color.Transparent
        Me.Unused_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unused_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unused_Label.Location = New System.Drawing.Point(60, 425)
        Me.Unused_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Unused_Label.Name = "Unused_Label"
        Me.Unused_Label.Size = New System.Drawing.Size(142, 27)
        Me.Unused_Label.TabIndex = 248
        Me.Unused_Label.Text = "Not Used (0)"
        Me.Unused_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mon_disable_charger_Label
        '
        Me.mon_disable_charger_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_disable_charger_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_disable_charger_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_disable_charger_Label.Location = New System.Drawing.Point(61, 261)
        Me.mon_disable_charger_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_disable_charger_Label.Name = "mon_disable_charger_Label"
        Me.mon_disable_charger_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_disable_charger_Label.TabIndex = 247
        Me.mon_disable_charger_Label.Text = "Charger Enabled (0)"
        Me.mon_disable_charger_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msk_mon_disable_charger_CheckBox
        '
        Me.msk_mon_disable_charger_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_disable_charger_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_disable_charger_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_disable_charger_CheckBox.Location = New System.Drawing.Point(9, 261)
        Me.msk_mon_disable_charger_CheckBox.Name = "msk_mon_disable_charger_CheckBox"
        Me.msk_mon_disable_charger_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_disable_charger_CheckBox.TabIndex = 246
        Me.msk_mon_disable_charger_CheckBox.Text = "0"
        Me.msk_mon_disable_charger_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_disable_charger_CheckBox.UseVisualStyleBackColor = False
        '
        'mon_cap_meas_active_Label
        '
        Me.mon_cap_meas_active_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_cap_meas_active_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_cap_meas_active_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_cap_meas_active_Label.Location = New System.Drawing.Point(61, 234)
        Me.mon_cap_meas_active_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_cap_meas_active_Label.Name = "mon_cap_meas_active_Label"
        Me.mon_cap_meas_active_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_cap_meas_active_Label.TabIndex = 245
        Me.mon_cap_meas_active_Label.Text = "Cap M. Not Active (0)"
        Me.mon_cap_meas_active_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msk_mon_cap_meas_active_CheckBox
        '
        Me.msk_mon_cap_meas_active_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_cap_meas_active_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_cap_meas_active_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_cap_meas_active_CheckBox.Location = New System.Drawing.Point(9, 234)
        Me.msk_mon_cap_meas_active_CheckBox.Name = "msk_mon_cap_meas_active_CheckBox"
        Me.msk_mon_cap_meas_active_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_cap_meas_active_CheckBox.TabIndex = 244
        Me.msk_mon_cap_meas_active_CheckBox.Text = "0"
        Me.msk_mon_cap_meas_active_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_cap_meas_active_CheckBox.UseVisualStyleBackColor = False
        '
        'mon_reset_Label
        '
        Me.mon_reset_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_reset_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_reset_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_reset_Label.Location = New System.Drawing.Point(61, 46)
        Me.mon_reset_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_reset_Label.Name = "mon_reset_Label"
        Me.mon_reset_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_reset_Label.TabIndex = 239
        Me.mon_reset_Label.Text = "No Reset (0)"
        Me.mon_reset_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mon_balancing_Label
        '
        Me.mon_balancing_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_balancing_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_balancing_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_balancing_Label.Location = New System.Drawing.Point(61, 125)
        Me.mon_balancing_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_balancing_Label.Name = "mon_balancing_Label"
        Me.mon_balancing_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_balancing_Label.TabIndex = 237
        Me.mon_balancing_Label.Text = "Not Balancing (0)"
        Me.mon_balancing_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msk_mon_cap_precharge_CheckBox
        '
        Me.msk_mon_cap_precharge_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_cap_precharge_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_cap_precharge_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_cap_precharge_CheckBox.Location = New System.Drawing.Point(9, 73)
        Me.msk_mon_cap_precharge_CheckBox.Name = "msk_mon_cap_precharge_CheckBox"
        Me.msk_mon_cap_precharge_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_cap_precharge_CheckBox.TabIndex = 240
        Me.msk_mon_cap_precharge_CheckBox.Text = "0"
        Me.msk_mon_cap_precharge_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_cap_precharge_CheckBox.UseVisualStyleBackColor = False
        '
        'LabelESRDone
        '
        Me.LabelESRDone.BackColor = System.Drawing.Color.Transparent
        Me.LabelESRDone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelESRDone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelESRDone.Location = New System.Drawing.Point(61, 342)
        Me.LabelESRDone.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelESRDone.Name = "LabelESRDone"
        Me.LabelESRDone.Size = New System.Drawing.Size(142, 27)
        Me.LabelESRDone.TabIndex = 219
        Me.LabelESRDone.Text = "ESR Done (0)"
        Me.LabelESRDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msk_mon_reset_CheckBox
        '
        Me.msk_mon_reset_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_reset_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_reset_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_reset_CheckBox.Location = New System.Drawing.Point(9, 46)
        Me.msk_mon_reset_CheckBox.Name = "msk_mon_reset_CheckBox"
        Me.msk_mon_reset_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_reset_CheckBox.TabIndex = 238
        Me.msk_mon_reset_CheckBox.Text = "0"
        Me.msk_mon_reset_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_reset_CheckBox.UseVisualStyleBackColor = False
        '
        'mon_cap_precharge_Label
        '
        Me.mon_cap_precharge_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_cap_precharge_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_cap_precharge_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_cap_precharge_Label.Location = New System.Drawing.Point(61, 73)
        Me.mon_cap_precharge_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_cap_precharge_Label.Name = "mon_cap_precharge_Label"
        Me.mon_cap_precharge_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_cap_precharge_Label.TabIndex = 241
        Me.mon_cap_precharge_Label.Text = "No Precharge (0)"
        Me.mon_cap_precharge_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msk_mon_balancing_CheckBox
        '
        Me.msk_mon_balancing_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_balancing_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_balancing_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_balancing_CheckBox.Location = New System.Drawing.Point(9, 125)
        Me.msk_mon_balancing_CheckBox.Name = "msk_mon_balancing_CheckBox"
        Me.msk_mon_balancing_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_balancing_CheckBox.TabIndex = 236
    End Sub
End Class
