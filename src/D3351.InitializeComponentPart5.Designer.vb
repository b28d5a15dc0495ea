Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'RITSTval
        '
        Me.RITSTval.Size = New System.Drawing.Size(62, 22)
        Me.RITSTval.TabIndex = 146
        Me.RITSTval.Text = "35.7"
        Me.RITSTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO1vallabel
        '
        Me.RloLDO1vallabel.BackColor = System.Drawing.Color.Transparent
        Me.RloLDO1vallabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RloLDO1vallabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloLDO1vallabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RloLDO1vallabel.Location = New System.Drawing.Point(70, 52)
        Me.RloLDO1vallabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RloLDO1vallabel.Name = "RloLDO1vallabel"
        Me.RloLDO1vallabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloLDO1vallabel.Size = New System.Drawing.Size(23, 17)
        Me.RloLDO1vallabel.TabIndex = 145
        Me.RloLDO1vallabel.Text = "Ω"
        Me.RloLDO1vallabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label186)
        Me.GroupBox4.Controls.Add(Me.CAP1VDBox)
        Me.GroupBox4.Controls.Add(Me.Label187)
        Me.GroupBox4.Controls.Add(Me.Label188)
        Me.GroupBox4.Controls.Add(Me.Label189)
        Me.GroupBox4.Controls.Add(Me.RupCAP1tol)
        Me.GroupBox4.Controls.Add(Me.RloCAP1tol)
        Me.GroupBox4.Controls.Add(Me.RloCAP1val)
        Me.GroupBox4.Controls.Add(Me.RupCAP1val)
        Me.GroupBox4.Controls.Add(Me.Label190)
        Me.GroupBox4.Controls.Add(Me.Label191)
        Me.GroupBox4.Controls.Add(Me.Label192)
        Me.GroupBox4.Controls.Add(Me.Label193)
        Me.GroupBox4.Controls.Add(Me.Label151)
        Me.GroupBox4.Controls.Add(Me.VCAPMaxBox)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Label125)
        Me.GroupBox4.Controls.Add(Me.Label126)
        Me.GroupBox4.Controls.Add(Me.RupVCAPtol)
        Me.GroupBox4.Controls.Add(Me.RloVCAPtol)
        Me.GroupBox4.Controls.Add(Me.RloVCAPval)
        Me.GroupBox4.Controls.Add(Me.RupVCAPval)
        Me.GroupBox4.Controls.Add(Me.RloVCAPtollabel)
        Me.GroupBox4.Controls.Add(Me.RupVCAPvallabel)
        Me.GroupBox4.Controls.Add(Me.RloVCAPvallabel)
        Me.GroupBox4.Controls.Add(Me.RupVCAPtollabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox4.Location = New System.Drawing.Point(316, 23)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(262, 254)
        Me.GroupBox4.TabIndex = 491
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "VCAP Resistor Settings"
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(137, 27)
        Me.Label186.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(112, 33)
        Me.Label186.TabIndex = 521
        Me.Label186.Text = "CAP1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage Divider"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CAP1VDBox
        '
        Me.CAP1VDBox.AcceptsReturn = True
        Me.CAP1VDBox.BackColor = System.Drawing.Color.LightGray
        Me.CAP1VDBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP1VDBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP1VDBox.ForeColor = System.Drawing.Color.Black
        Me.CAP1VDBox.Location = New System.Drawing.Point(167, 66)
        Me.CAP1VDBox.MaxLength = 0
        Me.CAP1VDBox.Name = "CAP1VDBox"
        Me.CAP1VDBox.ReadOnly = True
        Me.CAP1VDBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP1VDBox.Size = New System.Drawing.Size(50, 22)
        Me.CAP1VDBox.TabIndex = 519
        Me.CAP1VDBox.TabStop = False
        Me.CAP1VDBox.Text = "CAP1"
        Me.CAP1VDBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label187.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label187.Location = New System.Drawing.Point(222, 67)
        Me.Label187.Name = "Label187"
        Me.Label187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label187.Size = New System.Drawing.Size(19, 18)
        Me.Label187.TabIndex = 520
        Me.Label187.Text = "V"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label188.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label188.Location = New System.Drawing.Point(163, 174)
        Me.Label188.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label188.Size = New System.Drawing.Size(55, 20)
        Me.Label188.TabIndex = 518
        Me.Label188.Text = "RBot"
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label189.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label189.Location = New System.Drawing.Point(163, 95)
        Me.Label189.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label189.Size = New System.Drawing.Size(55, 20)
        Me.Label189.TabIndex = 517
        Me.Label189.Text = "RTop"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RupCAP1tol
        '
        Me.RupCAP1tol.AcceptsReturn = True
        Me.RupCAP1tol.BackColor = System.Drawing.Color.White
        Me.RupCAP1tol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupCAP1tol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupCAP1tol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupCAP1tol.Location = New System.Drawing.Point(190, 142)
        Me.RupCAP1tol.Margin = New System.Windows.Forms.Padding(2)
        Me.RupCAP1tol.MaxLength = 0
        Me.RupCAP1tol.Name = "RupCAP1tol"
        Me.RupCAP1tol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupCAP1tol.Size = New System.Drawing.Size(26, 22)
        Me.RupCAP1tol.TabIndex = 514
        Me.RupCAP1tol.Text = "1"
        Me.RupCAP1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RupCAP1tol.Visible = False
        '
        'RloCAP1tol
        '
        Me.RloCAP1tol.AcceptsReturn = True
        Me.RloCAP1tol.BackColor = System.Drawing.Color.White
        Me.RloCAP1tol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloCAP1tol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloCAP1tol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloCAP1tol.Location = New System.Drawing.Point(190, 220)
        Me.RloCAP1tol.Margin = New System.Windows.Forms.Padding(2)
        Me.RloCAP1tol.MaxLength = 0
        Me.RloCAP1tol.Name = "RloCAP1tol"
        Me.RloCAP1tol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloCAP1tol.Size = New System.Drawing.Size(26, 22)
        Me.RloCAP1tol.TabIndex = 516
        Me.RloCAP1tol.Text = "1"
        Me.RloCAP1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RloCAP1tol.Visible = False
        '
        'RloCAP1val
        '
        Me.RloCAP1val.AcceptsReturn = True
        Me.RloCAP1val.BackColor = System.Drawing.Color.White
        Me.RloCAP1val.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloCAP1val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloCAP1val.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloCAP1val.Location = New System.Drawing.Point(166, 194)
        Me.RloCAP1val.Margin = New System.Windows.Forms.Padding(2)
        Me.RloCAP1val.MaxLength = 0
        Me.RloCAP1val.Name = "RloCAP1val"
        Me.RloCAP1val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloCAP1val.Size = New System.Drawing.Size(50, 22)
        Me.RloCAP1val.TabIndex = 515
        Me.RloCAP1val.Text = "OPEN"
        Me.RloCAP1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupCAP1val
        '
        Me.RupCAP1val.AcceptsReturn = True
        Me.RupCAP1val.BackColor = System.Drawing.Color.White
        Me.RupCAP1val.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupCAP1val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupCAP1val.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupCAP1val.Location = New System.Drawing.Point(167, 117)
        Me.RupCAP1val.Margin = New System.Windows.Forms.Padding(2)
        Me.RupCAP1val.MaxLength = 0
        Me.RupCAP1val.Name = "RupCAP1val"
        Me.RupCAP1val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupCAP1val.Size = New System.Drawing.Size(50, 22)
        Me.RupCAP1val.TabIndex = 513
        Me.RupCAP1val.Text = "OPEN"
        Me.RupCAP1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label190.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label190.Location = New System.Drawing.Point(221, 221)
        Me.Label190.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label190.Size = New System.Drawing.Size(17, 17)
        Me.Label190.TabIndex = 512
        Me.Label190.Text = "%"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label190.Visible = False
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label191.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label191.Location = New System.Drawing.Point(221, 119)
        Me.Label191.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label191.Size = New System.Drawing.Size(34, 18)
        Me.Label191.TabIndex = 509
        Me.Label191.Text = "KΩ"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label192.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label192.Location = New System.Drawing.Point(221, 197)
        Me.Label192.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label192.Size = New System.Drawing.Size(33, 17)
        Me.Label192.TabIndex = 511
        Me.Label192.Text = "KΩ"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label193.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label193.Location = New System.Drawing.Point(222, 142)
        Me.Label193.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label193.Size = New System.Drawing.Size(18, 18)
        Me.Label193.TabIndex = 510
        Me.Label193.Text = "%"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label193.Visible = False
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(12, 27)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(95, 33)
        Me.Label151.TabIndex = 508
        Me.Label151.Text = "VCAP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Max Setpoint"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VCAPMaxBox
        '
        Me.VCAPMaxBox.AcceptsReturn = True
        Me.VCAPMaxBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPMaxBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPMaxBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPMaxBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPMaxBox.Location = New System.Drawing.Point(34, 66)
        Me.VCAPMaxBox.MaxLength = 0
        Me.VCAPMaxBox.Name = "VCAPMaxBox"
        Me.VCAPMaxBox.ReadOnly = True
        Me.VCAPMaxBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPMaxBox.Size = New System.Drawing.Size(50, 22)
        Me.VCAPMaxBox.TabIndex = 506
        Me.VCAPMaxBox.TabStop = False
        Me.VCAPMaxBox.Text = "0"
        Me.VCAPMaxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(89, 67)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(19, 18)
        Me.Label60.TabIndex = 507
        Me.Label60.Text = "V"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(30, 174)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(55, 20)
        Me.Label125.TabIndex = 143
        Me.Label125.Text = "RBot"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(30, 95)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(55, 20)
        Me.Label126.TabIndex = 142
        Me.Label126.Text = "RTop"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RupVCAPtol
        '
        Me.RupVCAPtol.AcceptsReturn = True
        Me.RupVCAPtol.BackColor = System.Drawing.Color.White
        Me.RupVCAPtol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVCAPtol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVCAPtol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVCAPtol.Location = New System.Drawing.Point(57, 142)
        Me.RupVCAPtol.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVCAPtol.MaxLength = 0
        Me.RupVCAPtol.Name = "RupVCAPtol"
        Me.RupVCAPtol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVCAPtol.Size = New System.Drawing.Size(26, 22)
        Me.RupVCAPtol.TabIndex = 139
        Me.RupVCAPtol.Text = "1"
        Me.RupVCAPtol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RupVCAPtol.Visible = False
        '
        'RloVCAPtol
        '
        Me.RloVCAPtol.AcceptsReturn = True
        Me.RloVCAPtol.BackColor = System.Drawing.Color.White
        Me.RloVCAPtol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVCAPtol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVCAPtol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVCAPtol.Location = New System.Drawing.Point(57, 220)
        Me.RloVCAPtol.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVCAPtol.MaxLength = 0
        Me.RloVCAPtol.Name = "RloVCAPtol"
        Me.RloVCAPtol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVCAPtol.Size = New System.Drawing.Size(26, 22)
        Me.RloVCAPtol.TabIndex = 141
        Me.RloVCAPtol.Text = "1"
        Me.RloVCAPtol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RloVCAPtol.Visible = False
        '
        'RloVCAPval
        '
        Me.RloVCAPval.AcceptsReturn = True
        Me.RloVCAPval.BackColor = System.Drawing.Color.White
        Me.RloVCAPval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVCAPval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVCAPval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVCAPval.Location = New System.Drawing.Point(33, 194)
        Me.RloVCAPval.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVCAPval.MaxLength = 0
        Me.RloVCAPval.Name = "RloVCAPval"
        Me.RloVCAPval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVCAPval.Size = New System.Drawing.Size(50, 22)
        Me.RloVCAPval.TabIndex = 140
        Me.RloVCAPval.Text = "118"
        Me.RloVCAPval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupVCAPval
        '
        Me.RupVCAPval.AcceptsReturn = True
        Me.RupVCAPval.BackColor = System.Drawing.Color.White
        Me.RupVCAPval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVCAPval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVCAPval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVCAPval.Location = New System.Drawing.Point(34, 117)
        Me.RupVCAPval.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVCAPval.MaxLength = 0
        Me.RupVCAPval.Name = "RupVCAPval"
        Me.RupVCAPval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVCAPval.Size = New System.Drawing.Size(50, 22)
        Me.RupVCAPval.TabIndex = 138
        Me.RupVCAPval.Text = "590"
        Me.RupVCAPval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloVCAPtollabel
        '
        Me.RloVCAPtollabel.BackColor = System.Drawing.Color.Transparent
        Me.RloVCAPtollabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RloVCAPtollabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVCAPtollabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RloVCAPtollabel.Location = New System.Drawing.Point(88, 221)
        Me.RloVCAPtollabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RloVCAPtollabel.Name = "RloVCAPtollabel"
        Me.RloVCAPtollabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVCAPtollabel.Size = New System.Drawing.Size(17, 17)
        Me.RloVCAPtollabel.TabIndex = 137
        Me.RloVCAPtollabel.Text = "%"
        Me.RloVCAPtollabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RloVCAPtollabel.Visible = False
        '
        'RupVCAPvallabel
        '
        Me.RupVCAPvallabel.BackColor = System.Drawing.Color.Transparent
        Me.RupVCAPvallabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RupVCAPvallabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVCAPvallabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RupVCAPvallabel.Location = New System.Drawing.Point(88, 119)
        Me.RupVCAPvallabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RupVCAPvallabel.Name = "RupVCAPvallabel"
        Me.RupVCAPvallabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVCAPvallabel.Size = New System.Drawing.Size(34, 18)
        Me.RupVCAPvallabel.TabIndex = 134
        Me.RupVCAPvallabel.Text = "KΩ"
        Me.RupVCAPvallabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RloVCAPvallabel
        '
        Me.RloVCAPvallabel.BackColor = System.Drawing.Color.Transparent
        Me.RloVCAPvallabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RloVCAPvallabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVCAPvallabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RloVCAPvallabel.Location = New System.Drawing.Point(88, 197)
        Me.RloVCAPvallabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RloVCAPvallabel.Name = "RloVCAPvallabel"
        Me.RloVCAPvallabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVCAPvallabel.Size = New System.Drawing.Size(33, 17)
        Me.RloVCAPvallabel.TabIndex = 136
        Me.RloVCAPvallabel.Text = "KΩ"
        Me.RloVCAPvallabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RupVCAPtollabel
        '
        Me.RupVCAPtollabel.BackColor = System.Drawing.Color.Transparent
        Me.RupVCAPtollabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RupVCAPtollabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVCAPtollabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RupVCAPtollabel.Location = New System.Drawing.Point(89, 142)
        Me.RupVCAPtollabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RupVCAPtollabel.Name = "RupVCAPtollabel"
        Me.RupVCAPtollabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVCAPtollabel.Size = New System.Drawing.Size(18, 18)
        Me.RupVCAPtollabel.TabIndex = 135
        Me.RupVCAPtollabel.Text = "%"
        Me.RupVCAPtollabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RupVCAPtollabel.Visible = False
        '
        'RestoreRdefaults
        '
        Me.RestoreRdefaults.BackColor = System.Drawing.SystemColors.Control
        Me.RestoreRdefaults.Location = New System.Drawing.Point(348, 612)
        Me.RestoreRdefaults.Margin = New System.Windows.Forms.Padding(2)
        Me.RestoreRdefaults.Name = "RestoreRdefaults"
        Me.RestoreRdefaults.Size = New System.Drawing.Size(136, 26)
        Me.RestoreRdefaults.TabIndex = 398
        Me.RestoreRdefaults.Text = "Restore Defaults"
        Me.RestoreRdefaults.UseVisualStyleBackColor = False
        '
        'cmdApply
        '
        Me.cmdApply.BackColor = System.Drawing.SystemColors.Control
        Me.cmdApply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdApply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdApply.Location = New System.Drawing.Point(169, 612)
        Me.cmdApply.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdApply.Size = New System.Drawing.Size(74, 26)
        Me.cmdApply.TabIndex = 396
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = False
        '
        'cmdRCancel
        '
        Me.cmdRCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdRCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRCancel.Location = New System.Drawing.Point(259, 612)
        Me.cmdRCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdRCancel.Name = "cmdRCancel"
        Me.cmdRCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRCancel.Size = New System.Drawing.Size(74, 26)
        Me.cmdRCancel.TabIndex = 395
        Me.cmdRCancel.Text = "Cancel"
        Me.cmdRCancel.UseVisualStyleBackColor = False
        '
        'Hardware_superTabItem
        '
        Me.Hardware_superTabItem.AttachedControl = Me.superTabControlPanel17
        Me.Hardware_superTabItem.CloseButtonVisible = False
        Me.Hardware_superTabItem.GlobalItem = False
        Me.Hardware_superTabItem.Name = "Hardware_superTabItem"
        Me.Hardware_superTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Magenta
        Me.Hardware_superTabItem.Text = "Hardware Config"
        '
        'superTabControlPanel4
        '
        Me.superTabControlPanel4.Controls.Add(Me.Label81)
        Me.superTabControlPanel4.Controls.Add(Me.VSHUNT_GroupBox)
        Me.superTabControlPanel4.Controls.Add(Me.VCAPFB_DAC_GroupBox)
        Me.superTabControlPanel4.Controls.Add(Me.GroupBox2)
        Me.superTabControlPanel4.Controls.Add(Me.Sys_Status_GroupBox)
        Me.superTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel4.Location = New System.Drawing.Point(0, 22)
        Me.superTabControlPanel4.Name = "superTabControlPanel4"
        Me.superTabControlPanel4.Size = New System.Drawing.Size(653, 645)
        Me.superTabControlPanel4.TabIndex = 1
        Me.superTabControlPanel4.TabItem = Me.Control_superTabItem
        '
        'VSHUNT_GroupBox
        '
        Me.VSHUNT_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.VSHUNT_GroupBox.Controls.Add(Me.VSHUNTBox)
        Me.VSHUNT_GroupBox.Controls.Add(Me.Label88)
        Me.VSHUNT_GroupBox.Controls.Add(Me.Label128)
        Me.VSHUNT_GroupBox.Controls.Add(Me.Label84)
        Me.VSHUNT_GroupBox.Controls.Add(Me.VSHUNTWriteBox)
        Me.VSHUNT_GroupBox.Controls.Add(Me.VSHUNTReadBox)
        Me.VSHUNT_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VSHUNT_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VSHUNT_GroupBox.Location = New System.Drawing.Point(225, 255)
        Me.VSHUNT_GroupBox.Name = "VSHUNT_GroupBox"
        Me.VSHUNT_GroupBox.Size = New System.Drawing.Size(116, 180)
        Me.VSHUNT_GroupBox.TabIndex = 514
        Me.VSHUNT_GroupBox.TabStop = False
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(29, 110)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(50, 17)
        Me.Label88.TabIndex = 510
        Me.Label88.Text = "Read"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(85, 25)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(19, 18)
        Me.Label128.TabIndex = 513
        Me.Label128.Text = "V"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(30, 56)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(47, 18)
        Me.Label84.TabIndex = 511
        Me.Label84.Text = "Write"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VCAPFB_DAC_GroupBox
        '
        Me.VCAPFB_DAC_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.VCAPFB_DAC_Write_TextBox)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.Label147)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.Label148)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.Label149)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.VCAPFB_DAC_Read_TextBox)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.VCAPFB_DAC_TextBox)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.VCAPFB_TextBox)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.Label150)
        Me.VCAPFB_DAC_GroupBox.Controls.Add(Me.Label127)
        Me.VCAPFB_DAC_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPFB_DAC_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VCAPFB_DAC_GroupBox.Location = New System.Drawing.Point(225, 24)
        Me.VCAPFB_DAC_GroupBox.Name = "VCAPFB_DAC_GroupBox"
        Me.VCAPFB_DAC_GroupBox.Size = New System.Drawing.Size(116, 211)
        Me.VCAPFB_DAC_GroupBox.TabIndex = 493
        Me.VCAPFB_DAC_GroupBox.TabStop = False
        Me.VCAPFB_DAC_GroupBox.Text = "VCAPFB_DAC"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(29, 49)
        Me.Label147.Name = "Label147"
        Me.Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label147.Size = New System.Drawing.Size(47, 18)
        Me.Label147.TabIndex = 503
        Me.Label147.Text = "Write"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(29, 101)
        Me.Label148.Name = "Label148"
        Me.Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label148.Size = New System.Drawing.Size(50, 17)
        Me.Label148.TabIndex = 502
        Me.Label148.Text = "Read"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(3, 150)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(99, 17)
        Me.Label149.TabIndex = 499
        Me.Label149.Text = "VCAP"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(84, 23)
        Me.Label150.Name = "Label150"
        Me.Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label150.Size = New System.Drawing.Size(19, 18)
        Me.Label150.TabIndex = 505
        Me.Label150.Text = "V"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(84, 173)
        Me.Label127.Name = "Label127"
        Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label127.Size = New System.Drawing.Size(19, 18)
        Me.Label127.TabIndex = 512
        Me.Label127.Text = "V"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Balancer_Disable_Label)
        Me.GroupBox2.Controls.Add(Me.Balancer_Disable_CheckBox)
        Me.GroupBox2.Controls.Add(Me.Force_ITST_Label)
        Me.GroupBox2.Controls.Add(Me.Force_ITST_CheckBox)
        Me.GroupBox2.Controls.Add(Me.Measure_Method_Label)
        Me.GroupBox2.Controls.Add(Me.Measure_Method_CheckBox)
        Me.GroupBox2.Controls.Add(Me.Charger_Disable_Label)
        Me.GroupBox2.Controls.Add(Me.Charger_Disable_CheckBox)
        Me.GroupBox2.Controls.Add(Me.Boost_Disable_Label)
        Me.GroupBox2.Controls.Add(Me.Boost_Disable_CheckBox)
        Me.GroupBox2.Controls.Add(Me.Shunt_Disable_Label)
        Me.GroupBox2.Controls.Add(Me.Shunt_Disable_CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label181)
        Me.GroupBox2.Controls.Add(Me.CheckCAPScale)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.CheckCAPStop)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.CheckGPIEn)
        Me.GroupBox2.Controls.Add(Me.CntlRegWrite)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.CntlRegRead)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(368, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(262, 412)
        Me.GroupBox2.TabIndex = 492
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Reg"
        '
        'Balancer_Disable_Label
        '
        Me.Balancer_Disable_Label.BackColor = System.Drawing.Color.Transparent
        Me.Balancer_Disable_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Balancer_Disable_Label.Location = New System.Drawing.Point(116, 307)
        Me.Balancer_Disable_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Balancer_Disable_Label.Name = "Balancer_Disable_Label"
        Me.Balancer_Disable_Label.Size = New System.Drawing.Size(148, 29)
        Me.Balancer_Disable_Label.TabIndex = 206
        Me.Balancer_Disable_Label.Text = "BALANCER"
        Me.Balancer_Disable_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Balancer_Disable_CheckBox
        '
        Me.Balancer_Disable_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Balancer_Disable_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Balancer_Disable_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Balancer_Disable_CheckBox.Location = New System.Drawing.Point(143, 335)
        Me.Balancer_Disable_CheckBox.Name = "Balancer_Disable_CheckBox"
        Me.Balancer_Disable_CheckBox.Size = New System.Drawing.Size(95, 32)
        Me.Balancer_Disable_CheckBox.TabIndex = 205
        Me.Balancer_Disable_CheckBox.Text = "ENABLED"
        Me.Balancer_Disable_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Balancer_Disable_CheckBox.UseVisualStyleBackColor = False
        '
        'Force_ITST_Label
        '
        Me.Force_ITST_Label.BackColor = System.Drawing.Color.Transparent
        Me.Force_ITST_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force_ITST_Label.Location = New System.Drawing.Point(135, 234)
        Me.Force_ITST_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Force_ITST_Label.Name = "Force_ITST_Label"
        Me.Force_ITST_Label.Size = New System.Drawing.Size(116, 39)
        Me.Force_ITST_Label.TabIndex = 204
        Me.Force_ITST_Label.Text = "FORCE ITST CURRENT"
        Me.Force_ITST_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Force_ITST_CheckBox
        '
        Me.Force_ITST_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Force_ITST_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Force_ITST_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force_ITST_CheckBox.Location = New System.Drawing.Point(144, 274)
        Me.Force_ITST_CheckBox.Name = "Force_ITST_CheckBox"
        Me.Force_ITST_CheckBox.Size = New System.Drawing.Size(95, 32)
        Me.Force_ITST_CheckBox.TabIndex = 203
        Me.Force_ITST_CheckBox.Text = "ON"
        Me.Force_ITST_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Force_ITST_CheckBox.UseVisualStyleBackColor = False
        '
        'Measure_Method_Label
        '
        Me.Measure_Method_Label.BackColor = System.Drawing.Color.Transparent
        Me.Measure_Method_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Measure_Method_Label.Location = New System.Drawing.Point(123, 361)
        Me.Measure_Method_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Measure_Method_Label.Name = "Measure_Method_Label"
        Me.Measure_Method_Label.Size = New System.Drawing.Size(116, 39)
        Me.Measure_Method_Label.TabIndex = 202
        Me.Measure_Method_Label.Text = "MEASURE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "METHOD"
        Me.Measure_Method_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Measure_Method_CheckBox
        '
        Me.Measure_Method_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Measure_Method_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Measure_Method_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Measure_Method_CheckBox.Location = New System.Drawing.Point(132, 400)
        Me.Measure_Method_CheckBox.Name = "Measure_Method_CheckBox"
        Me.Measure_Method_CheckBox.Size = New System.Drawing.Size(95, 32)
        Me.Measure_Method_CheckBox.TabIndex = 201
        Me.Measure_Method_CheckBox.Text = "ALTERNATE"
        Me.Measure_Method_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Measure_Method_CheckBox.UseVisualStyleBackColor = False
        '
        'Charger_Disable_Label
        '
        Me.Charger_Disable_Label.BackColor = System.Drawing.Color.Transparent
        Me.Charger_Disable_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Charger_Disable_Label.Location = New System.Drawing.Point(135, 171)
        Me.Charger_Disable_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Charger_Disable_Label.Name = "Charger_Disable_Label"
        Me.Charger_Disable_Label.Size = New System.Drawing.Size(116, 19)
        Me.Charger_Disable_Label.TabIndex = 200
        Me.Charger_Disable_Label.Text = "CHARGER"
        Me.Charger_Disable_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Charger_Disable_CheckBox
        '
        Me.Charger_Disable_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Charger_Disable_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Charger_Disable_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Charger_Disable_CheckBox.Location = New System.Drawing.Point(144, 190)
        Me.Charger_Disable_CheckBox.Name = "Charger_Disable_CheckBox"
        Me.Charger_Disable_CheckBox.Size = New System.Drawing.Size(95, 32)
        Me.Charger_Disable_CheckBox.TabIndex = 199
        Me.Charger_Disable_CheckBox.Text = "ENABLED"
        Me.Charger_Disable_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Charger_Disable_CheckBox.UseVisualStyleBackColor = False
        '
        'Boost_Disable_Label
        '
        Me.Boost_Disable_Label.BackColor = System.Drawing.Color.Transparent
        Me.Boost_Disable_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boost_Disable_Label.Location = New System.Drawing.Point(135, 105)
        Me.Boost_Disable_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Boost_Disable_Label.Name = "Boost_Disable_Label"
        Me.Boost_Disable_Label.Size = New System.Drawing.Size(116, 19)
        Me.Boost_Disable_Label.TabIndex = 198
        Me.Boost_Disable_Label.Text = "BOOST"
        Me.Boost_Disable_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Boost_Disable_CheckBox
        '
        Me.Boost_Disable_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Boost_Disable_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Boost_Disable_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boost_Disable_CheckBox.Location = New System.Drawing.Point(144, 124)
        Me.Boost_Disable_CheckBox.Name = "Boost_Disable_CheckBox"
        Me.Boost_Disable_CheckBox.Size = New System.Drawing.Size(95, 32)
        Me.Boost_Disable_CheckBox.TabIndex = 197
        Me.Boost_Disable_CheckBox.Text = "ENABLED"
        Me.Boost_Disable_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Boost_Disable_CheckBox.UseVisualStyleBackColor = False
        '
        'Shunt_Disable_Label
        '
        Me.Shunt_Disable_Label.BackColor = System.Drawing.Color.Transparent
        Me.Shunt_Disable_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shunt_Disable_Label.Location = New System.Drawing.Point(116, 22)
        Me.Shunt_Disable_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Shunt_Disable_Label.Name = "Shunt_Disable_Label"
        Me.Shunt_Disable_Label.Size = New System.Drawing.Size(148, 41)
        Me.Shunt_Disable_Label.TabIndex = 196
        Me.Shunt_Disable_Label.Text = "SHUNT"
        Me.Shunt_Disable_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Shunt_Disable_CheckBox
        '
        Me.Shunt_Disable_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Shunt_Disable_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Shunt_Disable_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shunt_Disable_CheckBox.Location = New System.Drawing.Point(144, 63)
        Me.Shunt_Disable_CheckBox.Name = "Shunt_Disable_CheckBox"
        Me.Shunt_Disable_CheckBox.Size = New System.Drawing.Size(95, 32)
        Me.Shunt_Disable_CheckBox.TabIndex = 195
        Me.Shunt_Disable_CheckBox.Text = "ENABLED"
        Me.Shunt_Disable_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Shunt_Disable_CheckBox.UseVisualStyleBackColor = False
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(5, 104)
        Me.Label181.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(116, 19)
        Me.Label181.TabIndex = 194
        Me.Label181.Text = "CAP SCALE"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckCAPScale
        '
        Me.CheckCAPScale.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCAPScale.BackColor = System.Drawing.Color.PaleGreen
        Me.CheckCAPScale.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCAPScale.Location = New System.Drawing.Point(18, 123)
        Me.CheckCAPScale.Name = "CheckCAPScale"
        Me.CheckCAPScale.Size = New System.Drawing.Size(87, 32)
        Me.CheckCAPScale.TabIndex = 193
        Me.CheckCAPScale.Text = "LARGE"
    End Sub

End Class
