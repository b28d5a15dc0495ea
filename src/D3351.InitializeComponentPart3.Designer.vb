Partial Class D3351
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(D3351))
        '
        'GPIUVWriteBox
        '
        Me.GPIUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIUVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.GPIUVWriteBox.Location = New System.Drawing.Point(193, 514)
        Me.GPIUVWriteBox.MaxLength = 0
        Me.GPIUVWriteBox.Name = "GPIUVWriteBox"
        Me.GPIUVWriteBox.ReadOnly = True
        Me.GPIUVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPIUVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.GPIUVWriteBox.TabIndex = 526
        Me.GPIUVWriteBox.TabStop = False
        Me.GPIUVWriteBox.Text = "0000"
        Me.GPIUVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPIUVBox
        '
        Me.GPIUVBox.AcceptsReturn = True
        Me.GPIUVBox.BackColor = System.Drawing.Color.White
        Me.GPIUVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIUVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIUVBox.ForeColor = System.Drawing.Color.Black
        Me.GPIUVBox.Location = New System.Drawing.Point(186, 467)
        Me.GPIUVBox.MaxLength = 0
        Me.GPIUVBox.Name = "GPIUVBox"
        Me.GPIUVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPIUVBox.Size = New System.Drawing.Size(64, 26)
        Me.GPIUVBox.TabIndex = 525
        Me.GPIUVBox.TabStop = False
        Me.GPIUVBox.Text = "0"
        Me.GPIUVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempHotReadBox
        '
        Me.DTempHotReadBox.AcceptsReturn = True
        Me.DTempHotReadBox.BackColor = System.Drawing.Color.LightGray
        Me.DTempHotReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempHotReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempHotReadBox.ForeColor = System.Drawing.Color.Black
        Me.DTempHotReadBox.Location = New System.Drawing.Point(481, 560)
        Me.DTempHotReadBox.MaxLength = 0
        Me.DTempHotReadBox.Name = "DTempHotReadBox"
        Me.DTempHotReadBox.ReadOnly = True
        Me.DTempHotReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempHotReadBox.Size = New System.Drawing.Size(50, 26)
        Me.DTempHotReadBox.TabIndex = 547
        Me.DTempHotReadBox.TabStop = False
        Me.DTempHotReadBox.Text = "0000"
        Me.DTempHotReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempHotWriteBox
        '
        Me.DTempHotWriteBox.AcceptsReturn = True
        Me.DTempHotWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.DTempHotWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempHotWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempHotWriteBox.ForeColor = System.Drawing.Color.Black
        Me.DTempHotWriteBox.Location = New System.Drawing.Point(481, 513)
        Me.DTempHotWriteBox.MaxLength = 0
        Me.DTempHotWriteBox.Name = "DTempHotWriteBox"
        Me.DTempHotWriteBox.ReadOnly = True
        Me.DTempHotWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempHotWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.DTempHotWriteBox.TabIndex = 546
        Me.DTempHotWriteBox.TabStop = False
        Me.DTempHotWriteBox.Text = "0000"
        Me.DTempHotWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempHotBox
        '
        Me.DTempHotBox.AcceptsReturn = True
        Me.DTempHotBox.BackColor = System.Drawing.Color.White
        Me.DTempHotBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempHotBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempHotBox.ForeColor = System.Drawing.Color.Black
        Me.DTempHotBox.Location = New System.Drawing.Point(474, 466)
        Me.DTempHotBox.MaxLength = 0
        Me.DTempHotBox.Name = "DTempHotBox"
        Me.DTempHotBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempHotBox.Size = New System.Drawing.Size(64, 26)
        Me.DTempHotBox.TabIndex = 545
        Me.DTempHotBox.TabStop = False
        Me.DTempHotBox.Text = "0"
        Me.DTempHotBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempColdReadBox
        '
        Me.DTempColdReadBox.AcceptsReturn = True
        Me.DTempColdReadBox.BackColor = System.Drawing.Color.LightGray
        Me.DTempColdReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempColdReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempColdReadBox.ForeColor = System.Drawing.Color.Black
        Me.DTempColdReadBox.Location = New System.Drawing.Point(394, 560)
        Me.DTempColdReadBox.MaxLength = 0
        Me.DTempColdReadBox.Name = "DTempColdReadBox"
        Me.DTempColdReadBox.ReadOnly = True
        Me.DTempColdReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempColdReadBox.Size = New System.Drawing.Size(50, 26)
        Me.DTempColdReadBox.TabIndex = 541
        Me.DTempColdReadBox.TabStop = False
        Me.DTempColdReadBox.Text = "0000"
        Me.DTempColdReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempColdWriteBox
        '
        Me.DTempColdWriteBox.AcceptsReturn = True
        Me.DTempColdWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.DTempColdWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempColdWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempColdWriteBox.ForeColor = System.Drawing.Color.Black
        Me.DTempColdWriteBox.Location = New System.Drawing.Point(394, 513)
        Me.DTempColdWriteBox.MaxLength = 0
        Me.DTempColdWriteBox.Name = "DTempColdWriteBox"
        Me.DTempColdWriteBox.ReadOnly = True
        Me.DTempColdWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempColdWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.DTempColdWriteBox.TabIndex = 540
        Me.DTempColdWriteBox.TabStop = False
        Me.DTempColdWriteBox.Text = "0000"
        Me.DTempColdWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempColdbox
        '
        Me.DTempColdbox.AcceptsReturn = True
        Me.DTempColdbox.BackColor = System.Drawing.Color.White
        Me.DTempColdbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempColdbox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempColdbox.ForeColor = System.Drawing.Color.Black
        Me.DTempColdbox.Location = New System.Drawing.Point(387, 466)
        Me.DTempColdbox.MaxLength = 0
        Me.DTempColdbox.Name = "DTempColdbox"
        Me.DTempColdbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempColdbox.Size = New System.Drawing.Size(64, 26)
        Me.DTempColdbox.TabIndex = 539
        Me.DTempColdbox.TabStop = False
        Me.DTempColdbox.Text = "0"
        Me.DTempColdbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonStatRead
        '
        Me.MonStatRead.AcceptsReturn = True
        Me.MonStatRead.BackColor = System.Drawing.Color.LightGray
        Me.MonStatRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MonStatRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonStatRead.ForeColor = System.Drawing.Color.Black
        Me.MonStatRead.Location = New System.Drawing.Point(96, 558)
        Me.MonStatRead.MaxLength = 0
        Me.MonStatRead.Name = "MonStatRead"
        Me.MonStatRead.ReadOnly = True
        Me.MonStatRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MonStatRead.Size = New System.Drawing.Size(50, 26)
        Me.MonStatRead.TabIndex = 228
        Me.MonStatRead.TabStop = False
        Me.MonStatRead.Text = "0000"
        Me.MonStatRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MMonRead
        '
        Me.MMonRead.AcceptsReturn = True
        Me.MMonRead.BackColor = System.Drawing.Color.LightGray
        Me.MMonRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MMonRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMonRead.ForeColor = System.Drawing.Color.Black
        Me.MMonRead.Location = New System.Drawing.Point(11, 558)
        Me.MMonRead.MaxLength = 0
        Me.MMonRead.Name = "MMonRead"
        Me.MMonRead.ReadOnly = True
        Me.MMonRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MMonRead.Size = New System.Drawing.Size(50, 26)
        Me.MMonRead.TabIndex = 225
        Me.MMonRead.TabStop = False
        Me.MMonRead.Text = "0000"
        Me.MMonRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MMonWrite
        '
        Me.MMonWrite.AcceptsReturn = True
        Me.MMonWrite.BackColor = System.Drawing.Color.LightGray
        Me.MMonWrite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MMonWrite.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMonWrite.ForeColor = System.Drawing.Color.Black
        Me.MMonWrite.Location = New System.Drawing.Point(11, 504)
        Me.MMonWrite.MaxLength = 0
        Me.MMonWrite.Name = "MMonWrite"
        Me.MMonWrite.ReadOnly = True
        Me.MMonWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MMonWrite.Size = New System.Drawing.Size(50, 26)
        Me.MMonWrite.TabIndex = 224
        Me.MMonWrite.TabStop = False
        Me.MMonWrite.Text = "0000"
        Me.MMonWrite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSHUNTReadBox
        '
        Me.VSHUNTReadBox.AcceptsReturn = True
        Me.VSHUNTReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VSHUNTReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VSHUNTReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VSHUNTReadBox.ForeColor = System.Drawing.Color.Black
        Me.VSHUNTReadBox.Location = New System.Drawing.Point(25, 130)
        Me.VSHUNTReadBox.MaxLength = 0
        Me.VSHUNTReadBox.Name = "VSHUNTReadBox"
        Me.VSHUNTReadBox.ReadOnly = True
        Me.VSHUNTReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VSHUNTReadBox.Size = New System.Drawing.Size(56, 26)
        Me.VSHUNTReadBox.TabIndex = 509
        Me.VSHUNTReadBox.TabStop = False
        Me.VSHUNTReadBox.Text = "3998"
        Me.VSHUNTReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPFB_DAC_Write_TextBox
        '
        Me.VCAPFB_DAC_Write_TextBox.AcceptsReturn = True
        Me.VCAPFB_DAC_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPFB_DAC_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPFB_DAC_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPFB_DAC_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPFB_DAC_Write_TextBox.Location = New System.Drawing.Point(25, 70)
        Me.VCAPFB_DAC_Write_TextBox.MaxLength = 0
        Me.VCAPFB_DAC_Write_TextBox.Name = "VCAPFB_DAC_Write_TextBox"
        Me.VCAPFB_DAC_Write_TextBox.ReadOnly = True
        Me.VCAPFB_DAC_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPFB_DAC_Write_TextBox.Size = New System.Drawing.Size(56, 26)
        Me.VCAPFB_DAC_Write_TextBox.TabIndex = 500
        Me.VCAPFB_DAC_Write_TextBox.TabStop = False
        Me.VCAPFB_DAC_Write_TextBox.Text = "000F"
        Me.VCAPFB_DAC_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSHUNTWriteBox
        '
        Me.VSHUNTWriteBox.AcceptsReturn = True
        Me.VSHUNTWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VSHUNTWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VSHUNTWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VSHUNTWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VSHUNTWriteBox.Location = New System.Drawing.Point(26, 77)
        Me.VSHUNTWriteBox.MaxLength = 0
        Me.VSHUNTWriteBox.Name = "VSHUNTWriteBox"
        Me.VSHUNTWriteBox.ReadOnly = True
        Me.VSHUNTWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VSHUNTWriteBox.Size = New System.Drawing.Size(56, 26)
        Me.VSHUNTWriteBox.TabIndex = 508
        Me.VSHUNTWriteBox.TabStop = False
        Me.VSHUNTWriteBox.Text = "3998"
        Me.VSHUNTWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPFB_DAC_Read_TextBox
        '
        Me.VCAPFB_DAC_Read_TextBox.AcceptsReturn = True
        Me.VCAPFB_DAC_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPFB_DAC_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPFB_DAC_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPFB_DAC_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPFB_DAC_Read_TextBox.Location = New System.Drawing.Point(25, 120)
        Me.VCAPFB_DAC_Read_TextBox.MaxLength = 0
        Me.VCAPFB_DAC_Read_TextBox.Name = "VCAPFB_DAC_Read_TextBox"
        Me.VCAPFB_DAC_Read_TextBox.ReadOnly = True
        Me.VCAPFB_DAC_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPFB_DAC_Read_TextBox.Size = New System.Drawing.Size(56, 26)
        Me.VCAPFB_DAC_Read_TextBox.TabIndex = 501
        Me.VCAPFB_DAC_Read_TextBox.TabStop = False
        Me.VCAPFB_DAC_Read_TextBox.Text = "000F"
        Me.VCAPFB_DAC_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPFB_DAC_TextBox
        '
        Me.VCAPFB_DAC_TextBox.AcceptsReturn = True
        Me.VCAPFB_DAC_TextBox.BackColor = System.Drawing.Color.White
        Me.VCAPFB_DAC_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPFB_DAC_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPFB_DAC_TextBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPFB_DAC_TextBox.Location = New System.Drawing.Point(21, 20)
        Me.VCAPFB_DAC_TextBox.MaxLength = 0
        Me.VCAPFB_DAC_TextBox.Name = "VCAPFB_DAC_TextBox"
        Me.VCAPFB_DAC_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPFB_DAC_TextBox.Size = New System.Drawing.Size(64, 26)
        Me.VCAPFB_DAC_TextBox.TabIndex = 497
        Me.VCAPFB_DAC_TextBox.TabStop = False
        Me.VCAPFB_DAC_TextBox.Text = "0"
        Me.VCAPFB_DAC_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPFB_TextBox
        '
        Me.VCAPFB_TextBox.AcceptsReturn = True
        Me.VCAPFB_TextBox.BackColor = System.Drawing.Color.White
        Me.VCAPFB_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPFB_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPFB_TextBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPFB_TextBox.Location = New System.Drawing.Point(21, 170)
        Me.VCAPFB_TextBox.MaxLength = 0
        Me.VCAPFB_TextBox.Name = "VCAPFB_TextBox"
        Me.VCAPFB_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPFB_TextBox.Size = New System.Drawing.Size(64, 26)
        Me.VCAPFB_TextBox.TabIndex = 498
        Me.VCAPFB_TextBox.TabStop = False
        Me.VCAPFB_TextBox.Text = "0"
        Me.VCAPFB_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSHUNTBox
        '
        Me.VSHUNTBox.AcceptsReturn = True
        Me.VSHUNTBox.BackColor = System.Drawing.Color.White
        Me.VSHUNTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VSHUNTBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VSHUNTBox.ForeColor = System.Drawing.Color.Black
        Me.VSHUNTBox.Location = New System.Drawing.Point(22, 22)
        Me.VSHUNTBox.MaxLength = 0
        Me.VSHUNTBox.Name = "VSHUNTBox"
        Me.VSHUNTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VSHUNTBox.Size = New System.Drawing.Size(64, 26)
        Me.VSHUNTBox.TabIndex = 507
        Me.VSHUNTBox.TabStop = False
        Me.VSHUNTBox.Text = "0"
        Me.VSHUNTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CntlRegWrite
        '
        Me.CntlRegWrite.AcceptsReturn = True
        Me.CntlRegWrite.BackColor = System.Drawing.Color.LightGray
        Me.CntlRegWrite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CntlRegWrite.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CntlRegWrite.ForeColor = System.Drawing.Color.Black
        Me.CntlRegWrite.Location = New System.Drawing.Point(35, 299)
        Me.CntlRegWrite.MaxLength = 0
        Me.CntlRegWrite.Name = "CntlRegWrite"
        Me.CntlRegWrite.ReadOnly = True
        Me.CntlRegWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CntlRegWrite.Size = New System.Drawing.Size(56, 26)
        Me.CntlRegWrite.TabIndex = 171
        Me.CntlRegWrite.TabStop = False
        Me.CntlRegWrite.Text = "0000"
        Me.CntlRegWrite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CntlRegRead
        '
        Me.CntlRegRead.AcceptsReturn = True
        Me.CntlRegRead.BackColor = System.Drawing.Color.LightGray
        Me.CntlRegRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CntlRegRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CntlRegRead.ForeColor = System.Drawing.Color.Black
        Me.CntlRegRead.Location = New System.Drawing.Point(35, 348)
        Me.CntlRegRead.MaxLength = 0
        Me.CntlRegRead.Name = "CntlRegRead"
        Me.CntlRegRead.ReadOnly = True
        Me.CntlRegRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CntlRegRead.Size = New System.Drawing.Size(56, 26)
        Me.CntlRegRead.TabIndex = 169
        Me.CntlRegRead.TabStop = False
        Me.CntlRegRead.Text = "0000"
        Me.CntlRegRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'cmdQSView
        '
        Me.cmdQSView.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQSView.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQSView.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQSView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQSView.Location = New System.Drawing.Point(282, 21)
        Me.cmdQSView.Name = "cmdQSView"
        Me.cmdQSView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQSView.Size = New System.Drawing.Size(20, 21)
        Me.cmdQSView.TabIndex = 0
        Me.cmdQSView.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(311, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(120, 40)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "VIEW LTC3351 PRODUCT PAGE"
        '
        'ReadAllButton
        '
        Me.ReadAllButton.BackColor = System.Drawing.SystemColors.Control
        Me.ReadAllButton.Location = New System.Drawing.Point(297, 624)
        Me.ReadAllButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadAllButton.Name = "ReadAllButton"
        Me.ReadAllButton.Size = New System.Drawing.Size(86, 44)
        Me.ReadAllButton.TabIndex = 152
        Me.ReadAllButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ALL"
        Me.ReadAllButton.UseVisualStyleBackColor = True
        '
        'WriteStopButton
        '
        Me.WriteStopButton.BackColor = System.Drawing.SystemColors.Control
        Me.WriteStopButton.Location = New System.Drawing.Point(416, 622)
        Me.WriteStopButton.Margin = New System.Windows.Forms.Padding(2)
        Me.WriteStopButton.Name = "WriteStopButton"
        Me.WriteStopButton.Size = New System.Drawing.Size(86, 44)
        Me.WriteStopButton.TabIndex = 148
        Me.WriteStopButton.Text = "Write Selected"
        Me.WriteStopButton.UseVisualStyleBackColor = True
        Me.WriteStopButton.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(16, 548)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(59, 38)
        Me.Label23.TabIndex = 218
        Me.Label23.Text = "Die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temp"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(137, 553)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 29)
        Me.Label24.TabIndex = 215
        Me.Label24.Text = "°C"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(15, 207)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(62, 18)
        Me.Label25.TabIndex = 214
        Me.Label25.Text = "ICHRG"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(136, 207)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 18)
        Me.Label26.TabIndex = 211
        Me.Label26.Text = "A"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(34, 424)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(43, 18)
        Me.Label27.TabIndex = 210
        Me.Label27.Text = "IIN"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Silver
        Me.Label28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(136, 424)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 18)
        Me.Label28.TabIndex = 207
        Me.Label28.Text = "A"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Silver
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Location = New System.Drawing.Point(14, 456)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(63, 18)
        Me.Label29.TabIndex = 206
        Me.Label29.Text = "VOUT"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Silver
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(136, 456)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 18)
        Me.Label30.TabIndex = 203
        Me.Label30.Text = "V"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Silver
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(19, 175)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(59, 18)
        Me.Label31.TabIndex = 202
        Me.Label31.Text = "VCAP"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Silver
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(137, 175)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 18)
        Me.Label32.TabIndex = 199
        Me.Label32.Text = "V"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(21, 394)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(56, 18)
        Me.Label33.TabIndex = 198
        Me.Label33.Text = "VIN"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Silver
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(136, 394)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 18)
        Me.Label34.TabIndex = 195
        Me.Label34.Text = "V"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(29, 484)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(45, 48)
        Me.Label19.TabIndex = 194
        Me.Label19.Text = "GPI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mon"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Silver
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(136, 508)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 18)
        Me.Label22.TabIndex = 191
        Me.Label22.Text = "V"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(11, 256)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(67, 18)
        Me.Label14.TabIndex = 190
        Me.Label14.Text = "VCAP4"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(137, 256)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 18)
        Me.Label17.TabIndex = 187
        Me.Label17.Text = "V"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(5, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 18)
        Me.Label4.TabIndex = 186
        Me.Label4.Text = "VCAP3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(137, 286)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 18)
        Me.Label10.TabIndex = 183
        Me.Label10.Text = "V"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(5, 316)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(73, 18)
        Me.Label12.TabIndex = 182
        Me.Label12.Text = "VCAP2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(137, 316)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 18)
        Me.Label16.TabIndex = 178
        Me.Label16.Text = "V"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 345)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.Label9.TabIndex = 177
        Me.Label9.Text = "VCAP1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(137, 346)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 18)
        Me.Label11.TabIndex = 173
        Me.Label11.Text = "V"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(29, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(47, 18)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "ESR"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(137, 126)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 18)
        Me.Label8.TabIndex = 168
        Me.Label8.Text = "mΩ"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Silver
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(29, 94)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(46, 18)
        Me.Label73.TabIndex = 167
        Me.Label73.Text = "CAP"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Silver
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(168, 68)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(58, 20)
        Me.Label85.TabIndex = 166
        Me.Label85.Text = "Register"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Cap_Units_Label
        '
        Me.Cap_Units_Label.BackColor = System.Drawing.Color.Silver
        Me.Cap_Units_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cap_Units_Label.Location = New System.Drawing.Point(138, 94)
        Me.Cap_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Cap_Units_Label.Name = "Cap_Units_Label"
        Me.Cap_Units_Label.Size = New System.Drawing.Size(37, 18)
        Me.Cap_Units_Label.TabIndex = 131
        Me.Cap_Units_Label.Text = "F"
        Me.Cap_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Logo
        '
        Me.Logo.BackColor = System.Drawing.Color.Silver
        Me.Logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Logo.Image = CType(resources.GetObject("Logo.Image"), System.Drawing.Image)
        Me.Logo.Location = New System.Drawing.Point(5, 11)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(253, 50)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo.TabIndex = 84
        Me.Logo.TabStop = False
        '
        'UpdateButton
        '
        Me.UpdateButton.BackColor = System.Drawing.SystemColors.Control
        Me.UpdateButton.Location = New System.Drawing.Point(206, 624)
        Me.UpdateButton.Margin = New System.Windows.Forms.Padding(2)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(86, 44)
        Me.UpdateButton.TabIndex = 150
        Me.UpdateButton.Text = "Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All"
        Me.UpdateButton.UseVisualStyleBackColor = True
        '
        'ReadSelectedButton
        '
        Me.ReadSelectedButton.BackColor = System.Drawing.SystemColors.Control
        Me.ReadSelectedButton.Location = New System.Drawing.Point(416, 530)
        Me.ReadSelectedButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadSelectedButton.Name = "ReadSelectedButton"
        Me.ReadSelectedButton.Size = New System.Drawing.Size(86, 44)
        Me.ReadSelectedButton.TabIndex = 151
        Me.ReadSelectedButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selected"
        Me.ReadSelectedButton.UseVisualStyleBackColor = True
        Me.ReadSelectedButton.Visible = False
        '
        'LabelBstCI
        '
        Me.LabelBstCI.BackColor = System.Drawing.Color.Salmon
        Me.LabelBstCI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBstCI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBstCI.Location = New System.Drawing.Point(686, 643)
        Me.LabelBstCI.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBstCI.Name = "LabelBstCI"
        Me.LabelBstCI.Size = New System.Drawing.Size(115, 27)
        Me.LabelBstCI.TabIndex = 144
        Me.LabelBstCI.Text = "Boost Input CL"
        Me.LabelBstCI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelBstCI.Visible = False
        '
        'CheckStartCAPESR
        '
        Me.CheckStartCAPESR.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckStartCAPESR.BackColor = System.Drawing.Color.LightCoral
        Me.CheckStartCAPESR.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckStartCAPESR.Location = New System.Drawing.Point(292, 114)
        Me.CheckStartCAPESR.Name = "CheckStartCAPESR"
        Me.CheckStartCAPESR.Size = New System.Drawing.Size(83, 38)
        Me.CheckStartCAPESR.TabIndex = 188
        Me.CheckStartCAPESR.Text = "START"
        Me.CheckStartCAPESR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckStartCAPESR.UseVisualStyleBackColor = False
        '
        'superTabControl4
        '
        Me.superTabControl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.superTabControl4.CloseButtonOnTabsVisible = True
        Me.superTabControl4.ControlBox.CloseBox.Name = ""
        Me.superTabControl4.ControlBox.MenuBox.Name = ""
        Me.superTabControl4.ControlBox.Name = ""
        Me.superTabControl4.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.superTabControl4.ControlBox.MenuBox, Me.superTabControl4.ControlBox.CloseBox})
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel4)
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel17)
        Me.superTabControl4.Controls.Add(Me.SuperTabControlPanel2)
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel15)
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel26)
        Me.superTabControl4.Controls.Add(Me.SuperTabControlPanel3)
        Me.superTabControl4.Controls.Add(Me.SuperTabControlPanel1)
        Me.superTabControl4.Location = New System.Drawing.Point(429, 21)
        Me.superTabControl4.Name = "superTabControl4"
        Me.superTabControl4.ReorderTabsEnabled = True
        Me.superTabControl4.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.superTabControl4.SelectedTabIndex = 0
        Me.superTabControl4.Size = New System.Drawing.Size(653, 667)
        Me.superTabControl4.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.superTabControl4.TabIndex = 229
        Me.superTabControl4.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Control_superTabItem, Me.Monitor_superTabItem, Me.Alarms_superTabItem, Me.Hardware_superTabItem, Me.ADCEnable_SuperTabItem, Me.CapESRDetails_SuperTabItem, Me.Event_Log_SuperTabItem})
        Me.superTabControl4.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.VisualStudio2008Document
        Me.superTabControl4.TabVerticalSpacing = 2
        Me.superTabControl4.Text = "superTabControl4"
        '
        'superTabControlPanel17
        '
        Me.superTabControlPanel17.Controls.Add(Me.GroupBox1)
        Me.superTabControlPanel17.Controls.Add(Me.LTC3351_Rev_Label)
        Me.superTabControlPanel17.Controls.Add(Me.LTC3351_Rev_TextBox)
        Me.superTabControlPanel17.Controls.Add(Me.Board_Config_Label)
        Me.superTabControlPanel17.Controls.Add(Me.Board_Config_TextBox)
        Me.superTabControlPanel17.Controls.Add(Me.Current_and_OSC_Resistor_Settings_GroupBox)
        Me.superTabControlPanel17.Controls.Add(Me.GroupBox4)
        Me.superTabControlPanel17.Controls.Add(Me.RestoreRdefaults)
        Me.superTabControlPanel17.Controls.Add(Me.cmdApply)
        Me.superTabControlPanel17.Controls.Add(Me.cmdRCancel)
        Me.superTabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel17.Location = New System.Drawing.Point(0, 22)
        Me.superTabControlPanel17.Name = "superTabControlPanel17"
        Me.superTabControlPanel17.Size = New System.Drawing.Size(653, 645)
        Me.superTabControlPanel17.TabIndex = 2
        Me.superTabControlPanel17.TabItem = Me.Hardware_superTabItem
        Me.superTabControlPanel17.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.SensumVCAPLabel)
        Me.GroupBox1.Controls.Add(Me.RloVCAPsenslabel)
        Me.GroupBox1.Controls.Add(Me.RupVCAPsenslabel)
        Me.GroupBox1.Controls.Add(Me.LDO1RupTolLabel)
        Me.GroupBox1.Controls.Add(Me.LDO1RloTolLabel)
        Me.GroupBox1.Controls.Add(Me.RupVCAPsens)
        Me.GroupBox1.Controls.Add(Me.LDO1SenSumLabel)
        Me.GroupBox1.Controls.Add(Me.SenssumVCAP)
        Me.GroupBox1.Controls.Add(Me.RloVCAPsens)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(316, 289)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 146)
        Me.GroupBox1.TabIndex = 508
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VCAP Resistor Settings"
        Me.GroupBox1.Visible = False
        '
        'SensumVCAPLabel
        '
        Me.SensumVCAPLabel.BackColor = System.Drawing.Color.Transparent
        Me.SensumVCAPLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SensumVCAPLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensumVCAPLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SensumVCAPLabel.Location = New System.Drawing.Point(23, 23)
        Me.SensumVCAPLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.SensumVCAPLabel.Name = "SensumVCAPLabel"
        Me.SensumVCAPLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SensumVCAPLabel.Size = New System.Drawing.Size(137, 30)
        Me.SensumVCAPLabel.TabIndex = 500
        Me.SensumVCAPLabel.Text = "Total error budget sensitivity the sum"
        Me.SensumVCAPLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RloVCAPsenslabel
        '
        Me.RloVCAPsenslabel.BackColor = System.Drawing.Color.Transparent
        Me.RloVCAPsenslabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RloVCAPsenslabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVCAPsenslabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RloVCAPsenslabel.Location = New System.Drawing.Point(25, 94)
        Me.RloVCAPsenslabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RloVCAPsenslabel.Name = "RloVCAPsenslabel"
        Me.RloVCAPsenslabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVCAPsenslabel.Size = New System.Drawing.Size(137, 30)
        Me.RloVCAPsenslabel.TabIndex = 499
        Me.RloVCAPsenslabel.Text = "Error budget RBot tolerance sensitivity"
        Me.RloVCAPsenslabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RupVCAPsenslabel
        '
        Me.RupVCAPsenslabel.BackColor = System.Drawing.Color.Transparent
        Me.RupVCAPsenslabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RupVCAPsenslabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
