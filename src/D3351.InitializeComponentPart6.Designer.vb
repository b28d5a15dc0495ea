Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'CheckCAPScale
        '
        Me.CheckCAPScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCAPScale.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(5, 22)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(116, 41)
        Me.Label36.TabIndex = 192
        Me.Label36.Text = "Stop CAP Measurement"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckCAPStop
        '
        Me.CheckCAPStop.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCAPStop.BackColor = System.Drawing.Color.PaleGreen
        Me.CheckCAPStop.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCAPStop.Location = New System.Drawing.Point(34, 64)
        Me.CheckCAPStop.Name = "CheckCAPStop"
        Me.CheckCAPStop.Size = New System.Drawing.Size(59, 32)
        Me.CheckCAPStop.TabIndex = 191
        Me.CheckCAPStop.Text = "LO"
        Me.CheckCAPStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCAPStop.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 164)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(116, 40)
        Me.Label35.TabIndex = 190
        Me.Label35.Text = "GPI BUFFER ENABLE"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckGPIEn
        '
        Me.CheckGPIEn.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckGPIEn.BackColor = System.Drawing.Color.LightCoral
        Me.CheckGPIEn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckGPIEn.Location = New System.Drawing.Point(34, 206)
        Me.CheckGPIEn.Name = "CheckGPIEn"
        Me.CheckGPIEn.Size = New System.Drawing.Size(59, 32)
        Me.CheckGPIEn.TabIndex = 189
        Me.CheckGPIEn.Text = "OFF"
        Me.CheckGPIEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckGPIEn.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(41, 278)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(44, 17)
        Me.Label18.TabIndex = 172
        Me.Label18.Text = "Write"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(41, 328)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(44, 17)
        Me.Label38.TabIndex = 170
        Me.Label38.Text = "Read"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Sys_Status_GroupBox
        '
        Me.Sys_Status_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Sys_Status_GroupBox.Controls.Add(Me.Label37)
        Me.Sys_Status_GroupBox.Controls.Add(Me.LabelCAPPG)
        Me.Sys_Status_GroupBox.Controls.Add(Me.chrg_status_vingd_Label)
        Me.Sys_Status_GroupBox.Controls.Add(Me.LabelBuckOn)
        Me.Sys_Status_GroupBox.Controls.Add(Me.chrg_status_chrg_ci_Label)
        Me.Sys_Status_GroupBox.Controls.Add(Me.LabelBoostOn)
        Me.Sys_Status_GroupBox.Controls.Add(Me.chrg_status_buck_en_Label)
        Me.Sys_Status_GroupBox.Controls.Add(Me.LabelCV)
        Me.Sys_Status_GroupBox.Controls.Add(Me.chrg_status_boost_en_Label)
        Me.Sys_Status_GroupBox.Controls.Add(Me.ChrgStatRead)
        Me.Sys_Status_GroupBox.Controls.Add(Me.Label7)
        Me.Sys_Status_GroupBox.Controls.Add(Me.LabelInputIlim)
        Me.Sys_Status_GroupBox.Controls.Add(Me.LabelUVLO)
        Me.Sys_Status_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sys_Status_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Sys_Status_GroupBox.Location = New System.Drawing.Point(70, 24)
        Me.Sys_Status_GroupBox.Name = "Sys_Status_GroupBox"
        Me.Sys_Status_GroupBox.Size = New System.Drawing.Size(124, 408)
        Me.Sys_Status_GroupBox.TabIndex = 207
        Me.Sys_Status_GroupBox.TabStop = False
        Me.Sys_Status_GroupBox.Text = "System Status"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(25, 21)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 18)
        Me.Label37.TabIndex = 191
        Me.Label37.Text = "STATUS (Bit)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelCAPPG
        '
        Me.LabelCAPPG.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPPG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPPG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPPG.Location = New System.Drawing.Point(5, 150)
        Me.LabelCAPPG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPPG.Name = "LabelCAPPG"
        Me.LabelCAPPG.Size = New System.Drawing.Size(115, 27)
        Me.LabelCAPPG.TabIndex = 190
        Me.LabelCAPPG.Text = "CAP PGood (0)"
        Me.LabelCAPPG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chrg_status_vingd_Label
        '
        Me.chrg_status_vingd_Label.BackColor = System.Drawing.Color.Transparent
        Me.chrg_status_vingd_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.chrg_status_vingd_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chrg_status_vingd_Label.Location = New System.Drawing.Point(5, 42)
        Me.chrg_status_vingd_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chrg_status_vingd_Label.Name = "chrg_status_vingd_Label"
        Me.chrg_status_vingd_Label.Size = New System.Drawing.Size(115, 27)
        Me.chrg_status_vingd_Label.TabIndex = 178
        Me.chrg_status_vingd_Label.Text = "Vin Not Good (0)"
        Me.chrg_status_vingd_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBuckOn
        '
        Me.LabelBuckOn.BackColor = System.Drawing.Color.Transparent
        Me.LabelBuckOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBuckOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBuckOn.Location = New System.Drawing.Point(5, 285)
        Me.LabelBuckOn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBuckOn.Name = "LabelBuckOn"
        Me.LabelBuckOn.Size = New System.Drawing.Size(115, 27)
        Me.LabelBuckOn.TabIndex = 189
        Me.LabelBuckOn.Text = "Buck (0)"
        Me.LabelBuckOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chrg_status_chrg_ci_Label
        '
        Me.chrg_status_chrg_ci_Label.BackColor = System.Drawing.Color.Transparent
        Me.chrg_status_chrg_ci_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.chrg_status_chrg_ci_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chrg_status_chrg_ci_Label.Location = New System.Drawing.Point(5, 69)
        Me.chrg_status_chrg_ci_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chrg_status_chrg_ci_Label.Name = "chrg_status_chrg_ci_Label"
        Me.chrg_status_chrg_ci_Label.Size = New System.Drawing.Size(115, 27)
        Me.chrg_status_chrg_ci_Label.TabIndex = 179
        Me.chrg_status_chrg_ci_Label.Text = "CI Mode (0)"
        Me.chrg_status_chrg_ci_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoostOn
        '
        Me.LabelBoostOn.BackColor = System.Drawing.Color.Transparent
        Me.LabelBoostOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBoostOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBoostOn.Location = New System.Drawing.Point(5, 258)
        Me.LabelBoostOn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBoostOn.Name = "LabelBoostOn"
        Me.LabelBoostOn.Size = New System.Drawing.Size(115, 27)
        Me.LabelBoostOn.TabIndex = 188
        Me.LabelBoostOn.Text = "Boost (0)"
        Me.LabelBoostOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chrg_status_buck_en_Label
        '
        Me.chrg_status_buck_en_Label.BackColor = System.Drawing.Color.Transparent
        Me.chrg_status_buck_en_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.chrg_status_buck_en_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chrg_status_buck_en_Label.Location = New System.Drawing.Point(5, 96)
        Me.chrg_status_buck_en_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chrg_status_buck_en_Label.Name = "chrg_status_buck_en_Label"
        Me.chrg_status_buck_en_Label.Size = New System.Drawing.Size(115, 27)
        Me.chrg_status_buck_en_Label.TabIndex = 180
        Me.chrg_status_buck_en_Label.Text = "Buck Disabled (0)"
        Me.chrg_status_buck_en_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCV
        '
        Me.LabelCV.BackColor = System.Drawing.Color.Transparent
        Me.LabelCV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCV.Location = New System.Drawing.Point(5, 231)
        Me.LabelCV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCV.Name = "LabelCV"
        Me.LabelCV.Size = New System.Drawing.Size(115, 27)
        Me.LabelCV.TabIndex = 187
        Me.LabelCV.Text = "CV Mode (0)"
        Me.LabelCV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chrg_status_boost_en_Label
        '
        Me.chrg_status_boost_en_Label.BackColor = System.Drawing.Color.Transparent
        Me.chrg_status_boost_en_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.chrg_status_boost_en_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chrg_status_boost_en_Label.Location = New System.Drawing.Point(5, 123)
        Me.chrg_status_boost_en_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chrg_status_boost_en_Label.Name = "chrg_status_boost_en_Label"
        Me.chrg_status_boost_en_Label.Size = New System.Drawing.Size(115, 27)
        Me.chrg_status_boost_en_Label.TabIndex = 181
        Me.chrg_status_boost_en_Label.Text = "Boost Disabled (0)"
        Me.chrg_status_boost_en_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(40, 341)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(44, 17)
        Me.Label7.TabIndex = 186
        Me.Label7.Text = "Read"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelInputIlim
        '
        Me.LabelInputIlim.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputIlim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelInputIlim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputIlim.Location = New System.Drawing.Point(5, 177)
        Me.LabelInputIlim.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelInputIlim.Name = "LabelInputIlim"
        Me.LabelInputIlim.Size = New System.Drawing.Size(115, 27)
        Me.LabelInputIlim.TabIndex = 183
        Me.LabelInputIlim.Text = "Input CL (0)"
        Me.LabelInputIlim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUVLO
        '
        Me.LabelUVLO.BackColor = System.Drawing.Color.Transparent
        Me.LabelUVLO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUVLO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUVLO.Location = New System.Drawing.Point(5, 204)
        Me.LabelUVLO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUVLO.Name = "LabelUVLO"
        Me.LabelUVLO.Size = New System.Drawing.Size(115, 27)
        Me.LabelUVLO.TabIndex = 184
        Me.LabelUVLO.Text = "UVLO (0)"
        Me.LabelUVLO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_superTabItem
        '
        Me.Control_superTabItem.AttachedControl = Me.superTabControlPanel4
        Me.Control_superTabItem.AutoCollapseOnClick = False
        Me.Control_superTabItem.CloseButtonVisible = False
        Me.Control_superTabItem.GlobalItem = False
        Me.Control_superTabItem.Name = "Control_superTabItem"
        Me.Control_superTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Silver
        Me.Control_superTabItem.Text = "Charger/Control"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdBRestore)
        Me.SuperTabControlPanel2.Controls.Add(Me.Min_Voltage_GroupBox)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdBApply)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdBCancel)
        Me.SuperTabControlPanel2.Controls.Add(Me.ADC_Delays_GroupBox)
        Me.SuperTabControlPanel2.Controls.Add(Me.ADC_Enable_GroupBox)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 22)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(653, 645)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.ADCEnable_SuperTabItem
        '
        'cmdBRestore
        '
        Me.cmdBRestore.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBRestore.Location = New System.Drawing.Point(348, 612)
        Me.cmdBRestore.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdBRestore.Name = "cmdBRestore"
        Me.cmdBRestore.Size = New System.Drawing.Size(136, 26)
        Me.cmdBRestore.TabIndex = 502
        Me.cmdBRestore.Text = "Restore Defaults"
        Me.cmdBRestore.UseVisualStyleBackColor = False
        '
        'Min_Voltage_GroupBox
        '
        Me.Min_Voltage_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vout_Read_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vout_TextBox)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vout_Write_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Cap_TextBox)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vout_Write_TextBox)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Cap_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vout_Read_TextBox)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Units_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vcap_Read_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vout_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vcap_Write_Label)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vcap_Write_TextBox)
        Me.Min_Voltage_GroupBox.Controls.Add(Me.Min_Voltage_Vcap_Read_TextBox)
        Me.Min_Voltage_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Min_Voltage_GroupBox.Location = New System.Drawing.Point(354, 222)
        Me.Min_Voltage_GroupBox.Name = "Min_Voltage_GroupBox"
        Me.Min_Voltage_GroupBox.Size = New System.Drawing.Size(226, 197)
        Me.Min_Voltage_GroupBox.TabIndex = 547
        Me.Min_Voltage_GroupBox.TabStop = False
        Me.Min_Voltage_GroupBox.Text = "MIN VOLTAGES"
        '
        'Min_Voltage_Vout_Read_Label
        '
        Me.Min_Voltage_Vout_Read_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Vout_Read_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Min_Voltage_Vout_Read_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vout_Read_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Min_Voltage_Vout_Read_Label.Location = New System.Drawing.Point(84, 141)
        Me.Min_Voltage_Vout_Read_Label.Name = "Min_Voltage_Vout_Read_Label"
        Me.Min_Voltage_Vout_Read_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vout_Read_Label.Size = New System.Drawing.Size(46, 17)
        Me.Min_Voltage_Vout_Read_Label.TabIndex = 555
        Me.Min_Voltage_Vout_Read_Label.Text = "Read"
        Me.Min_Voltage_Vout_Read_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Min_Voltage_Vout_TextBox
        '
        Me.Min_Voltage_Vout_TextBox.AcceptsReturn = True
        Me.Min_Voltage_Vout_TextBox.BackColor = System.Drawing.Color.White
        Me.Min_Voltage_Vout_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Min_Voltage_Vout_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vout_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Min_Voltage_Vout_TextBox.Location = New System.Drawing.Point(79, 57)
        Me.Min_Voltage_Vout_TextBox.MaxLength = 0
        Me.Min_Voltage_Vout_TextBox.Name = "Min_Voltage_Vout_TextBox"
        Me.Min_Voltage_Vout_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vout_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Min_Voltage_Vout_TextBox.TabIndex = 547
        Me.Min_Voltage_Vout_TextBox.TabStop = False
        Me.Min_Voltage_Vout_TextBox.Text = "0.0000"
        Me.Min_Voltage_Vout_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Min_Voltage_Vout_Write_Label
        '
        Me.Min_Voltage_Vout_Write_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Vout_Write_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Min_Voltage_Vout_Write_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vout_Write_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Min_Voltage_Vout_Write_Label.Location = New System.Drawing.Point(84, 87)
        Me.Min_Voltage_Vout_Write_Label.Name = "Min_Voltage_Vout_Write_Label"
        Me.Min_Voltage_Vout_Write_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vout_Write_Label.Size = New System.Drawing.Size(46, 18)
        Me.Min_Voltage_Vout_Write_Label.TabIndex = 556
        Me.Min_Voltage_Vout_Write_Label.Text = "Write"
        Me.Min_Voltage_Vout_Write_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Min_Voltage_Cap_TextBox
        '
        Me.Min_Voltage_Cap_TextBox.AcceptsReturn = True
        Me.Min_Voltage_Cap_TextBox.BackColor = System.Drawing.Color.White
        Me.Min_Voltage_Cap_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Min_Voltage_Cap_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Cap_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Min_Voltage_Cap_TextBox.Location = New System.Drawing.Point(15, 57)
        Me.Min_Voltage_Cap_TextBox.MaxLength = 0
        Me.Min_Voltage_Cap_TextBox.Name = "Min_Voltage_Cap_TextBox"
        Me.Min_Voltage_Cap_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Cap_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Min_Voltage_Cap_TextBox.TabIndex = 501
        Me.Min_Voltage_Cap_TextBox.TabStop = False
        Me.Min_Voltage_Cap_TextBox.Text = "0.0000"
        Me.Min_Voltage_Cap_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Min_Voltage_Vout_Write_TextBox
        '
        Me.Min_Voltage_Vout_Write_TextBox.AcceptsReturn = True
        Me.Min_Voltage_Vout_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Min_Voltage_Vout_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Min_Voltage_Vout_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vout_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Min_Voltage_Vout_Write_TextBox.Location = New System.Drawing.Point(82, 108)
        Me.Min_Voltage_Vout_Write_TextBox.MaxLength = 0
        Me.Min_Voltage_Vout_Write_TextBox.Name = "Min_Voltage_Vout_Write_TextBox"
        Me.Min_Voltage_Vout_Write_TextBox.ReadOnly = True
        Me.Min_Voltage_Vout_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vout_Write_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.Min_Voltage_Vout_Write_TextBox.TabIndex = 553
        Me.Min_Voltage_Vout_Write_TextBox.TabStop = False
        Me.Min_Voltage_Vout_Write_TextBox.Text = "0000"
        Me.Min_Voltage_Vout_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Min_Voltage_Cap_Label
        '
        Me.Min_Voltage_Cap_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Cap_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Min_Voltage_Cap_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Cap_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Min_Voltage_Cap_Label.Location = New System.Drawing.Point(8, 6)
        Me.Min_Voltage_Cap_Label.Name = "Min_Voltage_Cap_Label"
        Me.Min_Voltage_Cap_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Cap_Label.Size = New System.Drawing.Size(68, 49)
        Me.Min_Voltage_Cap_Label.TabIndex = 498
        Me.Min_Voltage_Cap_Label.Text = "Min Cap" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Boost"
        Me.Min_Voltage_Cap_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Min_Voltage_Vout_Read_TextBox
        '
        Me.Min_Voltage_Vout_Read_TextBox.AcceptsReturn = True
        Me.Min_Voltage_Vout_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Min_Voltage_Vout_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Min_Voltage_Vout_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vout_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Min_Voltage_Vout_Read_TextBox.Location = New System.Drawing.Point(82, 162)
        Me.Min_Voltage_Vout_Read_TextBox.MaxLength = 0
        Me.Min_Voltage_Vout_Read_TextBox.Name = "Min_Voltage_Vout_Read_TextBox"
        Me.Min_Voltage_Vout_Read_TextBox.ReadOnly = True
        Me.Min_Voltage_Vout_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vout_Read_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.Min_Voltage_Vout_Read_TextBox.TabIndex = 554
        Me.Min_Voltage_Vout_Read_TextBox.TabStop = False
        Me.Min_Voltage_Vout_Read_TextBox.Text = "0000"
        Me.Min_Voltage_Vout_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Min_Voltage_Units_Label
        '
        Me.Min_Voltage_Units_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Units_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Units_Label.Location = New System.Drawing.Point(140, 62)
        Me.Min_Voltage_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Min_Voltage_Units_Label.Name = "Min_Voltage_Units_Label"
        Me.Min_Voltage_Units_Label.Size = New System.Drawing.Size(85, 18)
        Me.Min_Voltage_Units_Label.TabIndex = 540
        Me.Min_Voltage_Units_Label.Text = "volts"
        Me.Min_Voltage_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Min_Voltage_Vcap_Read_Label
        '
        Me.Min_Voltage_Vcap_Read_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Vcap_Read_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Min_Voltage_Vcap_Read_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vcap_Read_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Min_Voltage_Vcap_Read_Label.Location = New System.Drawing.Point(20, 141)
        Me.Min_Voltage_Vcap_Read_Label.Name = "Min_Voltage_Vcap_Read_Label"
        Me.Min_Voltage_Vcap_Read_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vcap_Read_Label.Size = New System.Drawing.Size(46, 17)
        Me.Min_Voltage_Vcap_Read_Label.TabIndex = 551
        Me.Min_Voltage_Vcap_Read_Label.Text = "Read"
        Me.Min_Voltage_Vcap_Read_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Min_Voltage_Vout_Label
        '
        Me.Min_Voltage_Vout_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Vout_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Min_Voltage_Vout_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vout_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Min_Voltage_Vout_Label.Location = New System.Drawing.Point(65, 6)
        Me.Min_Voltage_Vout_Label.Name = "Min_Voltage_Vout_Label"
        Me.Min_Voltage_Vout_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vout_Label.Size = New System.Drawing.Size(88, 49)
        Me.Min_Voltage_Vout_Label.TabIndex = 537
        Me.Min_Voltage_Vout_Label.Text = "Min Vout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HS Disable"
        Me.Min_Voltage_Vout_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Min_Voltage_Vcap_Write_Label
        '
        Me.Min_Voltage_Vcap_Write_Label.BackColor = System.Drawing.Color.Transparent
        Me.Min_Voltage_Vcap_Write_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Min_Voltage_Vcap_Write_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vcap_Write_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Min_Voltage_Vcap_Write_Label.Location = New System.Drawing.Point(20, 87)
        Me.Min_Voltage_Vcap_Write_Label.Name = "Min_Voltage_Vcap_Write_Label"
        Me.Min_Voltage_Vcap_Write_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vcap_Write_Label.Size = New System.Drawing.Size(46, 18)
        Me.Min_Voltage_Vcap_Write_Label.TabIndex = 552
        Me.Min_Voltage_Vcap_Write_Label.Text = "Write"
        Me.Min_Voltage_Vcap_Write_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Min_Voltage_Vcap_Write_TextBox
        '
        Me.Min_Voltage_Vcap_Write_TextBox.AcceptsReturn = True
        Me.Min_Voltage_Vcap_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Min_Voltage_Vcap_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Min_Voltage_Vcap_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vcap_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Min_Voltage_Vcap_Write_TextBox.Location = New System.Drawing.Point(18, 108)
        Me.Min_Voltage_Vcap_Write_TextBox.MaxLength = 0
        Me.Min_Voltage_Vcap_Write_TextBox.Name = "Min_Voltage_Vcap_Write_TextBox"
        Me.Min_Voltage_Vcap_Write_TextBox.ReadOnly = True
        Me.Min_Voltage_Vcap_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vcap_Write_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.Min_Voltage_Vcap_Write_TextBox.TabIndex = 549
        Me.Min_Voltage_Vcap_Write_TextBox.TabStop = False
        Me.Min_Voltage_Vcap_Write_TextBox.Text = "0000"
        Me.Min_Voltage_Vcap_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Min_Voltage_Vcap_Read_TextBox
        '
        Me.Min_Voltage_Vcap_Read_TextBox.AcceptsReturn = True
        Me.Min_Voltage_Vcap_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Min_Voltage_Vcap_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Min_Voltage_Vcap_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_Voltage_Vcap_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Min_Voltage_Vcap_Read_TextBox.Location = New System.Drawing.Point(18, 162)
        Me.Min_Voltage_Vcap_Read_TextBox.MaxLength = 0
        Me.Min_Voltage_Vcap_Read_TextBox.Name = "Min_Voltage_Vcap_Read_TextBox"
        Me.Min_Voltage_Vcap_Read_TextBox.ReadOnly = True
        Me.Min_Voltage_Vcap_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Min_Voltage_Vcap_Read_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.Min_Voltage_Vcap_Read_TextBox.TabIndex = 550
        Me.Min_Voltage_Vcap_Read_TextBox.TabStop = False
        Me.Min_Voltage_Vcap_Read_TextBox.Text = "0000"
        Me.Min_Voltage_Vcap_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdBApply
        '
        Me.cmdBApply.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBApply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBApply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBApply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBApply.Location = New System.Drawing.Point(169, 612)
        Me.cmdBApply.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdBApply.Name = "cmdBApply"
        Me.cmdBApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBApply.Size = New System.Drawing.Size(74, 26)
        Me.cmdBApply.TabIndex = 501
        Me.cmdBApply.Text = "Apply"
        Me.cmdBApply.UseVisualStyleBackColor = False
        '
        'cmdBCancel
        '
        Me.cmdBCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdBCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBCancel.Location = New System.Drawing.Point(259, 612)
        Me.cmdBCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdBCancel.Name = "cmdBCancel"
        Me.cmdBCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBCancel.Size = New System.Drawing.Size(74, 26)
        Me.cmdBCancel.TabIndex = 500
        Me.cmdBCancel.Text = "Cancel"
        Me.cmdBCancel.UseVisualStyleBackColor = False
        '
        'ADC_Delays_GroupBox
        '
        Me.ADC_Delays_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ADC_Delays_GroupBox.Controls.Add(Me.Label344)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.Adc_Wait_Backup_TextBox)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.Label345)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.Adc_Delay_Vin_TextBox)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.adc_delay_backup_Write_TextBox)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.ADC_Enab_Charging_Label)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.adc_delay_backup_Read_TextBox)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.ADC_Delay_Units_Label)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.Label346)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.ADC_Enab_Backup_Label)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.Label347)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.adc_delay_vin_Write_TextBox)
        Me.ADC_Delays_GroupBox.Controls.Add(Me.adc_delay_vin_Read_TextBox)
        Me.ADC_Delays_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Delays_GroupBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADC_Delays_GroupBox.Location = New System.Drawing.Point(355, 15)
        Me.ADC_Delays_GroupBox.Name = "ADC_Delays_GroupBox"
        Me.ADC_Delays_GroupBox.Size = New System.Drawing.Size(226, 194)
        Me.ADC_Delays_GroupBox.TabIndex = 546
        Me.ADC_Delays_GroupBox.TabStop = False
        Me.ADC_Delays_GroupBox.Text = "DELAYS"
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label344.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label344.Location = New System.Drawing.Point(84, 132)
        Me.Label344.Name = "Label344"
        Me.Label344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label344.Size = New System.Drawing.Size(46, 17)
        Me.Label344.TabIndex = 555
        Me.Label344.Text = "Read"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Adc_Wait_Backup_TextBox
        '
        Me.Adc_Wait_Backup_TextBox.AcceptsReturn = True
        Me.Adc_Wait_Backup_TextBox.BackColor = System.Drawing.Color.White
        Me.Adc_Wait_Backup_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Adc_Wait_Backup_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adc_Wait_Backup_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Adc_Wait_Backup_TextBox.Location = New System.Drawing.Point(79, 48)
        Me.Adc_Wait_Backup_TextBox.MaxLength = 0
        Me.Adc_Wait_Backup_TextBox.Name = "Adc_Wait_Backup_TextBox"
        Me.Adc_Wait_Backup_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Adc_Wait_Backup_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Adc_Wait_Backup_TextBox.TabIndex = 547
        Me.Adc_Wait_Backup_TextBox.TabStop = False
        Me.Adc_Wait_Backup_TextBox.Text = "0.0000"
        Me.Adc_Wait_Backup_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.Transparent
        Me.Label345.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label345.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label345.Location = New System.Drawing.Point(84, 78)
        Me.Label345.Name = "Label345"
        Me.Label345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label345.Size = New System.Drawing.Size(46, 18)
        Me.Label345.TabIndex = 556
        Me.Label345.Text = "Write"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Adc_Delay_Vin_TextBox
        '
        Me.Adc_Delay_Vin_TextBox.AcceptsReturn = True
        Me.Adc_Delay_Vin_TextBox.BackColor = System.Drawing.Color.White
        Me.Adc_Delay_Vin_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Adc_Delay_Vin_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adc_Delay_Vin_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Adc_Delay_Vin_TextBox.Location = New System.Drawing.Point(15, 48)
        Me.Adc_Delay_Vin_TextBox.MaxLength = 0
        Me.Adc_Delay_Vin_TextBox.Name = "Adc_Delay_Vin_TextBox"
        Me.Adc_Delay_Vin_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Adc_Delay_Vin_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Adc_Delay_Vin_TextBox.TabIndex = 501
        Me.Adc_Delay_Vin_TextBox.TabStop = False
        Me.Adc_Delay_Vin_TextBox.Text = "0.0000"
        Me.Adc_Delay_Vin_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'adc_delay_backup_Write_TextBox
        '
        Me.adc_delay_backup_Write_TextBox.AcceptsReturn = True
        Me.adc_delay_backup_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.adc_delay_backup_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.adc_delay_backup_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adc_delay_backup_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.adc_delay_backup_Write_TextBox.Location = New System.Drawing.Point(82, 99)
        Me.adc_delay_backup_Write_TextBox.MaxLength = 0
        Me.adc_delay_backup_Write_TextBox.Name = "adc_delay_backup_Write_TextBox"
        Me.adc_delay_backup_Write_TextBox.ReadOnly = True
        Me.adc_delay_backup_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adc_delay_backup_Write_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.adc_delay_backup_Write_TextBox.TabIndex = 553
        Me.adc_delay_backup_Write_TextBox.TabStop = False
        Me.adc_delay_backup_Write_TextBox.Text = "0000"
        Me.adc_delay_backup_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADC_Enab_Charging_Label
        '
        Me.ADC_Enab_Charging_Label.BackColor = System.Drawing.Color.Transparent
        Me.ADC_Enab_Charging_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.ADC_Enab_Charging_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enab_Charging_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ADC_Enab_Charging_Label.Location = New System.Drawing.Point(11, 19)
        Me.ADC_Enab_Charging_Label.Name = "ADC_Enab_Charging_Label"
        Me.ADC_Enab_Charging_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADC_Enab_Charging_Label.Size = New System.Drawing.Size(58, 20)
        Me.ADC_Enab_Charging_Label.TabIndex = 498
        Me.ADC_Enab_Charging_Label.Text = "Charging"
        Me.ADC_Enab_Charging_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'adc_delay_backup_Read_TextBox
        '
        Me.adc_delay_backup_Read_TextBox.AcceptsReturn = True
        Me.adc_delay_backup_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.adc_delay_backup_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.adc_delay_backup_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adc_delay_backup_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.adc_delay_backup_Read_TextBox.Location = New System.Drawing.Point(82, 153)
        Me.adc_delay_backup_Read_TextBox.MaxLength = 0
        Me.adc_delay_backup_Read_TextBox.Name = "adc_delay_backup_Read_TextBox"
        Me.adc_delay_backup_Read_TextBox.ReadOnly = True
        Me.adc_delay_backup_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adc_delay_backup_Read_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.adc_delay_backup_Read_TextBox.TabIndex = 554
        Me.adc_delay_backup_Read_TextBox.TabStop = False
        Me.adc_delay_backup_Read_TextBox.Text = "0000"
        Me.adc_delay_backup_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADC_Delay_Units_Label
        '
        Me.ADC_Delay_Units_Label.BackColor = System.Drawing.Color.Transparent
        Me.ADC_Delay_Units_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Delay_Units_Label.Location = New System.Drawing.Point(140, 53)
        Me.ADC_Delay_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ADC_Delay_Units_Label.Name = "ADC_Delay_Units_Label"
        Me.ADC_Delay_Units_Label.Size = New System.Drawing.Size(85, 18)
        Me.ADC_Delay_Units_Label.TabIndex = 540
        Me.ADC_Delay_Units_Label.Text = "ms"
        Me.ADC_Delay_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label346.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label346.Location = New System.Drawing.Point(20, 132)
        Me.Label346.Name = "Label346"
        Me.Label346.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label346.Size = New System.Drawing.Size(46, 17)
        Me.Label346.TabIndex = 551
        Me.Label346.Text = "Read"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ADC_Enab_Backup_Label
        '
        Me.ADC_Enab_Backup_Label.BackColor = System.Drawing.Color.Transparent
        Me.ADC_Enab_Backup_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.ADC_Enab_Backup_Label.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADC_Enab_Backup_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ADC_Enab_Backup_Label.Location = New System.Drawing.Point(75, 19)
        Me.ADC_Enab_Backup_Label.Name = "ADC_Enab_Backup_Label"
        Me.ADC_Enab_Backup_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADC_Enab_Backup_Label.Size = New System.Drawing.Size(58, 20)
        Me.ADC_Enab_Backup_Label.TabIndex = 537
        Me.ADC_Enab_Backup_Label.Text = "Backup"
        Me.ADC_Enab_Backup_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label347.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label347.Location = New System.Drawing.Point(20, 78)
        Me.Label347.Name = "Label347"
        Me.Label347.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label347.Size = New System.Drawing.Size(46, 18)
        Me.Label347.TabIndex = 552
        Me.Label347.Text = "Write"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'adc_delay_vin_Write_TextBox
        '
        Me.adc_delay_vin_Write_TextBox.AcceptsReturn = True
        Me.adc_delay_vin_Write_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.adc_delay_vin_Write_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.adc_delay_vin_Write_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adc_delay_vin_Write_TextBox.ForeColor = System.Drawing.Color.Black
        Me.adc_delay_vin_Write_TextBox.Location = New System.Drawing.Point(18, 99)
        Me.adc_delay_vin_Write_TextBox.MaxLength = 0
        Me.adc_delay_vin_Write_TextBox.Name = "adc_delay_vin_Write_TextBox"
        Me.adc_delay_vin_Write_TextBox.ReadOnly = True
        Me.adc_delay_vin_Write_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adc_delay_vin_Write_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.adc_delay_vin_Write_TextBox.TabIndex = 549
        Me.adc_delay_vin_Write_TextBox.TabStop = False
        Me.adc_delay_vin_Write_TextBox.Text = "0000"
        Me.adc_delay_vin_Write_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'adc_delay_vin_Read_TextBox
        '
        Me.adc_delay_vin_Read_TextBox.AcceptsReturn = True
        Me.adc_delay_vin_Read_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.adc_delay_vin_Read_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.adc_delay_vin_Read_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adc_delay_vin_Read_TextBox.ForeColor = System.Drawing.Color.Black
        Me.adc_delay_vin_Read_TextBox.Location = New System.Drawing.Point(18, 153)
        Me.adc_delay_vin_Read_TextBox.MaxLength = 0
        Me.adc_delay_vin_Read_TextBox.Name = "adc_delay_vin_Read_TextBox"
        Me.adc_delay_vin_Read_TextBox.ReadOnly = True
        Me.adc_delay_vin_Read_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adc_delay_vin_Read_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.adc_delay_vin_Read_TextBox.TabIndex = 550
        Me.adc_delay_vin_Read_TextBox.TabStop = False
        Me.adc_delay_vin_Read_TextBox.Text = "0000"
        Me.adc_delay_vin_Read_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADC_Enable_GroupBox
        '
        Me.ADC_Enable_GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Label342)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Label343)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Label340)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap4_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Label341)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap4_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.ADC_Enable_Bup_Write_TextBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap3_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.ADC_Enable_Bup_Read_TextBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Ichrg_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Label277)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap3_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.DieTemp_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Ichrg_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Label306)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap2_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.ADC_Enable_Vin_Write_TextBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap2_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.ADC_Enable_Vin_Read_TextBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap1_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.DieTemp_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap1_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vin_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.GPImon_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vin_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Iin_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.GPImon_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Iin_Bup_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vin_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Ichrg_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.DieTemp_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vout_Chg_Enab_CheckBox)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.Vcap1_Enab_Label)
        Me.ADC_Enable_GroupBox.Controls.Add(Me.GPImon_Enab_Label)
    End Sub

End Class
