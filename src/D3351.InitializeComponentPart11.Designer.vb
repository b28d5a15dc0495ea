Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label281.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label281.Location = New System.Drawing.Point(17, 94)
        Me.Label281.Name = "Label281"
        Me.Label281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label281.Size = New System.Drawing.Size(116, 18)
        Me.Label281.TabIndex = 227
        Me.Label281.Text = "cap_m0_vc2"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdCApply
        '
        Me.cmdCApply.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCApply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCApply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCApply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCApply.Location = New System.Drawing.Point(169, 612)
        Me.cmdCApply.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdCApply.Name = "cmdCApply"
        Me.cmdCApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCApply.Size = New System.Drawing.Size(74, 26)
        Me.cmdCApply.TabIndex = 504
        Me.cmdCApply.Text = "Apply"
        Me.cmdCApply.UseVisualStyleBackColor = False
        '
        'cmdCCancel
        '
        Me.cmdCCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCCancel.Location = New System.Drawing.Point(259, 612)
        Me.cmdCCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdCCancel.Name = "cmdCCancel"
        Me.cmdCCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCCancel.Size = New System.Drawing.Size(74, 26)
        Me.cmdCCancel.TabIndex = 503
        Me.cmdCCancel.Text = "Cancel"
        Me.cmdCCancel.UseVisualStyleBackColor = False
        '
        'ESR_Details_GroupBox
        '
        Me.ESR_Details_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ESR_Details_GroupBox.Controls.Add(Me.next_esr_i_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label146)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label124)
        Me.ESR_Details_GroupBox.Controls.Add(Me.next_esr_i_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.cap_i_on_setting_read_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.cap_i_on_setting_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.cap_i_on_setting_write_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label118)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label119)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_details_read_Label)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_off_setting_read_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_override_read_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_on_setting_read_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_details_write_Label)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_on_setting_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_off_setting_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_override_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_off_setting_write_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label319)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label320)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_override_write_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label321)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label322)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_i_on_setting_write_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label325)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label326)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_i_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_i_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label308)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label309)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc2_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc2_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label310)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label311)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc3_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc3_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label312)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label313)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label314)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label315)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc4_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc4_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc1_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label316)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m3_vc1_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label317)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_i_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_i_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label296)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label297)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc2_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc2_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label298)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label299)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc3_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc3_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label300)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label301)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label302)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label303)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc4_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc4_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc1_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label304)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m2_vc1_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label305)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_i_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_i_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label295)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label269)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label294)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label292)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc2_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label291)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc2_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc2_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc2_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc3_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label272)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label290)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label273)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc3_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc3_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label289)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc3_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label288)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label274)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc1_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label275)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label287)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc1_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc4_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label286)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m0_vc4_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label285)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label284)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc4_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc4_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc1_hex_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label283)
        Me.ESR_Details_GroupBox.Controls.Add(Me.esr_m1_vc1_TextBox)
        Me.ESR_Details_GroupBox.Controls.Add(Me.Label282)
        Me.ESR_Details_GroupBox.Location = New System.Drawing.Point(1, 3)
        Me.ESR_Details_GroupBox.Name = "ESR_Details_GroupBox"
        Me.ESR_Details_GroupBox.Size = New System.Drawing.Size(653, 517)
        Me.ESR_Details_GroupBox.TabIndex = 503
        Me.ESR_Details_GroupBox.TabStop = False
        Me.ESR_Details_GroupBox.Text = "ESR Details"
        '
        'next_esr_i_TextBox
        '
        Me.next_esr_i_TextBox.AcceptsReturn = True
        Me.next_esr_i_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.next_esr_i_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.next_esr_i_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.next_esr_i_TextBox.ForeColor = System.Drawing.Color.Black
        Me.next_esr_i_TextBox.Location = New System.Drawing.Point(126, 168)
        Me.next_esr_i_TextBox.MaxLength = 0
        Me.next_esr_i_TextBox.Name = "next_esr_i_TextBox"
        Me.next_esr_i_TextBox.ReadOnly = True
        Me.next_esr_i_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.next_esr_i_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.next_esr_i_TextBox.TabIndex = 515
        Me.next_esr_i_TextBox.TabStop = False
        Me.next_esr_i_TextBox.Text = "Empty"
        Me.next_esr_i_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(185, 171)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(20, 18)
        Me.Label146.TabIndex = 514
        Me.Label146.Text = "A"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(6, 171)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(116, 18)
        Me.Label124.TabIndex = 513
        Me.Label124.Text = "next_esr_i"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'next_esr_i_hex_TextBox
        '
        Me.next_esr_i_hex_TextBox.AcceptsReturn = True
        Me.next_esr_i_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.next_esr_i_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.next_esr_i_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.next_esr_i_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.next_esr_i_hex_TextBox.Location = New System.Drawing.Point(260, 167)
        Me.next_esr_i_hex_TextBox.MaxLength = 0
        Me.next_esr_i_hex_TextBox.Name = "next_esr_i_hex_TextBox"
        Me.next_esr_i_hex_TextBox.ReadOnly = True
        Me.next_esr_i_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.next_esr_i_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.next_esr_i_hex_TextBox.TabIndex = 512
        Me.next_esr_i_hex_TextBox.TabStop = False
        Me.next_esr_i_hex_TextBox.Text = "0000"
        Me.next_esr_i_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_i_on_setting_read_hex_TextBox
        '
        Me.cap_i_on_setting_read_hex_TextBox.AcceptsReturn = True
        Me.cap_i_on_setting_read_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_i_on_setting_read_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_i_on_setting_read_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_i_on_setting_read_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_i_on_setting_read_hex_TextBox.Location = New System.Drawing.Point(259, 120)
        Me.cap_i_on_setting_read_hex_TextBox.MaxLength = 0
        Me.cap_i_on_setting_read_hex_TextBox.Name = "cap_i_on_setting_read_hex_TextBox"
        Me.cap_i_on_setting_read_hex_TextBox.ReadOnly = True
        Me.cap_i_on_setting_read_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_i_on_setting_read_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_i_on_setting_read_hex_TextBox.TabIndex = 511
        Me.cap_i_on_setting_read_hex_TextBox.TabStop = False
        Me.cap_i_on_setting_read_hex_TextBox.Text = "0000"
        Me.cap_i_on_setting_read_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_i_on_setting_TextBox
        '
        Me.cap_i_on_setting_TextBox.AcceptsReturn = True
        Me.cap_i_on_setting_TextBox.BackColor = System.Drawing.Color.White
        Me.cap_i_on_setting_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_i_on_setting_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_i_on_setting_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_i_on_setting_TextBox.Location = New System.Drawing.Point(125, 120)
        Me.cap_i_on_setting_TextBox.MaxLength = 0
        Me.cap_i_on_setting_TextBox.Name = "cap_i_on_setting_TextBox"
        Me.cap_i_on_setting_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_i_on_setting_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.cap_i_on_setting_TextBox.TabIndex = 510
        Me.cap_i_on_setting_TextBox.TabStop = False
        Me.cap_i_on_setting_TextBox.Text = "0.0000"
        Me.cap_i_on_setting_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_i_on_setting_write_hex_TextBox
        '
        Me.cap_i_on_setting_write_hex_TextBox.AcceptsReturn = True
        Me.cap_i_on_setting_write_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_i_on_setting_write_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_i_on_setting_write_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_i_on_setting_write_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_i_on_setting_write_hex_TextBox.Location = New System.Drawing.Point(204, 120)
        Me.cap_i_on_setting_write_hex_TextBox.MaxLength = 0
        Me.cap_i_on_setting_write_hex_TextBox.Name = "cap_i_on_setting_write_hex_TextBox"
        Me.cap_i_on_setting_write_hex_TextBox.ReadOnly = True
        Me.cap_i_on_setting_write_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_i_on_setting_write_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_i_on_setting_write_hex_TextBox.TabIndex = 508
        Me.cap_i_on_setting_write_hex_TextBox.TabStop = False
        Me.cap_i_on_setting_write_hex_TextBox.Text = "0000"
        Me.cap_i_on_setting_write_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(184, 124)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(42, 18)
        Me.Label118.TabIndex = 507
        Me.Label118.Text = "s"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(-22, 124)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(145, 18)
        Me.Label119.TabIndex = 509
        Me.Label119.Text = "cap_i_on_settling"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_details_read_Label
        '
        Me.esr_details_read_Label.BackColor = System.Drawing.Color.Transparent
        Me.esr_details_read_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.esr_details_read_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_details_read_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.esr_details_read_Label.Location = New System.Drawing.Point(257, 6)
        Me.esr_details_read_Label.Name = "esr_details_read_Label"
        Me.esr_details_read_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_details_read_Label.Size = New System.Drawing.Size(58, 20)
        Me.esr_details_read_Label.TabIndex = 506
        Me.esr_details_read_Label.Text = "Read"
        Me.esr_details_read_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'esr_i_off_setting_read_hex_TextBox
        '
        Me.esr_i_off_setting_read_hex_TextBox.AcceptsReturn = True
        Me.esr_i_off_setting_read_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_i_off_setting_read_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_off_setting_read_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_off_setting_read_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_off_setting_read_hex_TextBox.Location = New System.Drawing.Point(259, 58)
        Me.esr_i_off_setting_read_hex_TextBox.MaxLength = 0
        Me.esr_i_off_setting_read_hex_TextBox.Name = "esr_i_off_setting_read_hex_TextBox"
        Me.esr_i_off_setting_read_hex_TextBox.ReadOnly = True
        Me.esr_i_off_setting_read_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_off_setting_read_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_i_off_setting_read_hex_TextBox.TabIndex = 505
        Me.esr_i_off_setting_read_hex_TextBox.TabStop = False
        Me.esr_i_off_setting_read_hex_TextBox.Text = "0000"
        Me.esr_i_off_setting_read_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_i_override_read_hex_TextBox
        '
        Me.esr_i_override_read_hex_TextBox.AcceptsReturn = True
        Me.esr_i_override_read_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_i_override_read_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_override_read_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_override_read_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_override_read_hex_TextBox.Location = New System.Drawing.Point(259, 91)
        Me.esr_i_override_read_hex_TextBox.MaxLength = 0
        Me.esr_i_override_read_hex_TextBox.Name = "esr_i_override_read_hex_TextBox"
        Me.esr_i_override_read_hex_TextBox.ReadOnly = True
        Me.esr_i_override_read_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_override_read_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_i_override_read_hex_TextBox.TabIndex = 504
        Me.esr_i_override_read_hex_TextBox.TabStop = False
        Me.esr_i_override_read_hex_TextBox.Text = "0000"
        Me.esr_i_override_read_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_i_on_setting_read_hex_TextBox
        '
        Me.esr_i_on_setting_read_hex_TextBox.AcceptsReturn = True
        Me.esr_i_on_setting_read_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_i_on_setting_read_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_on_setting_read_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_on_setting_read_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_on_setting_read_hex_TextBox.Location = New System.Drawing.Point(259, 28)
        Me.esr_i_on_setting_read_hex_TextBox.MaxLength = 0
        Me.esr_i_on_setting_read_hex_TextBox.Name = "esr_i_on_setting_read_hex_TextBox"
        Me.esr_i_on_setting_read_hex_TextBox.ReadOnly = True
        Me.esr_i_on_setting_read_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_on_setting_read_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_i_on_setting_read_hex_TextBox.TabIndex = 503
        Me.esr_i_on_setting_read_hex_TextBox.TabStop = False
        Me.esr_i_on_setting_read_hex_TextBox.Text = "0000"
        Me.esr_i_on_setting_read_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_details_write_Label
        '
        Me.esr_details_write_Label.BackColor = System.Drawing.Color.Transparent
        Me.esr_details_write_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.esr_details_write_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_details_write_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.esr_details_write_Label.Location = New System.Drawing.Point(202, 6)
        Me.esr_details_write_Label.Name = "esr_details_write_Label"
        Me.esr_details_write_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_details_write_Label.Size = New System.Drawing.Size(58, 20)
        Me.esr_details_write_Label.TabIndex = 502
        Me.esr_details_write_Label.Text = "Write"
        Me.esr_details_write_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'esr_i_on_setting_TextBox
        '
        Me.esr_i_on_setting_TextBox.AcceptsReturn = True
        Me.esr_i_on_setting_TextBox.BackColor = System.Drawing.Color.White
        Me.esr_i_on_setting_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_on_setting_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_on_setting_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_on_setting_TextBox.Location = New System.Drawing.Point(125, 28)
        Me.esr_i_on_setting_TextBox.MaxLength = 0
        Me.esr_i_on_setting_TextBox.Name = "esr_i_on_setting_TextBox"
        Me.esr_i_on_setting_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_on_setting_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_i_on_setting_TextBox.TabIndex = 500
        Me.esr_i_on_setting_TextBox.TabStop = False
        Me.esr_i_on_setting_TextBox.Text = "0.0000"
        Me.esr_i_on_setting_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_i_off_setting_TextBox
        '
        Me.esr_i_off_setting_TextBox.AcceptsReturn = True
        Me.esr_i_off_setting_TextBox.BackColor = System.Drawing.Color.White
        Me.esr_i_off_setting_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_off_setting_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_off_setting_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_off_setting_TextBox.Location = New System.Drawing.Point(125, 59)
        Me.esr_i_off_setting_TextBox.MaxLength = 0
        Me.esr_i_off_setting_TextBox.Name = "esr_i_off_setting_TextBox"
        Me.esr_i_off_setting_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_off_setting_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_i_off_setting_TextBox.TabIndex = 499
        Me.esr_i_off_setting_TextBox.TabStop = False
        Me.esr_i_off_setting_TextBox.Text = "0.0000"
        Me.esr_i_off_setting_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_i_override_TextBox
        '
        Me.esr_i_override_TextBox.AcceptsReturn = True
        Me.esr_i_override_TextBox.BackColor = System.Drawing.Color.White
        Me.esr_i_override_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_override_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_override_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_override_TextBox.Location = New System.Drawing.Point(125, 90)
        Me.esr_i_override_TextBox.MaxLength = 0
        Me.esr_i_override_TextBox.Name = "esr_i_override_TextBox"
        Me.esr_i_override_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_override_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_i_override_TextBox.TabIndex = 498
        Me.esr_i_override_TextBox.TabStop = False
        Me.esr_i_override_TextBox.Text = "0.0000"
        Me.esr_i_override_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_i_off_setting_write_hex_TextBox
        '
        Me.esr_i_off_setting_write_hex_TextBox.AcceptsReturn = True
        Me.esr_i_off_setting_write_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_i_off_setting_write_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_off_setting_write_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_off_setting_write_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_off_setting_write_hex_TextBox.Location = New System.Drawing.Point(204, 58)
        Me.esr_i_off_setting_write_hex_TextBox.MaxLength = 0
        Me.esr_i_off_setting_write_hex_TextBox.Name = "esr_i_off_setting_write_hex_TextBox"
        Me.esr_i_off_setting_write_hex_TextBox.ReadOnly = True
        Me.esr_i_off_setting_write_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_off_setting_write_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_i_off_setting_write_hex_TextBox.TabIndex = 327
        Me.esr_i_off_setting_write_hex_TextBox.TabStop = False
        Me.esr_i_off_setting_write_hex_TextBox.Text = "0000"
        Me.esr_i_off_setting_write_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label319.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label319.Location = New System.Drawing.Point(-19, 62)
        Me.Label319.Name = "Label319"
        Me.Label319.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label319.Size = New System.Drawing.Size(141, 18)
        Me.Label319.TabIndex = 328
        Me.Label319.Text = "esr_i_off_settling"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(184, 62)
        Me.Label320.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(42, 18)
        Me.Label320.TabIndex = 325
        Me.Label320.Text = "s"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_i_override_write_hex_TextBox
        '
        Me.esr_i_override_write_hex_TextBox.AcceptsReturn = True
        Me.esr_i_override_write_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_i_override_write_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_override_write_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_override_write_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_override_write_hex_TextBox.Location = New System.Drawing.Point(204, 91)
        Me.esr_i_override_write_hex_TextBox.MaxLength = 0
        Me.esr_i_override_write_hex_TextBox.Name = "esr_i_override_write_hex_TextBox"
        Me.esr_i_override_write_hex_TextBox.ReadOnly = True
        Me.esr_i_override_write_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_override_write_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_i_override_write_hex_TextBox.TabIndex = 323
        Me.esr_i_override_write_hex_TextBox.TabStop = False
        Me.esr_i_override_write_hex_TextBox.Text = "0000"
        Me.esr_i_override_write_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label321.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label321.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label321.Location = New System.Drawing.Point(-15, 94)
        Me.Label321.Name = "Label321"
        Me.Label321.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label321.Size = New System.Drawing.Size(137, 18)
        Me.Label321.TabIndex = 324
        Me.Label321.Text = "esr_i_override"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        Me.Label322.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(184, 94)
        Me.Label322.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(20, 18)
        Me.Label322.TabIndex = 321
        Me.Label322.Text = "A"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_i_on_setting_write_hex_TextBox
        '
        Me.esr_i_on_setting_write_hex_TextBox.AcceptsReturn = True
        Me.esr_i_on_setting_write_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_i_on_setting_write_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_i_on_setting_write_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_i_on_setting_write_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_i_on_setting_write_hex_TextBox.Location = New System.Drawing.Point(204, 28)
        Me.esr_i_on_setting_write_hex_TextBox.MaxLength = 0
        Me.esr_i_on_setting_write_hex_TextBox.Name = "esr_i_on_setting_write_hex_TextBox"
        Me.esr_i_on_setting_write_hex_TextBox.ReadOnly = True
        Me.esr_i_on_setting_write_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_i_on_setting_write_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_i_on_setting_write_hex_TextBox.TabIndex = 319
        Me.esr_i_on_setting_write_hex_TextBox.TabStop = False
        Me.esr_i_on_setting_write_hex_TextBox.Text = "0000"
        Me.esr_i_on_setting_write_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.Transparent
        Me.Label325.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(184, 32)
        Me.Label325.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(42, 18)
        Me.Label325.TabIndex = 317
        Me.Label325.Text = "s"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label326.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label326.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label326.Location = New System.Drawing.Point(-22, 32)
        Me.Label326.Name = "Label326"
        Me.Label326.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label326.Size = New System.Drawing.Size(145, 18)
        Me.Label326.TabIndex = 320
        Me.Label326.Text = "esr_i_on_settling"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m3_i_hex_TextBox
        '
        Me.esr_m3_i_hex_TextBox.AcceptsReturn = True
        Me.esr_m3_i_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_i_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_i_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_i_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_i_hex_TextBox.Location = New System.Drawing.Point(590, 484)
        Me.esr_m3_i_hex_TextBox.MaxLength = 0
        Me.esr_m3_i_hex_TextBox.Name = "esr_m3_i_hex_TextBox"
        Me.esr_m3_i_hex_TextBox.ReadOnly = True
        Me.esr_m3_i_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_i_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m3_i_hex_TextBox.TabIndex = 311
        Me.esr_m3_i_hex_TextBox.TabStop = False
        Me.esr_m3_i_hex_TextBox.Text = "0000"
        Me.esr_m3_i_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m3_i_TextBox
        '
        Me.esr_m3_i_TextBox.AcceptsReturn = True
        Me.esr_m3_i_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_i_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_i_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_i_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_i_TextBox.Location = New System.Drawing.Point(458, 484)
        Me.esr_m3_i_TextBox.MaxLength = 0
        Me.esr_m3_i_TextBox.Name = "esr_m3_i_TextBox"
        Me.esr_m3_i_TextBox.ReadOnly = True
        Me.esr_m3_i_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_i_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m3_i_TextBox.TabIndex = 310
        Me.esr_m3_i_TextBox.TabStop = False
        Me.esr_m3_i_TextBox.Text = "Empty"
        Me.esr_m3_i_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(517, 487)
        Me.Label308.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(20, 18)
        Me.Label308.TabIndex = 309
        Me.Label308.Text = "A"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label309.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label309.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label309.Location = New System.Drawing.Point(338, 488)
        Me.Label309.Name = "Label309"
        Me.Label309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label309.Size = New System.Drawing.Size(116, 18)
        Me.Label309.TabIndex = 312
        Me.Label309.Text = "esr_m3_i"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m3_vc2_hex_TextBox
        '
        Me.esr_m3_vc2_hex_TextBox.AcceptsReturn = True
        Me.esr_m3_vc2_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc2_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc2_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc2_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc2_hex_TextBox.Location = New System.Drawing.Point(590, 387)
        Me.esr_m3_vc2_hex_TextBox.MaxLength = 0
        Me.esr_m3_vc2_hex_TextBox.Name = "esr_m3_vc2_hex_TextBox"
        Me.esr_m3_vc2_hex_TextBox.ReadOnly = True
        Me.esr_m3_vc2_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc2_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m3_vc2_hex_TextBox.TabIndex = 307
        Me.esr_m3_vc2_hex_TextBox.TabStop = False
        Me.esr_m3_vc2_hex_TextBox.Text = "0000"
        Me.esr_m3_vc2_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m3_vc2_TextBox
        '
        Me.esr_m3_vc2_TextBox.AcceptsReturn = True
        Me.esr_m3_vc2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc2_TextBox.Location = New System.Drawing.Point(457, 387)
        Me.esr_m3_vc2_TextBox.MaxLength = 0
        Me.esr_m3_vc2_TextBox.Name = "esr_m3_vc2_TextBox"
        Me.esr_m3_vc2_TextBox.ReadOnly = True
        Me.esr_m3_vc2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m3_vc2_TextBox.TabIndex = 306
        Me.esr_m3_vc2_TextBox.TabStop = False
        Me.esr_m3_vc2_TextBox.Text = "Empty"
        Me.esr_m3_vc2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.Transparent
        Me.Label310.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label310.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label310.Location = New System.Drawing.Point(338, 391)
        Me.Label310.Name = "Label310"
        Me.Label310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label310.Size = New System.Drawing.Size(116, 18)
        Me.Label310.TabIndex = 308
        Me.Label310.Text = "esr_m3_vc2"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(516, 391)
        Me.Label311.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(20, 18)
        Me.Label311.TabIndex = 305
        Me.Label311.Text = "V"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m3_vc3_hex_TextBox
        '
        Me.esr_m3_vc3_hex_TextBox.AcceptsReturn = True
        Me.esr_m3_vc3_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc3_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc3_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc3_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc3_hex_TextBox.Location = New System.Drawing.Point(590, 420)
        Me.esr_m3_vc3_hex_TextBox.MaxLength = 0
        Me.esr_m3_vc3_hex_TextBox.Name = "esr_m3_vc3_hex_TextBox"
        Me.esr_m3_vc3_hex_TextBox.ReadOnly = True
        Me.esr_m3_vc3_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc3_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m3_vc3_hex_TextBox.TabIndex = 303
        Me.esr_m3_vc3_hex_TextBox.TabStop = False
        Me.esr_m3_vc3_hex_TextBox.Text = "0000"
        Me.esr_m3_vc3_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m3_vc3_TextBox
        '
        Me.esr_m3_vc3_TextBox.AcceptsReturn = True
        Me.esr_m3_vc3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc3_TextBox.Location = New System.Drawing.Point(457, 419)
        Me.esr_m3_vc3_TextBox.MaxLength = 0
        Me.esr_m3_vc3_TextBox.Name = "esr_m3_vc3_TextBox"
        Me.esr_m3_vc3_TextBox.ReadOnly = True
        Me.esr_m3_vc3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m3_vc3_TextBox.TabIndex = 302
        Me.esr_m3_vc3_TextBox.TabStop = False
        Me.esr_m3_vc3_TextBox.Text = "Empty"
        Me.esr_m3_vc3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label312.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label312.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label312.Location = New System.Drawing.Point(338, 423)
        Me.Label312.Name = "Label312"
        Me.Label312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label312.Size = New System.Drawing.Size(116, 18)
        Me.Label312.TabIndex = 304
        Me.Label312.Text = "esr_m3_vc3"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(516, 423)
        Me.Label313.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(20, 18)
        Me.Label313.TabIndex = 301
        Me.Label313.Text = "V"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.Transparent
        Me.Label314.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(516, 456)
        Me.Label314.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(20, 18)
        Me.Label314.TabIndex = 293
        Me.Label314.Text = "V"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label315.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label315.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label315.Location = New System.Drawing.Point(338, 455)
        Me.Label315.Name = "Label315"
        Me.Label315.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label315.Size = New System.Drawing.Size(116, 18)
        Me.Label315.TabIndex = 296
        Me.Label315.Text = "esr_m3_vc4"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m3_vc4_TextBox
        '
        Me.esr_m3_vc4_TextBox.AcceptsReturn = True
        Me.esr_m3_vc4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc4_TextBox.Location = New System.Drawing.Point(457, 451)
        Me.esr_m3_vc4_TextBox.MaxLength = 0
        Me.esr_m3_vc4_TextBox.Name = "esr_m3_vc4_TextBox"
        Me.esr_m3_vc4_TextBox.ReadOnly = True
        Me.esr_m3_vc4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m3_vc4_TextBox.TabIndex = 294
        Me.esr_m3_vc4_TextBox.TabStop = False
        Me.esr_m3_vc4_TextBox.Text = "Empty"
        Me.esr_m3_vc4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m3_vc4_hex_TextBox
        '
        Me.esr_m3_vc4_hex_TextBox.AcceptsReturn = True
        Me.esr_m3_vc4_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc4_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc4_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc4_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc4_hex_TextBox.Location = New System.Drawing.Point(590, 451)
        Me.esr_m3_vc4_hex_TextBox.MaxLength = 0
        Me.esr_m3_vc4_hex_TextBox.Name = "esr_m3_vc4_hex_TextBox"
        Me.esr_m3_vc4_hex_TextBox.ReadOnly = True
        Me.esr_m3_vc4_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc4_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m3_vc4_hex_TextBox.TabIndex = 295
        Me.esr_m3_vc4_hex_TextBox.TabStop = False
        Me.esr_m3_vc4_hex_TextBox.Text = "0000"
        Me.esr_m3_vc4_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m3_vc1_hex_TextBox
        '
        Me.esr_m3_vc1_hex_TextBox.AcceptsReturn = True
        Me.esr_m3_vc1_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m3_vc1_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc1_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc1_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc1_hex_TextBox.Location = New System.Drawing.Point(590, 357)
        Me.esr_m3_vc1_hex_TextBox.MaxLength = 0
        Me.esr_m3_vc1_hex_TextBox.Name = "esr_m3_vc1_hex_TextBox"
        Me.esr_m3_vc1_hex_TextBox.ReadOnly = True
        Me.esr_m3_vc1_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc1_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m3_vc1_hex_TextBox.TabIndex = 299
        Me.esr_m3_vc1_hex_TextBox.TabStop = False
        Me.esr_m3_vc1_hex_TextBox.Text = "0000"
        Me.esr_m3_vc1_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(516, 361)
        Me.Label316.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(20, 18)
        Me.Label316.TabIndex = 297
        Me.Label316.Text = "V"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m3_vc1_TextBox
        '
        Me.esr_m3_vc1_TextBox.AcceptsReturn = True
        Me.esr_m3_vc1_TextBox.BackColor = System.Drawing.Color.LightGray
    End Sub

End Class
