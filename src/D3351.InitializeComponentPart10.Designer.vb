Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Label83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(162, 256)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(14, 18)
        Me.Label83.TabIndex = 452
        Me.Label83.Text = "V"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(96, 213)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(65, 38)
        Me.Label66.TabIndex = 450
        Me.Label66.Text = "VCAP OV"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(75, 256)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(14, 18)
        Me.Label61.TabIndex = 451
        Me.Label61.Text = "V"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(18, 281)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(47, 18)
        Me.Label78.TabIndex = 443
        Me.Label78.Text = "Write"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 213)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(66, 38)
        Me.Label77.TabIndex = 444
        Me.Label77.Text = "VCAP UV"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(105, 281)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(47, 18)
        Me.Label68.TabIndex = 449
        Me.Label68.Text = "Write"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(474, 0)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 50)
        Me.Label49.TabIndex = 436
        Me.Label49.Text = "VOUT OV"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(482, 77)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(47, 18)
        Me.Label50.TabIndex = 435
        Me.Label50.Text = "Write"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(480, 120)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(50, 17)
        Me.Label51.TabIndex = 434
        Me.Label51.Text = "Read"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(387, 0)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 48)
        Me.Label43.TabIndex = 430
        Me.Label43.Text = "VOUT UV"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(396, 77)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(47, 18)
        Me.Label44.TabIndex = 429
        Me.Label44.Text = "Write"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(394, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(50, 17)
        Me.Label45.TabIndex = 428
        Me.Label45.Text = "Read"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(251, 54)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(19, 18)
        Me.Label39.TabIndex = 424
        Me.Label39.Text = "A"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(185, 30)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 16)
        Me.Label53.TabIndex = 420
        Me.Label53.Text = "IIN OC"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(194, 77)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(47, 18)
        Me.Label54.TabIndex = 419
        Me.Label54.Text = "Write"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(192, 120)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(50, 17)
        Me.Label55.TabIndex = 418
        Me.Label55.Text = "Read"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(246, 181)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(38, 18)
        Me.Label67.TabIndex = 423
        Me.Label67.Text = "mV"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(162, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(14, 18)
        Me.Label40.TabIndex = 414
        Me.Label40.Text = "V"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(74, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(14, 18)
        Me.Label41.TabIndex = 413
        Me.Label41.Text = "V"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(96, 30)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 16)
        Me.Label47.TabIndex = 412
        Me.Label47.Text = "VIN OV"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(105, 77)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(47, 18)
        Me.Label48.TabIndex = 411
        Me.Label48.Text = "Write"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(103, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(50, 17)
        Me.Label52.TabIndex = 410
        Me.Label52.Text = "Read"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(9, 30)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 16)
        Me.Label56.TabIndex = 406
        Me.Label56.Text = "VIN UV"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(18, 77)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(47, 18)
        Me.Label58.TabIndex = 405
        Me.Label58.Text = "Write"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(16, 120)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(50, 17)
        Me.Label59.TabIndex = 404
        Me.Label59.Text = "Read"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(292, 326)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(50, 17)
        Me.Label99.TabIndex = 507
        Me.Label99.Text = "Read"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(193, 327)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(50, 17)
        Me.Label95.TabIndex = 488
        Me.Label95.Text = "Read"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(394, 326)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(50, 17)
        Me.Label65.TabIndex = 456
        Me.Label65.Text = "Read"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(16, 326)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(50, 17)
        Me.Label80.TabIndex = 442
        Me.Label80.Text = "Read"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(103, 326)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(50, 17)
        Me.Label69.TabIndex = 448
        Me.Label69.Text = "Read"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(74, 471)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(14, 18)
        Me.Label92.TabIndex = 523
        Me.Label92.Text = "V"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(349, 260)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(36, 18)
        Me.Label123.TabIndex = 510
        Me.Label123.Text = "mΩ"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(389, 367)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(61, 17)
        Me.Label62.TabIndex = 460
        Me.Label62.Text = "ICHRG UC"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(186, 161)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(62, 17)
        Me.Label57.TabIndex = 422
        Me.Label57.Text = "IIN OC"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(537, 464)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(29, 25)
        Me.Label13.TabIndex = 553
        Me.Label13.Text = "°C"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(453, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(14, 18)
        Me.Label42.TabIndex = 437
        Me.Label42.Text = "V"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(537, 50)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(14, 18)
        Me.Label46.TabIndex = 438
        Me.Label46.Text = "V"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cap_Lo_Units_Label.BackColor = System.Drawing.Color.Transparent
        Me.Cap_Lo_Units_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cap_Lo_Units_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cap_Lo_Units_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cap_Lo_Units_Label.Location = New System.Drawing.Point(248, 259)
        Me.Cap_Lo_Units_Label.Name = "Cap_Lo_Units_Label"
        Me.Cap_Lo_Units_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cap_Lo_Units_Label.Size = New System.Drawing.Size(33, 18)
        Me.Cap_Lo_Units_Label.TabIndex = 491
        Me.Cap_Lo_Units_Label.Text = "F"
        Me.Cap_Lo_Units_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Alarms_superTabItem
        '
        Me.Alarms_superTabItem.AttachedControl = Me.superTabControlPanel26
        Me.Alarms_superTabItem.CloseButtonVisible = False
        Me.Alarms_superTabItem.GlobalItem = False
        Me.Alarms_superTabItem.Name = "Alarms_superTabItem"
        Me.Alarms_superTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.Alarms_superTabItem.Text = "Set Alarms"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.cmdCRestore)
        Me.SuperTabControlPanel3.Controls.Add(Me.Cap_Details_GroupBox)
        Me.SuperTabControlPanel3.Controls.Add(Me.cmdCApply)
        Me.SuperTabControlPanel3.Controls.Add(Me.cmdCCancel)
        Me.SuperTabControlPanel3.Controls.Add(Me.ESR_Details_GroupBox)
        Me.SuperTabControlPanel3.Controls.Add(Me.GroupBox10)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 22)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(653, 645)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.CapESRDetails_SuperTabItem
        '
        'cmdCRestore
        '
        Me.cmdCRestore.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCRestore.Location = New System.Drawing.Point(348, 612)
        Me.cmdCRestore.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdCRestore.Name = "cmdCRestore"
        Me.cmdCRestore.Size = New System.Drawing.Size(136, 26)
        Me.cmdCRestore.TabIndex = 505
        Me.cmdCRestore.Text = "Restore Defaults"
        Me.cmdCRestore.UseVisualStyleBackColor = False
        '
        'Cap_Details_GroupBox
        '
        Me.Cap_Details_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_delta_v_setting_read_hex_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label72)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_delta_v_setting_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label97)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label323)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label324)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_delta_v_setting_write_hex_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc1_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc4_hex_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label293)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc4_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label270)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label271)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc1_hex_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc3_hex_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label276)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc3_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label278)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label279)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label280)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc2_hex_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.cap_m0_vc2_TextBox)
        Me.Cap_Details_GroupBox.Controls.Add(Me.Label281)
        Me.Cap_Details_GroupBox.Location = New System.Drawing.Point(322, 3)
        Me.Cap_Details_GroupBox.Name = "Cap_Details_GroupBox"
        Me.Cap_Details_GroupBox.Size = New System.Drawing.Size(332, 188)
        Me.Cap_Details_GroupBox.TabIndex = 501
        Me.Cap_Details_GroupBox.TabStop = False
        Me.Cap_Details_GroupBox.Text = "Cap Details"
        '
        'cap_delta_v_setting_read_hex_TextBox
        '
        Me.cap_delta_v_setting_read_hex_TextBox.AcceptsReturn = True
        Me.cap_delta_v_setting_read_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_delta_v_setting_read_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_delta_v_setting_read_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_delta_v_setting_read_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_delta_v_setting_read_hex_TextBox.Location = New System.Drawing.Point(269, 27)
        Me.cap_delta_v_setting_read_hex_TextBox.MaxLength = 0
        Me.cap_delta_v_setting_read_hex_TextBox.Name = "cap_delta_v_setting_read_hex_TextBox"
        Me.cap_delta_v_setting_read_hex_TextBox.ReadOnly = True
        Me.cap_delta_v_setting_read_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_delta_v_setting_read_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_delta_v_setting_read_hex_TextBox.TabIndex = 513
        Me.cap_delta_v_setting_read_hex_TextBox.TabStop = False
        Me.cap_delta_v_setting_read_hex_TextBox.Text = "0000"
        Me.cap_delta_v_setting_read_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(265, 6)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(58, 20)
        Me.Label72.TabIndex = 508
        Me.Label72.Text = "Read"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cap_delta_v_setting_TextBox
        '
        Me.cap_delta_v_setting_TextBox.AcceptsReturn = True
        Me.cap_delta_v_setting_TextBox.BackColor = System.Drawing.Color.White
        Me.cap_delta_v_setting_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_delta_v_setting_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_delta_v_setting_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_delta_v_setting_TextBox.Location = New System.Drawing.Point(137, 27)
        Me.cap_delta_v_setting_TextBox.MaxLength = 0
        Me.cap_delta_v_setting_TextBox.Name = "cap_delta_v_setting_TextBox"
        Me.cap_delta_v_setting_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_delta_v_setting_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.cap_delta_v_setting_TextBox.TabIndex = 497
        Me.cap_delta_v_setting_TextBox.TabStop = False
        Me.cap_delta_v_setting_TextBox.Text = "0.0000"
        Me.cap_delta_v_setting_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(212, 6)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(58, 20)
        Me.Label97.TabIndex = 507
        Me.Label97.Text = "Write"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.Transparent
        Me.Label323.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(194, 31)
        Me.Label323.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(20, 18)
        Me.Label323.TabIndex = 313
        Me.Label323.Text = "V"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.Transparent
        Me.Label324.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label324.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label324.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label324.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label324.Location = New System.Drawing.Point(6, 29)
        Me.Label324.Name = "Label324"
        Me.Label324.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label324.Size = New System.Drawing.Size(127, 18)
        Me.Label324.TabIndex = 316
        Me.Label324.Text = "cap_delta_v_setting"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cap_delta_v_setting_write_hex_TextBox
        '
        Me.cap_delta_v_setting_write_hex_TextBox.AcceptsReturn = True
        Me.cap_delta_v_setting_write_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_delta_v_setting_write_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_delta_v_setting_write_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_delta_v_setting_write_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_delta_v_setting_write_hex_TextBox.Location = New System.Drawing.Point(216, 27)
        Me.cap_delta_v_setting_write_hex_TextBox.MaxLength = 0
        Me.cap_delta_v_setting_write_hex_TextBox.Name = "cap_delta_v_setting_write_hex_TextBox"
        Me.cap_delta_v_setting_write_hex_TextBox.ReadOnly = True
        Me.cap_delta_v_setting_write_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_delta_v_setting_write_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_delta_v_setting_write_hex_TextBox.TabIndex = 315
        Me.cap_delta_v_setting_write_hex_TextBox.TabStop = False
        Me.cap_delta_v_setting_write_hex_TextBox.Text = "0000"
        Me.cap_delta_v_setting_write_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_m0_vc1_TextBox
        '
        Me.cap_m0_vc1_TextBox.AcceptsReturn = True
        Me.cap_m0_vc1_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc1_TextBox.Location = New System.Drawing.Point(137, 58)
        Me.cap_m0_vc1_TextBox.MaxLength = 0
        Me.cap_m0_vc1_TextBox.Name = "cap_m0_vc1_TextBox"
        Me.cap_m0_vc1_TextBox.ReadOnly = True
        Me.cap_m0_vc1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.cap_m0_vc1_TextBox.TabIndex = 220
        Me.cap_m0_vc1_TextBox.TabStop = False
        Me.cap_m0_vc1_TextBox.Text = "_"
        Me.cap_m0_vc1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_m0_vc4_hex_TextBox
        '
        Me.cap_m0_vc4_hex_TextBox.AcceptsReturn = True
        Me.cap_m0_vc4_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc4_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc4_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc4_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc4_hex_TextBox.Location = New System.Drawing.Point(269, 155)
        Me.cap_m0_vc4_hex_TextBox.MaxLength = 0
        Me.cap_m0_vc4_hex_TextBox.Name = "cap_m0_vc4_hex_TextBox"
        Me.cap_m0_vc4_hex_TextBox.ReadOnly = True
        Me.cap_m0_vc4_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc4_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_m0_vc4_hex_TextBox.TabIndex = 266
        Me.cap_m0_vc4_hex_TextBox.TabStop = False
        Me.cap_m0_vc4_hex_TextBox.Text = "0000"
        Me.cap_m0_vc4_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(194, 93)
        Me.Label293.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(20, 18)
        Me.Label293.TabIndex = 224
        Me.Label293.Text = "V"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cap_m0_vc4_TextBox
        '
        Me.cap_m0_vc4_TextBox.AcceptsReturn = True
        Me.cap_m0_vc4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc4_TextBox.Location = New System.Drawing.Point(136, 155)
        Me.cap_m0_vc4_TextBox.MaxLength = 0
        Me.cap_m0_vc4_TextBox.Name = "cap_m0_vc4_TextBox"
        Me.cap_m0_vc4_TextBox.ReadOnly = True
        Me.cap_m0_vc4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.cap_m0_vc4_TextBox.TabIndex = 265
        Me.cap_m0_vc4_TextBox.TabStop = False
        Me.cap_m0_vc4_TextBox.Text = "_"
        Me.cap_m0_vc4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label270.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label270.Location = New System.Drawing.Point(16, 159)
        Me.Label270.Name = "Label270"
        Me.Label270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label270.Size = New System.Drawing.Size(116, 18)
        Me.Label270.TabIndex = 267
        Me.Label270.Text = "cap_m0_vc4"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(194, 159)
        Me.Label271.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(20, 18)
        Me.Label271.TabIndex = 264
        Me.Label271.Text = "V"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cap_m0_vc1_hex_TextBox
        '
        Me.cap_m0_vc1_hex_TextBox.AcceptsReturn = True
        Me.cap_m0_vc1_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc1_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc1_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc1_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc1_hex_TextBox.Location = New System.Drawing.Point(269, 58)
        Me.cap_m0_vc1_hex_TextBox.MaxLength = 0
        Me.cap_m0_vc1_hex_TextBox.Name = "cap_m0_vc1_hex_TextBox"
        Me.cap_m0_vc1_hex_TextBox.ReadOnly = True
        Me.cap_m0_vc1_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc1_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_m0_vc1_hex_TextBox.TabIndex = 221
        Me.cap_m0_vc1_hex_TextBox.TabStop = False
        Me.cap_m0_vc1_hex_TextBox.Text = "0000"
        Me.cap_m0_vc1_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_m0_vc3_hex_TextBox
        '
        Me.cap_m0_vc3_hex_TextBox.AcceptsReturn = True
        Me.cap_m0_vc3_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc3_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc3_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc3_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc3_hex_TextBox.Location = New System.Drawing.Point(269, 123)
        Me.cap_m0_vc3_hex_TextBox.MaxLength = 0
        Me.cap_m0_vc3_hex_TextBox.Name = "cap_m0_vc3_hex_TextBox"
        Me.cap_m0_vc3_hex_TextBox.ReadOnly = True
        Me.cap_m0_vc3_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc3_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_m0_vc3_hex_TextBox.TabIndex = 254
        Me.cap_m0_vc3_hex_TextBox.TabStop = False
        Me.cap_m0_vc3_hex_TextBox.Text = "0000"
        Me.cap_m0_vc3_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(194, 61)
        Me.Label276.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(20, 18)
        Me.Label276.TabIndex = 219
        Me.Label276.Text = "V"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cap_m0_vc3_TextBox
        '
        Me.cap_m0_vc3_TextBox.AcceptsReturn = True
        Me.cap_m0_vc3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc3_TextBox.Location = New System.Drawing.Point(137, 123)
        Me.cap_m0_vc3_TextBox.MaxLength = 0
        Me.cap_m0_vc3_TextBox.Name = "cap_m0_vc3_TextBox"
        Me.cap_m0_vc3_TextBox.ReadOnly = True
        Me.cap_m0_vc3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.cap_m0_vc3_TextBox.TabIndex = 253
        Me.cap_m0_vc3_TextBox.TabStop = False
        Me.cap_m0_vc3_TextBox.Text = "_"
        Me.cap_m0_vc3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.Transparent
        Me.Label278.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label278.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label278.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label278.Location = New System.Drawing.Point(17, 127)
        Me.Label278.Name = "Label278"
        Me.Label278.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label278.Size = New System.Drawing.Size(116, 18)
        Me.Label278.TabIndex = 255
        Me.Label278.Text = "cap_m0_vc3"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label279.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label279.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label279.Location = New System.Drawing.Point(17, 61)
        Me.Label279.Name = "Label279"
        Me.Label279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label279.Size = New System.Drawing.Size(116, 18)
        Me.Label279.TabIndex = 223
        Me.Label279.Text = "cap_m0_vc1"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(194, 127)
        Me.Label280.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(20, 18)
        Me.Label280.TabIndex = 252
        Me.Label280.Text = "V"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cap_m0_vc2_hex_TextBox
        '
        Me.cap_m0_vc2_hex_TextBox.AcceptsReturn = True
        Me.cap_m0_vc2_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc2_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc2_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc2_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc2_hex_TextBox.Location = New System.Drawing.Point(269, 90)
        Me.cap_m0_vc2_hex_TextBox.MaxLength = 0
        Me.cap_m0_vc2_hex_TextBox.Name = "cap_m0_vc2_hex_TextBox"
        Me.cap_m0_vc2_hex_TextBox.ReadOnly = True
        Me.cap_m0_vc2_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc2_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.cap_m0_vc2_hex_TextBox.TabIndex = 226
        Me.cap_m0_vc2_hex_TextBox.TabStop = False
        Me.cap_m0_vc2_hex_TextBox.Text = "0000"
        Me.cap_m0_vc2_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cap_m0_vc2_TextBox
        '
        Me.cap_m0_vc2_TextBox.AcceptsReturn = True
        Me.cap_m0_vc2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.cap_m0_vc2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cap_m0_vc2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_m0_vc2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.cap_m0_vc2_TextBox.Location = New System.Drawing.Point(137, 90)
        Me.cap_m0_vc2_TextBox.MaxLength = 0
        Me.cap_m0_vc2_TextBox.Name = "cap_m0_vc2_TextBox"
        Me.cap_m0_vc2_TextBox.ReadOnly = True
        Me.cap_m0_vc2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cap_m0_vc2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.cap_m0_vc2_TextBox.TabIndex = 225
        Me.cap_m0_vc2_TextBox.TabStop = False
        Me.cap_m0_vc2_TextBox.Text = "_"
        Me.cap_m0_vc2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
