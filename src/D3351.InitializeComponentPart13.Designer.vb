Partial Class D3351
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(D3351))
        Me.GroupBox10.Controls.Add(Me.Esr_Cap1_TextBox)
        Me.GroupBox10.Controls.Add(Me.Label327)
        Me.GroupBox10.Location = New System.Drawing.Point(24, 513)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(596, 93)
        Me.GroupBox10.TabIndex = 335
        Me.GroupBox10.TabStop = False
        '
        'Cap_Cap4_TextBox
        '
        Me.Cap_Cap4_TextBox.AcceptsReturn = True
        Me.Cap_Cap4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Cap_Cap4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Cap_Cap4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cap_Cap4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Cap_Cap4_TextBox.Location = New System.Drawing.Point(454, 31)
        Me.Cap_Cap4_TextBox.MaxLength = 0
        Me.Cap_Cap4_TextBox.Name = "Cap_Cap4_TextBox"
        Me.Cap_Cap4_TextBox.ReadOnly = True
        Me.Cap_Cap4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cap_Cap4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Cap_Cap4_TextBox.TabIndex = 348
        Me.Cap_Cap4_TextBox.TabStop = False
        Me.Cap_Cap4_TextBox.Text = "-"
        Me.Cap_Cap4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cap_Cap4_Units_Label
        '
        Me.Cap_Cap4_Units_Label.BackColor = System.Drawing.Color.Silver
        Me.Cap_Cap4_Units_Label.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cap_Cap4_Units_Label.Location = New System.Drawing.Point(514, 34)
        Me.Cap_Cap4_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Cap_Cap4_Units_Label.Name = "Cap_Cap4_Units_Label"
        Me.Cap_Cap4_Units_Label.Size = New System.Drawing.Size(37, 18)
        Me.Cap_Cap4_Units_Label.TabIndex = 347
        Me.Cap_Cap4_Units_Label.Text = "F"
        Me.Cap_Cap4_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.Silver
        Me.Label338.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label338.Location = New System.Drawing.Point(513, 66)
        Me.Label338.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(38, 18)
        Me.Label338.TabIndex = 349
        Me.Label338.Text = "mΩ"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Esr_Cap4_TextBox
        '
        Me.Esr_Cap4_TextBox.AcceptsReturn = True
        Me.Esr_Cap4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Esr_Cap4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Esr_Cap4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Esr_Cap4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Esr_Cap4_TextBox.Location = New System.Drawing.Point(454, 63)
        Me.Esr_Cap4_TextBox.MaxLength = 0
        Me.Esr_Cap4_TextBox.Name = "Esr_Cap4_TextBox"
        Me.Esr_Cap4_TextBox.ReadOnly = True
        Me.Esr_Cap4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Esr_Cap4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Esr_Cap4_TextBox.TabIndex = 350
        Me.Esr_Cap4_TextBox.TabStop = False
        Me.Esr_Cap4_TextBox.Text = "-"
        Me.Esr_Cap4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cap_Cap3_TextBox
        '
        Me.Cap_Cap3_TextBox.AcceptsReturn = True
        Me.Cap_Cap3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Cap_Cap3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Cap_Cap3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cap_Cap3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Cap_Cap3_TextBox.Location = New System.Drawing.Point(325, 31)
        Me.Cap_Cap3_TextBox.MaxLength = 0
        Me.Cap_Cap3_TextBox.Name = "Cap_Cap3_TextBox"
        Me.Cap_Cap3_TextBox.ReadOnly = True
        Me.Cap_Cap3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cap_Cap3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Cap_Cap3_TextBox.TabIndex = 344
        Me.Cap_Cap3_TextBox.TabStop = False
        Me.Cap_Cap3_TextBox.Text = "-"
        Me.Cap_Cap3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cap_Cap3_Units_Label
        '
        Me.Cap_Cap3_Units_Label.BackColor = System.Drawing.Color.Silver
        Me.Cap_Cap3_Units_Label.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cap_Cap3_Units_Label.Location = New System.Drawing.Point(385, 34)
        Me.Cap_Cap3_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Cap_Cap3_Units_Label.Name = "Cap_Cap3_Units_Label"
        Me.Cap_Cap3_Units_Label.Size = New System.Drawing.Size(37, 18)
        Me.Cap_Cap3_Units_Label.TabIndex = 343
        Me.Cap_Cap3_Units_Label.Text = "F"
        Me.Cap_Cap3_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.Silver
        Me.Label336.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label336.Location = New System.Drawing.Point(384, 66)
        Me.Label336.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(38, 18)
        Me.Label336.TabIndex = 345
        Me.Label336.Text = "mΩ"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Esr_Cap3_TextBox
        '
        Me.Esr_Cap3_TextBox.AcceptsReturn = True
        Me.Esr_Cap3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Esr_Cap3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Esr_Cap3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Esr_Cap3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Esr_Cap3_TextBox.Location = New System.Drawing.Point(325, 63)
        Me.Esr_Cap3_TextBox.MaxLength = 0
        Me.Esr_Cap3_TextBox.Name = "Esr_Cap3_TextBox"
        Me.Esr_Cap3_TextBox.ReadOnly = True
        Me.Esr_Cap3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Esr_Cap3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Esr_Cap3_TextBox.TabIndex = 346
        Me.Esr_Cap3_TextBox.TabStop = False
        Me.Esr_Cap3_TextBox.Text = "-"
        Me.Esr_Cap3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cap_Cap2_TextBox
        '
        Me.Cap_Cap2_TextBox.AcceptsReturn = True
        Me.Cap_Cap2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Cap_Cap2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Cap_Cap2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cap_Cap2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Cap_Cap2_TextBox.Location = New System.Drawing.Point(202, 31)
        Me.Cap_Cap2_TextBox.MaxLength = 0
        Me.Cap_Cap2_TextBox.Name = "Cap_Cap2_TextBox"
        Me.Cap_Cap2_TextBox.ReadOnly = True
        Me.Cap_Cap2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cap_Cap2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Cap_Cap2_TextBox.TabIndex = 340
        Me.Cap_Cap2_TextBox.TabStop = False
        Me.Cap_Cap2_TextBox.Text = "-"
        Me.Cap_Cap2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cap_Cap2_Units_Label
        '
        Me.Cap_Cap2_Units_Label.BackColor = System.Drawing.Color.Silver
        Me.Cap_Cap2_Units_Label.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cap_Cap2_Units_Label.Location = New System.Drawing.Point(262, 34)
        Me.Cap_Cap2_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Cap_Cap2_Units_Label.Name = "Cap_Cap2_Units_Label"
        Me.Cap_Cap2_Units_Label.Size = New System.Drawing.Size(37, 18)
        Me.Cap_Cap2_Units_Label.TabIndex = 339
        Me.Cap_Cap2_Units_Label.Text = "F"
        Me.Cap_Cap2_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.Silver
        Me.Label334.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label334.Location = New System.Drawing.Point(261, 66)
        Me.Label334.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(38, 18)
        Me.Label334.TabIndex = 341
        Me.Label334.Text = "mΩ"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Esr_Cap2_TextBox
        '
        Me.Esr_Cap2_TextBox.AcceptsReturn = True
        Me.Esr_Cap2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Esr_Cap2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Esr_Cap2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Esr_Cap2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Esr_Cap2_TextBox.Location = New System.Drawing.Point(202, 63)
        Me.Esr_Cap2_TextBox.MaxLength = 0
        Me.Esr_Cap2_TextBox.Name = "Esr_Cap2_TextBox"
        Me.Esr_Cap2_TextBox.ReadOnly = True
        Me.Esr_Cap2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Esr_Cap2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Esr_Cap2_TextBox.TabIndex = 342
        Me.Esr_Cap2_TextBox.TabStop = False
        Me.Esr_Cap2_TextBox.Text = "-"
        Me.Esr_Cap2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.Silver
        Me.Label329.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label329.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label329.Location = New System.Drawing.Point(209, 13)
        Me.Label329.Name = "Label329"
        Me.Label329.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label329.Size = New System.Drawing.Size(73, 18)
        Me.Label329.TabIndex = 336
        Me.Label329.Text = "CAP2"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.Silver
        Me.Label330.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label330.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label330.Location = New System.Drawing.Point(460, 13)
        Me.Label330.Name = "Label330"
        Me.Label330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label330.Size = New System.Drawing.Size(67, 18)
        Me.Label330.TabIndex = 338
        Me.Label330.Text = "CAP4"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.Silver
        Me.Label331.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label331.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label331.Location = New System.Drawing.Point(331, 13)
        Me.Label331.Name = "Label331"
        Me.Label331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label331.Size = New System.Drawing.Size(73, 18)
        Me.Label331.TabIndex = 337
        Me.Label331.Text = "CAP3"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.Silver
        Me.Label332.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label332.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label332.Location = New System.Drawing.Point(90, 13)
        Me.Label332.Name = "Label332"
        Me.Label332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label332.Size = New System.Drawing.Size(70, 18)
        Me.Label332.TabIndex = 335
        Me.Label332.Text = "CAP1"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cap_Cap1_TextBox
        '
        Me.Cap_Cap1_TextBox.AcceptsReturn = True
        Me.Cap_Cap1_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Cap_Cap1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Cap_Cap1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cap_Cap1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Cap_Cap1_TextBox.Location = New System.Drawing.Point(84, 31)
        Me.Cap_Cap1_TextBox.MaxLength = 0
        Me.Cap_Cap1_TextBox.Name = "Cap_Cap1_TextBox"
        Me.Cap_Cap1_TextBox.ReadOnly = True
        Me.Cap_Cap1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cap_Cap1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Cap_Cap1_TextBox.TabIndex = 330
        Me.Cap_Cap1_TextBox.TabStop = False
        Me.Cap_Cap1_TextBox.Text = "-"
        Me.Cap_Cap1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cap_Cap1_Units_Label
        '
        Me.Cap_Cap1_Units_Label.BackColor = System.Drawing.Color.Silver
        Me.Cap_Cap1_Units_Label.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cap_Cap1_Units_Label.Location = New System.Drawing.Point(144, 34)
        Me.Cap_Cap1_Units_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Cap_Cap1_Units_Label.Name = "Cap_Cap1_Units_Label"
        Me.Cap_Cap1_Units_Label.Size = New System.Drawing.Size(37, 18)
        Me.Cap_Cap1_Units_Label.TabIndex = 329
        Me.Cap_Cap1_Units_Label.Text = "F"
        Me.Cap_Cap1_Units_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.Silver
        Me.Label328.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label328.Location = New System.Drawing.Point(143, 66)
        Me.Label328.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(38, 18)
        Me.Label328.TabIndex = 332
        Me.Label328.Text = "mΩ"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Silver
        Me.Label318.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label318.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label318.Location = New System.Drawing.Point(24, 34)
        Me.Label318.Name = "Label318"
        Me.Label318.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label318.Size = New System.Drawing.Size(46, 18)
        Me.Label318.TabIndex = 331
        Me.Label318.Text = "CAP"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Esr_Cap1_TextBox
        '
        Me.Esr_Cap1_TextBox.AcceptsReturn = True
        Me.Esr_Cap1_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.Esr_Cap1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Esr_Cap1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Esr_Cap1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.Esr_Cap1_TextBox.Location = New System.Drawing.Point(84, 63)
        Me.Esr_Cap1_TextBox.MaxLength = 0
        Me.Esr_Cap1_TextBox.Name = "Esr_Cap1_TextBox"
        Me.Esr_Cap1_TextBox.ReadOnly = True
        Me.Esr_Cap1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Esr_Cap1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.Esr_Cap1_TextBox.TabIndex = 333
        Me.Esr_Cap1_TextBox.TabStop = False
        Me.Esr_Cap1_TextBox.Text = "-"
        Me.Esr_Cap1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.Silver
        Me.Label327.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label327.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label327.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label327.Location = New System.Drawing.Point(24, 69)
        Me.Label327.Name = "Label327"
        Me.Label327.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label327.Size = New System.Drawing.Size(47, 18)
        Me.Label327.TabIndex = 334
        Me.Label327.Text = "ESR"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CapESRDetails_SuperTabItem
        '
        Me.CapESRDetails_SuperTabItem.AttachedControl = Me.SuperTabControlPanel3
        Me.CapESRDetails_SuperTabItem.CloseButtonVisible = False
        Me.CapESRDetails_SuperTabItem.GlobalItem = False
        Me.CapESRDetails_SuperTabItem.Name = "CapESRDetails_SuperTabItem"
        Me.CapESRDetails_SuperTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Teal
        Me.CapESRDetails_SuperTabItem.Text = "Cap/ESR Details"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Event_Log_Clear_CheckBox)
        Me.SuperTabControlPanel1.Controls.Add(Me.Event_Log_Clear_Button)
        Me.SuperTabControlPanel1.Controls.Add(Me.Event_Log_ListBox)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(774, 641)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.Event_Log_SuperTabItem
        '
        'Event_Log_Clear_CheckBox
        '
        Me.Event_Log_Clear_CheckBox.AutoSize = True
        Me.Event_Log_Clear_CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Event_Log_Clear_CheckBox.Location = New System.Drawing.Point(238, 536)
        Me.Event_Log_Clear_CheckBox.Name = "Event_Log_Clear_CheckBox"
        Me.Event_Log_Clear_CheckBox.Size = New System.Drawing.Size(141, 20)
        Me.Event_Log_Clear_CheckBox.TabIndex = 2
        Me.Event_Log_Clear_CheckBox.Text = "Clear on Launch"
        Me.Event_Log_Clear_CheckBox.UseVisualStyleBackColor = False
        '
        'Event_Log_Clear_Button
        '
        Me.Event_Log_Clear_Button.Location = New System.Drawing.Point(94, 534)
        Me.Event_Log_Clear_Button.Name = "Event_Log_Clear_Button"
        Me.Event_Log_Clear_Button.Size = New System.Drawing.Size(132, 23)
        Me.Event_Log_Clear_Button.TabIndex = 1
        Me.Event_Log_Clear_Button.Text = "Clear Log"
        Me.Event_Log_Clear_Button.UseVisualStyleBackColor = True
        '
        'Event_Log_ListBox
        '
        Me.Event_Log_ListBox.FormattingEnabled = True
        Me.Event_Log_ListBox.ItemHeight = 16
        Me.Event_Log_ListBox.Location = New System.Drawing.Point(32, 33)
        Me.Event_Log_ListBox.Name = "Event_Log_ListBox"
        Me.Event_Log_ListBox.Size = New System.Drawing.Size(588, 484)
        Me.Event_Log_ListBox.TabIndex = 0
        '
        'Event_Log_SuperTabItem
        '
        Me.Event_Log_SuperTabItem.AttachedControl = Me.SuperTabControlPanel1
        Me.Event_Log_SuperTabItem.CloseButtonVisible = False
        Me.Event_Log_SuperTabItem.GlobalItem = False
        Me.Event_Log_SuperTabItem.Name = "Event_Log_SuperTabItem"
        Me.Event_Log_SuperTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Apple
        Me.Event_Log_SuperTabItem.Text = "Event Log"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 26)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(658, 641)
        Me.SuperTabControlPanel6.TabIndex = 0
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(658, 26)
        Me.SuperTabControlPanel5.TabIndex = 0
        '
        'LabelMeasuring
        '
        Me.LabelMeasuring.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelMeasuring.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMeasuring.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMeasuring.Location = New System.Drawing.Point(273, 203)
        Me.LabelMeasuring.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMeasuring.Name = "LabelMeasuring"
        Me.LabelMeasuring.Size = New System.Drawing.Size(121, 49)
        Me.LabelMeasuring.TabIndex = 390
        Me.LabelMeasuring.Text = "-"
        Me.LabelMeasuring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelMeasuring.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(265, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(77, 60)
        Me.Label1.TabIndex = 489
        Me.Label1.Text = "Number of Caps Selected"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReadStatButton
        '
        Me.ReadStatButton.BackColor = System.Drawing.SystemColors.Control
        Me.ReadStatButton.Location = New System.Drawing.Point(24, 624)
        Me.ReadStatButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadStatButton.Name = "ReadStatButton"
        Me.ReadStatButton.Size = New System.Drawing.Size(86, 44)
        Me.ReadStatButton.TabIndex = 492
        Me.ReadStatButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.ReadStatButton.UseVisualStyleBackColor = True
        '
        'CheckUpdateEN
        '
        Me.CheckUpdateEN.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckUpdateEN.BackColor = System.Drawing.Color.LightCoral
        Me.CheckUpdateEN.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckUpdateEN.Location = New System.Drawing.Point(115, 624)
        Me.CheckUpdateEN.Name = "CheckUpdateEN"
        Me.CheckUpdateEN.Size = New System.Drawing.Size(86, 44)
        Me.CheckUpdateEN.TabIndex = 491
        Me.CheckUpdateEN.Text = "Auto Update Disabled"
        Me.CheckUpdateEN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckUpdateEN.UseVisualStyleBackColor = False
        '
        'LabelAlarm
        '
        Me.LabelAlarm.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelAlarm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAlarm.Location = New System.Drawing.Point(282, 542)
        Me.LabelAlarm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelAlarm.Name = "LabelAlarm"
        Me.LabelAlarm.Size = New System.Drawing.Size(102, 63)
        Me.LabelAlarm.TabIndex = 494
        Me.LabelAlarm.Text = "No SMBALERT Detected"
        Me.LabelAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAlarm.Visible = False
        '
        'cmdSMBUS
        '
        Me.cmdSMBUS.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSMBUS.Location = New System.Drawing.Point(282, 470)
        Me.cmdSMBUS.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSMBUS.Name = "cmdSMBUS"
        Me.cmdSMBUS.Size = New System.Drawing.Size(102, 64)
        Me.cmdSMBUS.TabIndex = 495
        Me.cmdSMBUS.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SMBUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ALERT"
        Me.cmdSMBUS.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Silver
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(275, 65)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(117, 51)
        Me.Label129.TabIndex = 496
        Me.Label129.Text = "CAP and ESR Measurement"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003)
        Me.SuperTooltip1.LicenseKey = "YOUR-LICENSE-KEY"
        '
        'Hot_Swap_Disable_CheckBox
        '
        Me.Hot_Swap_Disable_CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Hot_Swap_Disable_CheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.Hot_Swap_Disable_CheckBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hot_Swap_Disable_CheckBox.Location = New System.Drawing.Point(291, 393)
        Me.Hot_Swap_Disable_CheckBox.Name = "Hot_Swap_Disable_CheckBox"
        Me.Hot_Swap_Disable_CheckBox.Size = New System.Drawing.Size(83, 38)
        Me.Hot_Swap_Disable_CheckBox.TabIndex = 497
        Me.Hot_Swap_Disable_CheckBox.Text = "ENABLED"
        Me.Hot_Swap_Disable_CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Hot_Swap_Disable_CheckBox.UseVisualStyleBackColor = False
        '
        'Hot_Swap_Enable_Label
        '
        Me.Hot_Swap_Enable_Label.BackColor = System.Drawing.Color.Silver
        Me.Hot_Swap_Enable_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Hot_Swap_Enable_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hot_Swap_Enable_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Hot_Swap_Enable_Label.Location = New System.Drawing.Point(274, 357)
        Me.Hot_Swap_Enable_Label.Name = "Hot_Swap_Enable_Label"
        Me.Hot_Swap_Enable_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Hot_Swap_Enable_Label.Size = New System.Drawing.Size(117, 51)
        Me.Hot_Swap_Enable_Label.TabIndex = 498
        Me.Hot_Swap_Enable_Label.Text = "Hot Swap"
        Me.Hot_Swap_Enable_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Silver
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(233, 153)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(199, 34)
        Me.Label120.TabIndex = 499
        Me.Label120.Text = "Choose Small Scale for more accurate Cap Measurement"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(250, 256)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(61, 16)
        Me.Label81.TabIndex = 515
        Me.Label81.Text = "VSHUNT"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3351
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1088, 697)
        Me.Controls.Add(Me.Hot_Swap_Disable_CheckBox)
        Me.Controls.Add(Me.Hot_Swap_Enable_Label)
        Me.Controls.Add(Me.UpdateButton)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.cmdSMBUS)
        Me.Controls.Add(Me.LabelAlarm)
        Me.Controls.Add(Me.ReadStatButton)
        Me.Controls.Add(Me.CheckUpdateEN)
        Me.Controls.Add(Me.NumCap)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelMeasuring)
        Me.Controls.Add(Me.ReadAllButton)
        Me.Controls.Add(Me.superTabControl4)
        Me.Controls.Add(Me.DTempREAD)
        Me.Controls.Add(Me.MDTemp)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.CheckStartCAPESR)
        Me.Controls.Add(Me.ICHRGREAD)
        Me.Controls.Add(Me.MICHRG)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.IINREAD)
        Me.Controls.Add(Me.MIIN)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.LabelBstCI)
        Me.Controls.Add(Me.VOUTREAD)
        Me.Controls.Add(Me.cmdQSView)
        Me.Controls.Add(Me.MVOUT)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.CAPRead)
        Me.Controls.Add(Me.VCAPREAD)
        Me.Controls.Add(Me.Cap_Units_Label)
        Me.Controls.Add(Me.MVCAP)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.MCAP)
        Me.Controls.Add(Me.VINREAD)
        Me.Controls.Add(Me.MVIN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.MESR)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ESRRead)
        Me.Controls.Add(Me.GPMonREAD)
        Me.Controls.Add(Me.MGPMon)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.MCAP1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.CAP1READ)
        Me.Controls.Add(Me.CAP4READ)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.MCAP4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MCAP2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CAP2READ)
        Me.Controls.Add(Me.CAP3READ)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MCAP3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.WriteStopButton)
        Me.Controls.Add(Me.ReadSelectedButton)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label120)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 25)
        Me.MaximumSize = New System.Drawing.Size(1800, 829)
        Me.Name = "D3351"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LTC3351"
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.superTabControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.superTabControl4.ResumeLayout(False)
        Me.superTabControlPanel17.ResumeLayout(False)
        Me.superTabControlPanel17.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Current_and_OSC_Resistor_Settings_GroupBox.ResumeLayout(False)
        Me.Current_and_OSC_Resistor_Settings_GroupBox.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.superTabControlPanel4.ResumeLayout(False)
        Me.superTabControlPanel4.PerformLayout()
        Me.VSHUNT_GroupBox.ResumeLayout(False)
        Me.VSHUNT_GroupBox.PerformLayout()
        Me.VCAPFB_DAC_GroupBox.ResumeLayout(False)
        Me.VCAPFB_DAC_GroupBox.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Sys_Status_GroupBox.ResumeLayout(False)
        Me.Sys_Status_GroupBox.PerformLayout()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.Min_Voltage_GroupBox.ResumeLayout(False)
        Me.Min_Voltage_GroupBox.PerformLayout()
        Me.ADC_Delays_GroupBox.ResumeLayout(False)
        Me.ADC_Delays_GroupBox.PerformLayout()
        Me.ADC_Enable_GroupBox.ResumeLayout(False)
        Me.ADC_Enable_GroupBox.PerformLayout()
        Me.superTabControlPanel15.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.superTabControlPanel26.ResumeLayout(False)
        Me.superTabControlPanel26.PerformLayout()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.Cap_Details_GroupBox.ResumeLayout(False)
        Me.Cap_Details_GroupBox.PerformLayout()
        Me.ESR_Details_GroupBox.ResumeLayout(False)
        Me.ESR_Details_GroupBox.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
