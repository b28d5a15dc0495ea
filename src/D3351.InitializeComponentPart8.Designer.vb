Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.msk_mon_balancing_CheckBox.Text = "0"
        Me.msk_mon_balancing_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_balancing_CheckBox.UseVisualStyleBackColor = False
        '
        'LabelActive
        '
        Me.LabelActive.BackColor = System.Drawing.Color.Transparent
        Me.LabelActive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelActive.Location = New System.Drawing.Point(61, 450)
        Me.LabelActive.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelActive.Name = "LabelActive"
        Me.LabelActive.Size = New System.Drawing.Size(142, 27)
        Me.LabelActive.TabIndex = 233
        Me.LabelActive.Text = "Active Meas (0)"
        Me.LabelActive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMCAPDone
        '
        Me.CheckMCAPDone.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMCAPDone.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMCAPDone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMCAPDone.Location = New System.Drawing.Point(9, 369)
        Me.CheckMCAPDone.Name = "CheckMCAPDone"
        Me.CheckMCAPDone.Size = New System.Drawing.Size(51, 27)
        Me.CheckMCAPDone.TabIndex = 220
        Me.CheckMCAPDone.Text = "0"
        Me.CheckMCAPDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMCAPDone.UseVisualStyleBackColor = False
        '
        'msk_boost_shutdown_CheckBox
        '
        Me.msk_boost_shutdown_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_boost_shutdown_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_boost_shutdown_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_boost_shutdown_CheckBox.Location = New System.Drawing.Point(9, 288)
        Me.msk_boost_shutdown_CheckBox.Name = "msk_boost_shutdown_CheckBox"
        Me.msk_boost_shutdown_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_boost_shutdown_CheckBox.TabIndex = 234
        Me.msk_boost_shutdown_CheckBox.Text = "0"
        Me.msk_boost_shutdown_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_boost_shutdown_CheckBox.UseVisualStyleBackColor = False
        '
        'CheckMESRDone
        '
        Me.CheckMESRDone.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMESRDone.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMESRDone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMESRDone.Location = New System.Drawing.Point(9, 342)
        Me.CheckMESRDone.Name = "CheckMESRDone"
        Me.CheckMESRDone.Size = New System.Drawing.Size(51, 27)
        Me.CheckMESRDone.TabIndex = 218
        Me.CheckMESRDone.Text = "0"
        Me.CheckMESRDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMESRDone.UseVisualStyleBackColor = False
        '
        'LabelCAPDone
        '
        Me.LabelCAPDone.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPDone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPDone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPDone.Location = New System.Drawing.Point(61, 369)
        Me.LabelCAPDone.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPDone.Name = "LabelCAPDone"
        Me.LabelCAPDone.Size = New System.Drawing.Size(142, 27)
        Me.LabelCAPDone.TabIndex = 221
        Me.LabelCAPDone.Text = "CAP Done (0)"
        Me.LabelCAPDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMActive
        '
        Me.CheckMActive.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMActive.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMActive.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMActive.Location = New System.Drawing.Point(9, 450)
        Me.CheckMActive.Name = "CheckMActive"
        Me.CheckMActive.Size = New System.Drawing.Size(51, 27)
        Me.CheckMActive.TabIndex = 232
        Me.CheckMActive.Text = "0"
        Me.CheckMActive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMActive.UseVisualStyleBackColor = False
        '
        'CheckMPending
        '
        Me.CheckMPending.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMPending.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMPending.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMPending.Location = New System.Drawing.Point(9, 396)
        Me.CheckMPending.Name = "CheckMPending"
        Me.CheckMPending.Size = New System.Drawing.Size(51, 27)
        Me.CheckMPending.TabIndex = 222
        Me.CheckMPending.Text = "0"
        Me.CheckMPending.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMPending.UseVisualStyleBackColor = False
        '
        'mon_boost_shutdown_Label
        '
        Me.mon_boost_shutdown_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_boost_shutdown_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_boost_shutdown_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_boost_shutdown_Label.Location = New System.Drawing.Point(61, 288)
        Me.mon_boost_shutdown_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_boost_shutdown_Label.Name = "mon_boost_shutdown_Label"
        Me.mon_boost_shutdown_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_boost_shutdown_Label.TabIndex = 235
        Me.mon_boost_shutdown_Label.Text = "Boost Not Shutdown (0)"
        Me.mon_boost_shutdown_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPending
        '
        Me.LabelPending.BackColor = System.Drawing.Color.Transparent
        Me.LabelPending.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPending.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPending.Location = New System.Drawing.Point(61, 396)
        Me.LabelPending.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPending.Name = "LabelPending"
        Me.LabelPending.Size = New System.Drawing.Size(142, 27)
        Me.LabelPending.TabIndex = 223
        Me.LabelPending.Text = "Pending Meas (0)"
        Me.LabelPending.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mon_esr_meas_active_Label
        '
        Me.mon_esr_meas_active_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_esr_meas_active_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_esr_meas_active_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_esr_meas_active_Label.Location = New System.Drawing.Point(61, 207)
        Me.mon_esr_meas_active_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_esr_meas_active_Label.Name = "mon_esr_meas_active_Label"
        Me.mon_esr_meas_active_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_esr_meas_active_Label.TabIndex = 243
        Me.mon_esr_meas_active_Label.Text = "ESR M. Not Active (0)"
        Me.mon_esr_meas_active_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMScheduled
        '
        Me.CheckMScheduled.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMScheduled.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMScheduled.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMScheduled.Location = New System.Drawing.Point(9, 423)
        Me.CheckMScheduled.Name = "CheckMScheduled"
        Me.CheckMScheduled.Size = New System.Drawing.Size(51, 27)
        Me.CheckMScheduled.TabIndex = 230
        Me.CheckMScheduled.Text = "0"
        Me.CheckMScheduled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMScheduled.UseVisualStyleBackColor = False
        '
        'msk_mon_esr_meas_active_CheckBox
        '
        Me.msk_mon_esr_meas_active_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_esr_meas_active_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_esr_meas_active_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_esr_meas_active_CheckBox.Location = New System.Drawing.Point(9, 207)
        Me.msk_mon_esr_meas_active_CheckBox.Name = "msk_mon_esr_meas_active_CheckBox"
        Me.msk_mon_esr_meas_active_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_esr_meas_active_CheckBox.TabIndex = 242
        Me.msk_mon_esr_meas_active_CheckBox.Text = "0"
        Me.msk_mon_esr_meas_active_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_esr_meas_active_CheckBox.UseVisualStyleBackColor = False
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(11, 22)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(50, 21)
        Me.Label86.TabIndex = 208
        Me.Label86.Text = "Mask"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckMPowerReturned
        '
        Me.CheckMPowerReturned.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMPowerReturned.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMPowerReturned.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMPowerReturned.Location = New System.Drawing.Point(9, 152)
        Me.CheckMPowerReturned.Name = "CheckMPowerReturned"
        Me.CheckMPowerReturned.Size = New System.Drawing.Size(51, 27)
        Me.CheckMPowerReturned.TabIndex = 206
        Me.CheckMPowerReturned.Text = "0"
        Me.CheckMPowerReturned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMPowerReturned.UseVisualStyleBackColor = False
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(70, 22)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(90, 18)
        Me.Label87.TabIndex = 207
        Me.Label87.Text = "STATUS (Bit)"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelPowerReturned
        '
        Me.LabelPowerReturned.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerReturned.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerReturned.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerReturned.Location = New System.Drawing.Point(61, 152)
        Me.LabelPowerReturned.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPowerReturned.Name = "LabelPowerReturned"
        Me.LabelPowerReturned.Size = New System.Drawing.Size(142, 27)
        Me.LabelPowerReturned.TabIndex = 209
        Me.LabelPowerReturned.Text = "PWR RTNed (0)"
        Me.LabelPowerReturned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMPowerFailed
        '
        Me.CheckMPowerFailed.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMPowerFailed.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMPowerFailed.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMPowerFailed.Location = New System.Drawing.Point(9, 179)
        Me.CheckMPowerFailed.Name = "CheckMPowerFailed"
        Me.CheckMPowerFailed.Size = New System.Drawing.Size(51, 27)
        Me.CheckMPowerFailed.TabIndex = 210
        Me.CheckMPowerFailed.Text = "0"
        Me.CheckMPowerFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMPowerFailed.UseVisualStyleBackColor = False
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(99, 538)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(44, 17)
        Me.Label74.TabIndex = 229
        Me.Label74.Text = "Read"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelPowerFailed
        '
        Me.LabelPowerFailed.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerFailed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerFailed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerFailed.Location = New System.Drawing.Point(61, 179)
        Me.LabelPowerFailed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPowerFailed.Name = "LabelPowerFailed"
        Me.LabelPowerFailed.Size = New System.Drawing.Size(142, 27)
        Me.LabelPowerFailed.TabIndex = 211
        Me.LabelPowerFailed.Text = "Power Failed (0)"
        Me.LabelPowerFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(17, 484)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(38, 18)
        Me.Label75.TabIndex = 227
        Me.Label75.Text = "Write"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'msk_mon_shunting_CheckBox
        '
        Me.msk_mon_shunting_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_shunting_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_shunting_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_shunting_CheckBox.Location = New System.Drawing.Point(9, 99)
        Me.msk_mon_shunting_CheckBox.Name = "msk_mon_shunting_CheckBox"
        Me.msk_mon_shunting_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_shunting_CheckBox.TabIndex = 214
        Me.msk_mon_shunting_CheckBox.Text = "0"
        Me.msk_mon_shunting_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_shunting_CheckBox.UseVisualStyleBackColor = False
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(17, 538)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(38, 17)
        Me.Label76.TabIndex = 226
        Me.Label76.Text = "Read"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'mon_shunting_Label
        '
        Me.mon_shunting_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_shunting_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_shunting_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_shunting_Label.Location = New System.Drawing.Point(61, 99)
        Me.mon_shunting_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_shunting_Label.Name = "mon_shunting_Label"
        Me.mon_shunting_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_shunting_Label.TabIndex = 215
        Me.mon_shunting_Label.Text = "Not Shunting (0)"
        Me.mon_shunting_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msk_mon_meas_failed_CheckBox
        '
        Me.msk_mon_meas_failed_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.msk_mon_meas_failed_CheckBox.BackColor = System.Drawing.Color.LightCoral
        Me.msk_mon_meas_failed_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk_mon_meas_failed_CheckBox.Location = New System.Drawing.Point(9, 315)
        Me.msk_mon_meas_failed_CheckBox.Name = "msk_mon_meas_failed_CheckBox"
        Me.msk_mon_meas_failed_CheckBox.Size = New System.Drawing.Size(51, 27)
        Me.msk_mon_meas_failed_CheckBox.TabIndex = 216
        Me.msk_mon_meas_failed_CheckBox.Text = "0"
        Me.msk_mon_meas_failed_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.msk_mon_meas_failed_CheckBox.UseVisualStyleBackColor = False
        '
        'mon_meas_failed_Label
        '
        Me.mon_meas_failed_Label.BackColor = System.Drawing.Color.Transparent
        Me.mon_meas_failed_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mon_meas_failed_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mon_meas_failed_Label.Location = New System.Drawing.Point(61, 315)
        Me.mon_meas_failed_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mon_meas_failed_Label.Name = "mon_meas_failed_Label"
        Me.mon_meas_failed_Label.Size = New System.Drawing.Size(142, 27)
        Me.mon_meas_failed_Label.TabIndex = 217
        Me.mon_meas_failed_Label.Text = "Meas. Failed (0)"
        Me.mon_meas_failed_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.CheckCCAPUV)
        Me.GroupBox8.Controls.Add(Me.CheckCVCAPOV)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.LabelGPIOV)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.CheckMDTHot)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.CAlarmWrite)
        Me.GroupBox8.Controls.Add(Me.LabelDTHot)
        Me.GroupBox8.Controls.Add(Me.MAlarmWrite)
        Me.GroupBox8.Controls.Add(Me.LabelIINOC)
        Me.GroupBox8.Controls.Add(Me.MAlarmRead)
        Me.GroupBox8.Controls.Add(Me.CheckMGPMonOV)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.LabelVCAPOV)
        Me.GroupBox8.Controls.Add(Me.AlarmRead)
        Me.GroupBox8.Controls.Add(Me.CheckMVCAPUV)
        Me.GroupBox8.Controls.Add(Me.CheckCGPMonOV)
        Me.GroupBox8.Controls.Add(Me.LabelCAPUV)
        Me.GroupBox8.Controls.Add(Me.CheckCIINOC)
        Me.GroupBox8.Controls.Add(Me.LabelCAPLo)
        Me.GroupBox8.Controls.Add(Me.CheckCDTHot)
        Me.GroupBox8.Controls.Add(Me.CheckMIINOC)
        Me.GroupBox8.Controls.Add(Me.CheckCESRHi)
        Me.GroupBox8.Controls.Add(Me.CheckMVCAPOV)
        Me.GroupBox8.Controls.Add(Me.CheckCVINUV)
        Me.GroupBox8.Controls.Add(Me.CheckMGPMonUV)
        Me.GroupBox8.Controls.Add(Me.CheckMVOUTOV)
        Me.GroupBox8.Controls.Add(Me.CheckMCAPLo)
        Me.GroupBox8.Controls.Add(Me.CheckMCAPUV)
        Me.GroupBox8.Controls.Add(Me.CheckMDTCold)
        Me.GroupBox8.Controls.Add(Me.CheckCICUC)
        Me.GroupBox8.Controls.Add(Me.CheckCVOUTUV)
        Me.GroupBox8.Controls.Add(Me.LabelVINUV)
        Me.GroupBox8.Controls.Add(Me.LabelESRHi)
        Me.GroupBox8.Controls.Add(Me.LabelGPIUV)
        Me.GroupBox8.Controls.Add(Me.LabelVOUTOV)
        Me.GroupBox8.Controls.Add(Me.CheckCVCAPUV)
        Me.GroupBox8.Controls.Add(Me.LabelDTCold)
        Me.GroupBox8.Controls.Add(Me.LabelICUC)
        Me.GroupBox8.Controls.Add(Me.CheckCCapOV)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.LabelVCAPUV)
        Me.GroupBox8.Controls.Add(Me.LabelVOUTUV)
        Me.GroupBox8.Controls.Add(Me.LabelVINOV)
        Me.GroupBox8.Controls.Add(Me.CheckCGPMonUV)
        Me.GroupBox8.Controls.Add(Me.CheckMESRHi)
        Me.GroupBox8.Controls.Add(Me.CheckCVOUTOV)
        Me.GroupBox8.Controls.Add(Me.CheckMVINUV)
        Me.GroupBox8.Controls.Add(Me.CheckCVINOV)
        Me.GroupBox8.Controls.Add(Me.CheckCDTCold)
        Me.GroupBox8.Controls.Add(Me.CheckMICUC)
        Me.GroupBox8.Controls.Add(Me.LabelCAPOV)
        Me.GroupBox8.Controls.Add(Me.CheckMVINOV)
        Me.GroupBox8.Controls.Add(Me.CheckCCAPLo)
        Me.GroupBox8.Controls.Add(Me.CheckMVOUTUV)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.CheckMCAPOV)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox8.Location = New System.Drawing.Point(326, 21)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(256, 594)
        Me.GroupBox8.TabIndex = 189
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ALARMS"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 23)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 20)
        Me.Label6.TabIndex = 191
        Me.Label6.Text = "Mask"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckCCAPUV
        '
        Me.CheckCCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCCAPUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCCAPUV.Location = New System.Drawing.Point(202, 126)
        Me.CheckCCAPUV.Name = "CheckCCAPUV"
        Me.CheckCCAPUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCCAPUV.TabIndex = 248
        Me.CheckCCAPUV.Text = "0"
        Me.CheckCCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCCAPUV.UseVisualStyleBackColor = False
        '
        'CheckCVCAPOV
        '
        Me.CheckCVCAPOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVCAPOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVCAPOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVCAPOV.Location = New System.Drawing.Point(202, 314)
        Me.CheckCVCAPOV.Name = "CheckCVCAPOV"
        Me.CheckCVCAPOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCVCAPOV.TabIndex = 219
        Me.CheckCVCAPOV.Text = "0"
        Me.CheckCVCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVCAPOV.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(204, 482)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(46, 18)
        Me.Label71.TabIndex = 235
        Me.Label71.Text = "Write"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label71.Visible = False
        '
        'LabelGPIOV
        '
        Me.LabelGPIOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelGPIOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGPIOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGPIOV.Location = New System.Drawing.Point(59, 424)
        Me.LabelGPIOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelGPIOV.Name = "LabelGPIOV"
        Me.LabelGPIOV.Size = New System.Drawing.Size(142, 27)
        Me.LabelGPIOV.TabIndex = 238
        Me.LabelGPIOV.Text = "GPI OV (0)"
        Me.LabelGPIOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 536)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(46, 17)
        Me.Label21.TabIndex = 220
        Me.Label21.Text = "Read"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckMDTHot
        '
        Me.CheckMDTHot.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMDTHot.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMDTHot.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMDTHot.Location = New System.Drawing.Point(7, 206)
        Me.CheckMDTHot.Name = "CheckMDTHot"
        Me.CheckMDTHot.Size = New System.Drawing.Size(51, 27)
        Me.CheckMDTHot.TabIndex = 197
        Me.CheckMDTHot.Text = "0"
        Me.CheckMDTHot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMDTHot.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(9, 482)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(46, 18)
        Me.Label20.TabIndex = 221
        Me.Label20.Text = "Write"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelDTHot
        '
        Me.LabelDTHot.BackColor = System.Drawing.Color.Transparent
        Me.LabelDTHot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDTHot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDTHot.Location = New System.Drawing.Point(59, 206)
        Me.LabelDTHot.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDTHot.Name = "LabelDTHot"
        Me.LabelDTHot.Size = New System.Drawing.Size(142, 27)
        Me.LabelDTHot.TabIndex = 198
        Me.LabelDTHot.Text = "Die Temp Hot (0)"
        Me.LabelDTHot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelIINOC
        '
        Me.LabelIINOC.BackColor = System.Drawing.Color.Transparent
        Me.LabelIINOC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelIINOC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIINOC.Location = New System.Drawing.Point(59, 153)
        Me.LabelIINOC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelIINOC.Name = "LabelIINOC"
        Me.LabelIINOC.Size = New System.Drawing.Size(142, 27)
        Me.LabelIINOC.TabIndex = 207
        Me.LabelIINOC.Text = "Input OC (0)"
        Me.LabelIINOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMGPMonOV
        '
        Me.CheckMGPMonOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMGPMonOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMGPMonOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMGPMonOV.Location = New System.Drawing.Point(7, 424)
        Me.CheckMGPMonOV.Name = "CheckMGPMonOV"
        Me.CheckMGPMonOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMGPMonOV.TabIndex = 237
        Me.CheckMGPMonOV.Text = "0"
        Me.CheckMGPMonOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMGPMonOV.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(103, 536)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(45, 17)
        Me.Label70.TabIndex = 227
        Me.Label70.Text = "Read"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelVCAPOV
        '
        Me.LabelVCAPOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVCAPOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVCAPOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVCAPOV.Location = New System.Drawing.Point(59, 315)
        Me.LabelVCAPOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVCAPOV.Name = "LabelVCAPOV"
        Me.LabelVCAPOV.Size = New System.Drawing.Size(142, 27)
        Me.LabelVCAPOV.TabIndex = 218
        Me.LabelVCAPOV.Text = "VCAP OV (0)"
        Me.LabelVCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMVCAPUV
        '
        Me.CheckMVCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVCAPUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVCAPUV.Location = New System.Drawing.Point(7, 341)
        Me.CheckMVCAPUV.Name = "CheckMVCAPUV"
        Me.CheckMVCAPUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMVCAPUV.TabIndex = 222
        Me.CheckMVCAPUV.Text = "0"
        Me.CheckMVCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVCAPUV.UseVisualStyleBackColor = False
        '
        'CheckCGPMonOV
        '
        Me.CheckCGPMonOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCGPMonOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCGPMonOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCGPMonOV.Location = New System.Drawing.Point(202, 424)
        Me.CheckCGPMonOV.Name = "CheckCGPMonOV"
        Me.CheckCGPMonOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCGPMonOV.TabIndex = 239
        Me.CheckCGPMonOV.Text = "0"
        Me.CheckCGPMonOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCGPMonOV.UseVisualStyleBackColor = False
        '
        'LabelCAPUV
        '
        Me.LabelCAPUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPUV.Location = New System.Drawing.Point(59, 126)
        Me.LabelCAPUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPUV.Name = "LabelCAPUV"
        Me.LabelCAPUV.Size = New System.Drawing.Size(142, 27)
        Me.LabelCAPUV.TabIndex = 247
        Me.LabelCAPUV.Text = "CAP UV (0)"
        Me.LabelCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckCIINOC
        '
        Me.CheckCIINOC.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCIINOC.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCIINOC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCIINOC.Location = New System.Drawing.Point(202, 153)
        Me.CheckCIINOC.Name = "CheckCIINOC"
        Me.CheckCIINOC.Size = New System.Drawing.Size(51, 27)
        Me.CheckCIINOC.TabIndex = 208
        Me.CheckCIINOC.Text = "0"
        Me.CheckCIINOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCIINOC.UseVisualStyleBackColor = False
        '
        'LabelCAPLo
        '
        Me.LabelCAPLo.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPLo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPLo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPLo.Location = New System.Drawing.Point(59, 72)
        Me.LabelCAPLo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPLo.Name = "LabelCAPLo"
        Me.LabelCAPLo.Size = New System.Drawing.Size(142, 27)
        Me.LabelCAPLo.TabIndex = 192
        Me.LabelCAPLo.Text = "Capacitance Low (0)"
        Me.LabelCAPLo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckCDTHot
        '
        Me.CheckCDTHot.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCDTHot.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCDTHot.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCDTHot.Location = New System.Drawing.Point(202, 206)
        Me.CheckCDTHot.Name = "CheckCDTHot"
        Me.CheckCDTHot.Size = New System.Drawing.Size(51, 27)
        Me.CheckCDTHot.TabIndex = 199
        Me.CheckCDTHot.Text = "0"
        Me.CheckCDTHot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCDTHot.UseVisualStyleBackColor = False
        '
        'CheckMIINOC
        '
        Me.CheckMIINOC.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMIINOC.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMIINOC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMIINOC.Location = New System.Drawing.Point(7, 153)
        Me.CheckMIINOC.Name = "CheckMIINOC"
        Me.CheckMIINOC.Size = New System.Drawing.Size(51, 27)
        Me.CheckMIINOC.TabIndex = 206
        Me.CheckMIINOC.Text = "0"
        Me.CheckMIINOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMIINOC.UseVisualStyleBackColor = False
        '
        'CheckCESRHi
        '
        Me.CheckCESRHi.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCESRHi.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCESRHi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCESRHi.Location = New System.Drawing.Point(202, 47)
        Me.CheckCESRHi.Name = "CheckCESRHi"
        Me.CheckCESRHi.Size = New System.Drawing.Size(51, 27)
        Me.CheckCESRHi.TabIndex = 196
        Me.CheckCESRHi.Text = "0"
        Me.CheckCESRHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCESRHi.UseVisualStyleBackColor = False
        '
        'CheckMVCAPOV
        '
        Me.CheckMVCAPOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVCAPOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVCAPOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVCAPOV.Location = New System.Drawing.Point(7, 314)
        Me.CheckMVCAPOV.Name = "CheckMVCAPOV"
        Me.CheckMVCAPOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMVCAPOV.TabIndex = 216
        Me.CheckMVCAPOV.Text = "0"
        Me.CheckMVCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVCAPOV.UseVisualStyleBackColor = False
        '
        'CheckCVINUV
        '
        Me.CheckCVINUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVINUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVINUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVINUV.Location = New System.Drawing.Point(202, 397)
        Me.CheckCVINUV.Name = "CheckCVINUV"
        Me.CheckCVINUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCVINUV.TabIndex = 236
        Me.CheckCVINUV.Text = "0"
        Me.CheckCVINUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVINUV.UseVisualStyleBackColor = False
        '
        'CheckMGPMonUV
        '
        Me.CheckMGPMonUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMGPMonUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMGPMonUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMGPMonUV.Location = New System.Drawing.Point(7, 451)
        Me.CheckMGPMonUV.Name = "CheckMGPMonUV"
        Me.CheckMGPMonUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMGPMonUV.TabIndex = 240
        Me.CheckMGPMonUV.Text = "0"
        Me.CheckMGPMonUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMGPMonUV.UseVisualStyleBackColor = False
        '
        'CheckMVOUTOV
        '
        Me.CheckMVOUTOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVOUTOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVOUTOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVOUTOV.Location = New System.Drawing.Point(7, 260)
        Me.CheckMVOUTOV.Name = "CheckMVOUTOV"
        Me.CheckMVOUTOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMVOUTOV.TabIndex = 209
        Me.CheckMVOUTOV.Text = "0"
        Me.CheckMVOUTOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVOUTOV.UseVisualStyleBackColor = False
        '
        'CheckMCAPLo
        '
        Me.CheckMCAPLo.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMCAPLo.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMCAPLo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMCAPLo.Location = New System.Drawing.Point(7, 73)
        Me.CheckMCAPLo.Name = "CheckMCAPLo"
        Me.CheckMCAPLo.Size = New System.Drawing.Size(51, 27)
        Me.CheckMCAPLo.TabIndex = 188
        Me.CheckMCAPLo.Text = "0"
        Me.CheckMCAPLo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMCAPLo.UseVisualStyleBackColor = False
        '
        'CheckMCAPUV
        '
        Me.CheckMCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMCAPUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMCAPUV.Location = New System.Drawing.Point(7, 126)
        Me.CheckMCAPUV.Name = "CheckMCAPUV"
        Me.CheckMCAPUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMCAPUV.TabIndex = 246
        Me.CheckMCAPUV.Text = "0"
        Me.CheckMCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMCAPUV.UseVisualStyleBackColor = False
        '
        'CheckMDTCold
        '
        Me.CheckMDTCold.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMDTCold.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMDTCold.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMDTCold.Location = New System.Drawing.Point(7, 233)
        Me.CheckMDTCold.Name = "CheckMDTCold"
        Me.CheckMDTCold.Size = New System.Drawing.Size(51, 27)
        Me.CheckMDTCold.TabIndex = 200
        Me.CheckMDTCold.Text = "0"
        Me.CheckMDTCold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMDTCold.UseVisualStyleBackColor = False
        '
        'CheckCICUC
        '
        Me.CheckCICUC.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCICUC.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCICUC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCICUC.Location = New System.Drawing.Point(202, 180)
        Me.CheckCICUC.Name = "CheckCICUC"
        Me.CheckCICUC.Size = New System.Drawing.Size(51, 27)
        Me.CheckCICUC.TabIndex = 205
        Me.CheckCICUC.Text = "0"
        Me.CheckCICUC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCICUC.UseVisualStyleBackColor = False
        '
        'CheckCVOUTUV
        '
        Me.CheckCVOUTUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVOUTUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVOUTUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVOUTUV.Location = New System.Drawing.Point(202, 287)
        Me.CheckCVOUTUV.Name = "CheckCVOUTUV"
        Me.CheckCVOUTUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCVOUTUV.TabIndex = 214
        Me.CheckCVOUTUV.Text = "0"
        Me.CheckCVOUTUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVOUTUV.UseVisualStyleBackColor = False
        '
        'LabelVINUV
        '
        Me.LabelVINUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVINUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVINUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVINUV.Location = New System.Drawing.Point(59, 397)
        Me.LabelVINUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVINUV.Name = "LabelVINUV"
        Me.LabelVINUV.Size = New System.Drawing.Size(142, 27)
        Me.LabelVINUV.TabIndex = 234
        Me.LabelVINUV.Text = "VIN UV (0)"
        Me.LabelVINUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelESRHi
        '
        Me.LabelESRHi.BackColor = System.Drawing.Color.Transparent
        Me.LabelESRHi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelESRHi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelESRHi.Location = New System.Drawing.Point(59, 47)
        Me.LabelESRHi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelESRHi.Name = "LabelESRHi"
        Me.LabelESRHi.Size = New System.Drawing.Size(142, 27)
        Me.LabelESRHi.TabIndex = 195
        Me.LabelESRHi.Text = "ESR High (0)"
        Me.LabelESRHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGPIUV
        '
        Me.LabelGPIUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelGPIUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGPIUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGPIUV.Location = New System.Drawing.Point(59, 451)
        Me.LabelGPIUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelGPIUV.Name = "LabelGPIUV"
        Me.LabelGPIUV.Size = New System.Drawing.Size(142, 27)
        Me.LabelGPIUV.TabIndex = 241
        Me.LabelGPIUV.Text = "GPI UV (0)"
        Me.LabelGPIUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVOUTOV
        '
        Me.LabelVOUTOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVOUTOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVOUTOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVOUTOV.Location = New System.Drawing.Point(59, 260)
        Me.LabelVOUTOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVOUTOV.Name = "LabelVOUTOV"
        Me.LabelVOUTOV.Size = New System.Drawing.Size(142, 27)
        Me.LabelVOUTOV.TabIndex = 210
        Me.LabelVOUTOV.Text = "VOUT OV (0)"
        Me.LabelVOUTOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckCVCAPUV
        '
        Me.CheckCVCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVCAPUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVCAPUV.Location = New System.Drawing.Point(202, 341)
        Me.CheckCVCAPUV.Name = "CheckCVCAPUV"
        Me.CheckCVCAPUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCVCAPUV.TabIndex = 224
        Me.CheckCVCAPUV.Text = "0"
        Me.CheckCVCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVCAPUV.UseVisualStyleBackColor = False
        '
        'LabelDTCold
        '
        Me.LabelDTCold.BackColor = System.Drawing.Color.Transparent
        Me.LabelDTCold.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDTCold.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDTCold.Location = New System.Drawing.Point(59, 233)
        Me.LabelDTCold.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDTCold.Name = "LabelDTCold"
        Me.LabelDTCold.Size = New System.Drawing.Size(142, 27)
        Me.LabelDTCold.TabIndex = 201
        Me.LabelDTCold.Text = "Die Temp Cold (0)"
        Me.LabelDTCold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelICUC
        '
        Me.LabelICUC.BackColor = System.Drawing.Color.Transparent
        Me.LabelICUC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelICUC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelICUC.Location = New System.Drawing.Point(59, 180)
        Me.LabelICUC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelICUC.Name = "LabelICUC"
        Me.LabelICUC.Size = New System.Drawing.Size(142, 27)
        Me.LabelICUC.TabIndex = 204
        Me.LabelICUC.Text = "Chrg UC (0)"
    End Sub
End Class
