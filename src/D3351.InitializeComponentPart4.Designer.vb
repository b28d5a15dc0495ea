Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RupVCAPsenslabel
        '
        Me.RupVCAPsenslabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RupVCAPsenslabel.Location = New System.Drawing.Point(25, 57)
        Me.RupVCAPsenslabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RupVCAPsenslabel.Name = "RupVCAPsenslabel"
        Me.RupVCAPsenslabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVCAPsenslabel.Size = New System.Drawing.Size(137, 30)
        Me.RupVCAPsenslabel.TabIndex = 498
        Me.RupVCAPsenslabel.Text = "Error budget RTop tolerance sensitivity"
        Me.RupVCAPsenslabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LDO1RupTolLabel
        '
        Me.LDO1RupTolLabel.BackColor = System.Drawing.Color.Transparent
        Me.LDO1RupTolLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDO1RupTolLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1RupTolLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDO1RupTolLabel.Location = New System.Drawing.Point(206, 34)
        Me.LDO1RupTolLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LDO1RupTolLabel.Name = "LDO1RupTolLabel"
        Me.LDO1RupTolLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO1RupTolLabel.Size = New System.Drawing.Size(19, 18)
        Me.LDO1RupTolLabel.TabIndex = 497
        Me.LDO1RupTolLabel.Text = "%"
        Me.LDO1RupTolLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LDO1RloTolLabel
        '
        Me.LDO1RloTolLabel.BackColor = System.Drawing.Color.Transparent
        Me.LDO1RloTolLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDO1RloTolLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1RloTolLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDO1RloTolLabel.Location = New System.Drawing.Point(206, 67)
        Me.LDO1RloTolLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LDO1RloTolLabel.Name = "LDO1RloTolLabel"
        Me.LDO1RloTolLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO1RloTolLabel.Size = New System.Drawing.Size(19, 18)
        Me.LDO1RloTolLabel.TabIndex = 496
        Me.LDO1RloTolLabel.Text = "%"
        Me.LDO1RloTolLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RupVCAPsens
        '
        Me.RupVCAPsens.AcceptsReturn = True
        Me.RupVCAPsens.BackColor = System.Drawing.Color.LightGray
        Me.RupVCAPsens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVCAPsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVCAPsens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVCAPsens.Location = New System.Drawing.Point(166, 65)
        Me.RupVCAPsens.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVCAPsens.MaxLength = 0
        Me.RupVCAPsens.Name = "RupVCAPsens"
        Me.RupVCAPsens.ReadOnly = True
        Me.RupVCAPsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVCAPsens.Size = New System.Drawing.Size(35, 22)
        Me.RupVCAPsens.TabIndex = 501
        Me.RupVCAPsens.Text = "0.25"
        Me.RupVCAPsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LDO1SenSumLabel
        '
        Me.LDO1SenSumLabel.BackColor = System.Drawing.Color.Transparent
        Me.LDO1SenSumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDO1SenSumLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1SenSumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDO1SenSumLabel.Location = New System.Drawing.Point(203, 103)
        Me.LDO1SenSumLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LDO1SenSumLabel.Name = "LDO1SenSumLabel"
        Me.LDO1SenSumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDO1SenSumLabel.Size = New System.Drawing.Size(19, 18)
        Me.LDO1SenSumLabel.TabIndex = 495
        Me.LDO1SenSumLabel.Text = "%"
        Me.LDO1SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SenssumVCAP
        '
        Me.SenssumVCAP.AcceptsReturn = True
        Me.SenssumVCAP.BackColor = System.Drawing.Color.LightGray
        Me.SenssumVCAP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SenssumVCAP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenssumVCAP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SenssumVCAP.Location = New System.Drawing.Point(166, 33)
        Me.SenssumVCAP.Margin = New System.Windows.Forms.Padding(2)
        Me.SenssumVCAP.MaxLength = 0
        Me.SenssumVCAP.Name = "SenssumVCAP"
        Me.SenssumVCAP.ReadOnly = True
        Me.SenssumVCAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenssumVCAP.Size = New System.Drawing.Size(35, 22)
        Me.SenssumVCAP.TabIndex = 502
        Me.SenssumVCAP.Text = "2"
        Me.SenssumVCAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloVCAPsens
        '
        Me.RloVCAPsens.AcceptsReturn = True
        Me.RloVCAPsens.BackColor = System.Drawing.Color.LightGray
        Me.RloVCAPsens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVCAPsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVCAPsens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVCAPsens.Location = New System.Drawing.Point(166, 101)
        Me.RloVCAPsens.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVCAPsens.MaxLength = 0
        Me.RloVCAPsens.Name = "RloVCAPsens"
        Me.RloVCAPsens.ReadOnly = True
        Me.RloVCAPsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVCAPsens.Size = New System.Drawing.Size(35, 22)
        Me.RloVCAPsens.TabIndex = 503
        Me.RloVCAPsens.Text = "0.25"
        Me.RloVCAPsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LTC3351_Rev_Label
        '
        Me.LTC3351_Rev_Label.BackColor = System.Drawing.Color.Transparent
        Me.LTC3351_Rev_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.LTC3351_Rev_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTC3351_Rev_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LTC3351_Rev_Label.Location = New System.Drawing.Point(51, 369)
        Me.LTC3351_Rev_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LTC3351_Rev_Label.Name = "LTC3351_Rev_Label"
        Me.LTC3351_Rev_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTC3351_Rev_Label.Size = New System.Drawing.Size(137, 30)
        Me.LTC3351_Rev_Label.TabIndex = 507
        Me.LTC3351_Rev_Label.Text = "LTC3351 Revision:"
        Me.LTC3351_Rev_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LTC3351_Rev_TextBox
        '
        Me.LTC3351_Rev_TextBox.AcceptsReturn = True
        Me.LTC3351_Rev_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.LTC3351_Rev_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTC3351_Rev_TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTC3351_Rev_TextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTC3351_Rev_TextBox.Location = New System.Drawing.Point(192, 374)
        Me.LTC3351_Rev_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.LTC3351_Rev_TextBox.MaxLength = 0
        Me.LTC3351_Rev_TextBox.Name = "LTC3351_Rev_TextBox"
        Me.LTC3351_Rev_TextBox.ReadOnly = True
        Me.LTC3351_Rev_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTC3351_Rev_TextBox.Size = New System.Drawing.Size(80, 22)
        Me.LTC3351_Rev_TextBox.TabIndex = 506
        Me.LTC3351_Rev_TextBox.Text = "Unknown"
        Me.LTC3351_Rev_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Board_Config_Label
        '
        Me.Board_Config_Label.BackColor = System.Drawing.Color.Transparent
        Me.Board_Config_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Board_Config_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Board_Config_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Board_Config_Label.Location = New System.Drawing.Point(51, 339)
        Me.Board_Config_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Board_Config_Label.Name = "Board_Config_Label"
        Me.Board_Config_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Board_Config_Label.Size = New System.Drawing.Size(137, 30)
        Me.Board_Config_Label.TabIndex = 505
        Me.Board_Config_Label.Text = "Board Build Option:"
        Me.Board_Config_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Board_Config_TextBox
        '
        Me.Board_Config_TextBox.AcceptsReturn = True
        Me.Board_Config_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Board_Config_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Board_Config_TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Board_Config_TextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Board_Config_TextBox.Location = New System.Drawing.Point(192, 344)
        Me.Board_Config_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.Board_Config_TextBox.MaxLength = 0
        Me.Board_Config_TextBox.Name = "Board_Config_TextBox"
        Me.Board_Config_TextBox.ReadOnly = True
        Me.Board_Config_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Board_Config_TextBox.Size = New System.Drawing.Size(80, 22)
        Me.Board_Config_TextBox.TabIndex = 504
        Me.Board_Config_TextBox.Text = "Unknown"
        Me.Board_Config_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Current_and_OSC_Resistor_Settings_GroupBox
        '
        Me.Current_and_OSC_Resistor_Settings_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label198)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.ITestTotalval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label199)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label194)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.IBalval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label195)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label196)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.RBalval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label197)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label182)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.IEXTval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label183)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label184)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.REXTval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label185)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label130)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.IBoostval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label180)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label135)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.IINval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label136)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label141)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.RSNSIval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label142)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label137)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.ICHRGval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label138)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label143)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.RSNSCval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label144)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label131)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.FOSCVal)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label132)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label133)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.RTVal)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label134)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label139)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.ITSTval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label140)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.Label145)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.RITSTval)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Controls.Add(Me.RloLDO1vallabel)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current_and_OSC_Resistor_Settings_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Location = New System.Drawing.Point(16, 23)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Name = "Current_and_OSC_Resistor_Settings_GroupBox"
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Size = New System.Drawing.Size(284, 296)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.TabIndex = 494
        Me.Current_and_OSC_Resistor_Settings_GroupBox.TabStop = False
        Me.Current_and_OSC_Resistor_Settings_GroupBox.Text = "Current and OSC Resistor Settings"
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label198.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label198.Location = New System.Drawing.Point(15, 239)
        Me.Label198.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label198.Size = New System.Drawing.Size(157, 20)
        Me.Label198.TabIndex = 192
        Me.Label198.Text = "I Test Total"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ITestTotalval
        '
        Me.ITestTotalval.AcceptsReturn = True
        Me.ITestTotalval.BackColor = System.Drawing.Color.LightGray
        Me.ITestTotalval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ITestTotalval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITestTotalval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ITestTotalval.Location = New System.Drawing.Point(61, 261)
        Me.ITestTotalval.Margin = New System.Windows.Forms.Padding(2)
        Me.ITestTotalval.MaxLength = 0
        Me.ITestTotalval.Name = "ITestTotalval"
        Me.ITestTotalval.ReadOnly = True
        Me.ITestTotalval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ITestTotalval.Size = New System.Drawing.Size(50, 22)
        Me.ITestTotalval.TabIndex = 191
        Me.ITestTotalval.Text = "0"
        Me.ITestTotalval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label199.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label199.Location = New System.Drawing.Point(109, 264)
        Me.Label199.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label199.Size = New System.Drawing.Size(35, 17)
        Me.Label199.TabIndex = 190
        Me.Label199.Text = "mA"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label194.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label194.Location = New System.Drawing.Point(5, 191)
        Me.Label194.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label194.Size = New System.Drawing.Size(82, 20)
        Me.Label194.TabIndex = 189
        Me.Label194.Text = "I Balance"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IBalval
        '
        Me.IBalval.AcceptsReturn = True
        Me.IBalval.BackColor = System.Drawing.Color.LightGray
        Me.IBalval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IBalval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBalval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IBalval.Location = New System.Drawing.Point(13, 213)
        Me.IBalval.Margin = New System.Windows.Forms.Padding(2)
        Me.IBalval.MaxLength = 0
        Me.IBalval.Name = "IBalval"
        Me.IBalval.ReadOnly = True
        Me.IBalval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IBalval.Size = New System.Drawing.Size(50, 22)
        Me.IBalval.TabIndex = 188
        Me.IBalval.Text = "0"
        Me.IBalval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label195.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label195.Location = New System.Drawing.Point(61, 216)
        Me.Label195.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label195.Size = New System.Drawing.Size(35, 17)
        Me.Label195.TabIndex = 187
        Me.Label195.Text = "mA"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label196.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label196.Location = New System.Drawing.Point(4, 122)
        Me.Label196.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label196.Size = New System.Drawing.Size(87, 42)
        Me.Label196.TabIndex = 186
        Me.Label196.Text = "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RBalance"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RBalval
        '
        Me.RBalval.AcceptsReturn = True
        Me.RBalval.BackColor = System.Drawing.Color.White
        Me.RBalval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RBalval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBalval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RBalval.Location = New System.Drawing.Point(13, 166)
        Me.RBalval.Margin = New System.Windows.Forms.Padding(2)
        Me.RBalval.MaxLength = 0
        Me.RBalval.Name = "RBalval"
        Me.RBalval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBalval.Size = New System.Drawing.Size(50, 22)
        Me.RBalval.TabIndex = 185
        Me.RBalval.Text = "OPEN"
        Me.RBalval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label197.Location = New System.Drawing.Point(61, 169)
        Me.Label197.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label197.Size = New System.Drawing.Size(23, 17)
        Me.Label197.TabIndex = 184
        Me.Label197.Text = "Ω"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label182.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label182.Location = New System.Drawing.Point(97, 74)
        Me.Label182.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label182.Size = New System.Drawing.Size(60, 20)
        Me.Label182.TabIndex = 183
        Me.Label182.Text = "IEXT"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IEXTval
        '
        Me.IEXTval.AcceptsReturn = True
        Me.IEXTval.BackColor = System.Drawing.Color.LightGray
        Me.IEXTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IEXTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IEXTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IEXTval.Location = New System.Drawing.Point(101, 96)
        Me.IEXTval.Margin = New System.Windows.Forms.Padding(2)
        Me.IEXTval.MaxLength = 0
        Me.IEXTval.Name = "IEXTval"
        Me.IEXTval.ReadOnly = True
        Me.IEXTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IEXTval.Size = New System.Drawing.Size(50, 22)
        Me.IEXTval.TabIndex = 182
        Me.IEXTval.Text = "0"
        Me.IEXTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label183.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Location = New System.Drawing.Point(149, 99)
        Me.Label183.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label183.Size = New System.Drawing.Size(35, 17)
        Me.Label183.TabIndex = 181
        Me.Label183.Text = "mA"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label184.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label184.Location = New System.Drawing.Point(97, 27)
        Me.Label184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(60, 20)
        Me.Label184.TabIndex = 180
        Me.Label184.Text = "REXT"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'REXTval
        '
        Me.REXTval.AcceptsReturn = True
        Me.REXTval.BackColor = System.Drawing.Color.White
        Me.REXTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.REXTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REXTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.REXTval.Location = New System.Drawing.Point(101, 49)
        Me.REXTval.Margin = New System.Windows.Forms.Padding(2)
        Me.REXTval.MaxLength = 0
        Me.REXTval.Name = "REXTval"
        Me.REXTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.REXTval.Size = New System.Drawing.Size(50, 22)
        Me.REXTval.TabIndex = 179
        Me.REXTval.Text = "OPEN"
        Me.REXTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Location = New System.Drawing.Point(149, 52)
        Me.Label185.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(23, 17)
        Me.Label185.TabIndex = 178
        Me.Label185.Text = "Ω"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(168, 239)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(107, 20)
        Me.Label130.TabIndex = 177
        Me.Label130.Text = "IBoost Peak"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IBoostval
        '
        Me.IBoostval.AcceptsReturn = True
        Me.IBoostval.BackColor = System.Drawing.Color.LightGray
        Me.IBoostval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IBoostval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBoostval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IBoostval.Location = New System.Drawing.Point(191, 261)
        Me.IBoostval.Margin = New System.Windows.Forms.Padding(2)
        Me.IBoostval.MaxLength = 0
        Me.IBoostval.Name = "IBoostval"
        Me.IBoostval.ReadOnly = True
        Me.IBoostval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IBoostval.Size = New System.Drawing.Size(50, 22)
        Me.IBoostval.TabIndex = 176
        Me.IBoostval.Text = "0"
        Me.IBoostval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label180.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label180.Location = New System.Drawing.Point(237, 264)
        Me.Label180.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label180.Size = New System.Drawing.Size(23, 17)
        Me.Label180.TabIndex = 175
        Me.Label180.Text = "A"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(95, 190)
        Me.Label135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(70, 20)
        Me.Label135.TabIndex = 174
        Me.Label135.Text = "IIN Max"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IINval
        '
        Me.IINval.AcceptsReturn = True
        Me.IINval.BackColor = System.Drawing.Color.LightGray
        Me.IINval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IINval.Location = New System.Drawing.Point(100, 212)
        Me.IINval.Margin = New System.Windows.Forms.Padding(2)
        Me.IINval.MaxLength = 0
        Me.IINval.Name = "IINval"
        Me.IINval.ReadOnly = True
        Me.IINval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINval.Size = New System.Drawing.Size(50, 22)
        Me.IINval.TabIndex = 173
        Me.IINval.Text = "0"
        Me.IINval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(147, 215)
        Me.Label136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(23, 17)
        Me.Label136.TabIndex = 172
        Me.Label136.Text = "A"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(95, 144)
        Me.Label141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(70, 20)
        Me.Label141.TabIndex = 171
        Me.Label141.Text = "RSNSI"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RSNSIval
        '
        Me.RSNSIval.AcceptsReturn = True
        Me.RSNSIval.BackColor = System.Drawing.Color.White
        Me.RSNSIval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RSNSIval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSNSIval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RSNSIval.Location = New System.Drawing.Point(100, 166)
        Me.RSNSIval.Margin = New System.Windows.Forms.Padding(2)
        Me.RSNSIval.MaxLength = 0
        Me.RSNSIval.Name = "RSNSIval"
        Me.RSNSIval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RSNSIval.Size = New System.Drawing.Size(50, 22)
        Me.RSNSIval.TabIndex = 170
        Me.RSNSIval.Text = "12"
        Me.RSNSIval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(147, 169)
        Me.Label142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(35, 17)
        Me.Label142.TabIndex = 169
        Me.Label142.Text = "mΩ"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(178, 190)
        Me.Label137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(97, 20)
        Me.Label137.TabIndex = 168
        Me.Label137.Text = "ICHRG Max"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ICHRGval
        '
        Me.ICHRGval.AcceptsReturn = True
        Me.ICHRGval.BackColor = System.Drawing.Color.LightGray
        Me.ICHRGval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ICHRGval.Location = New System.Drawing.Point(191, 212)
        Me.ICHRGval.Margin = New System.Windows.Forms.Padding(2)
        Me.ICHRGval.MaxLength = 0
        Me.ICHRGval.Name = "ICHRGval"
        Me.ICHRGval.ReadOnly = True
        Me.ICHRGval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGval.Size = New System.Drawing.Size(50, 22)
        Me.ICHRGval.TabIndex = 167
        Me.ICHRGval.Text = "0"
        Me.ICHRGval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(237, 215)
        Me.Label138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(23, 17)
        Me.Label138.TabIndex = 166
        Me.Label138.Text = "A"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(185, 144)
        Me.Label143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(70, 20)
        Me.Label143.TabIndex = 165
        Me.Label143.Text = "RSNSC"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RSNSCval
        '
        Me.RSNSCval.AcceptsReturn = True
        Me.RSNSCval.BackColor = System.Drawing.Color.White
        Me.RSNSCval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RSNSCval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSNSCval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RSNSCval.Location = New System.Drawing.Point(191, 166)
        Me.RSNSCval.Margin = New System.Windows.Forms.Padding(2)
        Me.RSNSCval.MaxLength = 0
        Me.RSNSCval.Name = "RSNSCval"
        Me.RSNSCval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RSNSCval.Size = New System.Drawing.Size(50, 22)
        Me.RSNSCval.TabIndex = 164
        Me.RSNSCval.Text = "6"
        Me.RSNSCval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(237, 169)
        Me.Label144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(35, 17)
        Me.Label144.TabIndex = 163
        Me.Label144.Text = "mΩ"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(187, 74)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(60, 20)
        Me.Label131.TabIndex = 162
        Me.Label131.Text = "FOSC"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FOSCVal
        '
        Me.FOSCVal.AcceptsReturn = True
        Me.FOSCVal.BackColor = System.Drawing.Color.LightGray
        Me.FOSCVal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FOSCVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FOSCVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FOSCVal.Location = New System.Drawing.Point(191, 96)
        Me.FOSCVal.Margin = New System.Windows.Forms.Padding(2)
        Me.FOSCVal.MaxLength = 0
        Me.FOSCVal.Name = "FOSCVal"
        Me.FOSCVal.ReadOnly = True
        Me.FOSCVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FOSCVal.Size = New System.Drawing.Size(50, 22)
        Me.FOSCVal.TabIndex = 161
        Me.FOSCVal.Text = "0"
        Me.FOSCVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(239, 99)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(35, 17)
        Me.Label132.TabIndex = 160
        Me.Label132.Text = "KHz"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(187, 27)
        Me.Label133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(60, 20)
        Me.Label133.TabIndex = 159
        Me.Label133.Text = "RT"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RTVal
        '
        Me.RTVal.AcceptsReturn = True
        Me.RTVal.BackColor = System.Drawing.Color.White
        Me.RTVal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RTVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RTVal.Location = New System.Drawing.Point(191, 49)
        Me.RTVal.Margin = New System.Windows.Forms.Padding(2)
        Me.RTVal.MaxLength = 0
        Me.RTVal.Name = "RTVal"
        Me.RTVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTVal.Size = New System.Drawing.Size(50, 22)
        Me.RTVal.TabIndex = 158
        Me.RTVal.Text = "71.5"
        Me.RTVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(245, 52)
        Me.Label134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(23, 17)
        Me.Label134.TabIndex = 157
        Me.Label134.Text = "KΩ"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(9, 74)
        Me.Label139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(60, 20)
        Me.Label139.TabIndex = 150
        Me.Label139.Text = "ITST"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ITSTval
        '
        Me.ITSTval.AcceptsReturn = True
        Me.ITSTval.BackColor = System.Drawing.Color.LightGray
        Me.ITSTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ITSTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITSTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ITSTval.Location = New System.Drawing.Point(13, 96)
        Me.ITSTval.Margin = New System.Windows.Forms.Padding(2)
        Me.ITSTval.MaxLength = 0
        Me.ITSTval.Name = "ITSTval"
        Me.ITSTval.ReadOnly = True
        Me.ITSTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ITSTval.Size = New System.Drawing.Size(50, 22)
        Me.ITSTval.TabIndex = 149
        Me.ITSTval.Text = "0"
        Me.ITSTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label140.Location = New System.Drawing.Point(61, 99)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label140.Size = New System.Drawing.Size(35, 17)
        Me.Label140.TabIndex = 148
        Me.Label140.Text = "mA"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(9, 27)
        Me.Label145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(60, 20)
        Me.Label145.TabIndex = 147
        Me.Label145.Text = "RITST"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RITSTval
        '
        Me.RITSTval.AcceptsReturn = True
        Me.RITSTval.BackColor = System.Drawing.Color.White
        Me.RITSTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RITSTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RITSTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RITSTval.Location = New System.Drawing.Point(9, 49)
        Me.RITSTval.Margin = New System.Windows.Forms.Padding(2)
        Me.RITSTval.MaxLength = 0
        Me.RITSTval.Name = "RITSTval"
        Me.RITSTval.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
