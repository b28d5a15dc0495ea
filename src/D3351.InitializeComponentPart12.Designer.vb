Partial Class D3351
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'esr_m3_vc1_TextBox
        '
        Me.esr_m3_vc1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m3_vc1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m3_vc1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m3_vc1_TextBox.Location = New System.Drawing.Point(457, 357)
        Me.esr_m3_vc1_TextBox.MaxLength = 0
        Me.esr_m3_vc1_TextBox.Name = "esr_m3_vc1_TextBox"
        Me.esr_m3_vc1_TextBox.ReadOnly = True
        Me.esr_m3_vc1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m3_vc1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m3_vc1_TextBox.TabIndex = 298
        Me.esr_m3_vc1_TextBox.TabStop = False
        Me.esr_m3_vc1_TextBox.Text = ""
        Me.esr_m3_vc1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label317.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label317.Location = New System.Drawing.Point(338, 361)
        Me.Label317.Name = "Label317"
        Me.Label317.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label317.Size = New System.Drawing.Size(116, 18)
        Me.Label317.TabIndex = 300
        Me.Label317.Text = "esr_m3_vc1"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m2_i_hex_TextBox
        '
        Me.esr_m2_i_hex_TextBox.AcceptsReturn = True
        Me.esr_m2_i_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_i_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_i_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_i_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_i_hex_TextBox.Location = New System.Drawing.Point(590, 319)
        Me.esr_m2_i_hex_TextBox.MaxLength = 0
        Me.esr_m2_i_hex_TextBox.Name = "esr_m2_i_hex_TextBox"
        Me.esr_m2_i_hex_TextBox.ReadOnly = True
        Me.esr_m2_i_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_i_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m2_i_hex_TextBox.TabIndex = 290
        Me.esr_m2_i_hex_TextBox.TabStop = False
        Me.esr_m2_i_hex_TextBox.Text = "0000"
        Me.esr_m2_i_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m2_i_TextBox
        '
        Me.esr_m2_i_TextBox.AcceptsReturn = True
        Me.esr_m2_i_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_i_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_i_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_i_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_i_TextBox.Location = New System.Drawing.Point(457, 319)
        Me.esr_m2_i_TextBox.MaxLength = 0
        Me.esr_m2_i_TextBox.Name = "esr_m2_i_TextBox"
        Me.esr_m2_i_TextBox.ReadOnly = True
        Me.esr_m2_i_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_i_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m2_i_TextBox.TabIndex = 289
        Me.esr_m2_i_TextBox.TabStop = False
        Me.esr_m2_i_TextBox.Text = ""
        Me.esr_m2_i_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(516, 322)
        Me.Label296.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(20, 18)
        Me.Label296.TabIndex = 288
        Me.Label296.Text = "A"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Transparent
        Me.Label297.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label297.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label297.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label297.Location = New System.Drawing.Point(337, 323)
        Me.Label297.Name = "Label297"
        Me.Label297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label297.Size = New System.Drawing.Size(116, 18)
        Me.Label297.TabIndex = 291
        Me.Label297.Text = "esr_m2_i"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m2_vc2_hex_TextBox
        '
        Me.esr_m2_vc2_hex_TextBox.AcceptsReturn = True
        Me.esr_m2_vc2_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc2_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc2_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc2_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc2_hex_TextBox.Location = New System.Drawing.Point(590, 222)
        Me.esr_m2_vc2_hex_TextBox.MaxLength = 0
        Me.esr_m2_vc2_hex_TextBox.Name = "esr_m2_vc2_hex_TextBox"
        Me.esr_m2_vc2_hex_TextBox.ReadOnly = True
        Me.esr_m2_vc2_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc2_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m2_vc2_hex_TextBox.TabIndex = 286
        Me.esr_m2_vc2_hex_TextBox.TabStop = False
        Me.esr_m2_vc2_hex_TextBox.Text = "0000"
        Me.esr_m2_vc2_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m2_vc2_TextBox
        '
        Me.esr_m2_vc2_TextBox.AcceptsReturn = True
        Me.esr_m2_vc2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc2_TextBox.Location = New System.Drawing.Point(456, 222)
        Me.esr_m2_vc2_TextBox.MaxLength = 0
        Me.esr_m2_vc2_TextBox.Name = "esr_m2_vc2_TextBox"
        Me.esr_m2_vc2_TextBox.ReadOnly = True
        Me.esr_m2_vc2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m2_vc2_TextBox.TabIndex = 285
        Me.esr_m2_vc2_TextBox.TabStop = False
        Me.esr_m2_vc2_TextBox.Text = ""
        Me.esr_m2_vc2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label298.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label298.Location = New System.Drawing.Point(337, 226)
        Me.Label298.Name = "Label298"
        Me.Label298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label298.Size = New System.Drawing.Size(116, 18)
        Me.Label298.TabIndex = 287
        Me.Label298.Text = "esr_m2_vc2"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(515, 226)
        Me.Label299.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(20, 18)
        Me.Label299.TabIndex = 284
        Me.Label299.Text = "V"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m2_vc3_hex_TextBox
        '
        Me.esr_m2_vc3_hex_TextBox.AcceptsReturn = True
        Me.esr_m2_vc3_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc3_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc3_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc3_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc3_hex_TextBox.Location = New System.Drawing.Point(590, 255)
        Me.esr_m2_vc3_hex_TextBox.MaxLength = 0
        Me.esr_m2_vc3_hex_TextBox.Name = "esr_m2_vc3_hex_TextBox"
        Me.esr_m2_vc3_hex_TextBox.ReadOnly = True
        Me.esr_m2_vc3_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc3_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m2_vc3_hex_TextBox.TabIndex = 282
        Me.esr_m2_vc3_hex_TextBox.TabStop = False
        Me.esr_m2_vc3_hex_TextBox.Text = "0000"
        Me.esr_m2_vc3_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m2_vc3_TextBox
        '
        Me.esr_m2_vc3_TextBox.AcceptsReturn = True
        Me.esr_m2_vc3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc3_TextBox.Location = New System.Drawing.Point(456, 254)
        Me.esr_m2_vc3_TextBox.MaxLength = 0
        Me.esr_m2_vc3_TextBox.Name = "esr_m2_vc3_TextBox"
        Me.esr_m2_vc3_TextBox.ReadOnly = True
        Me.esr_m2_vc3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m2_vc3_TextBox.TabIndex = 281
        Me.esr_m2_vc3_TextBox.TabStop = False
        Me.esr_m2_vc3_TextBox.Text = ""
        Me.esr_m2_vc3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label300.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label300.Location = New System.Drawing.Point(337, 258)
        Me.Label300.Name = "Label300"
        Me.Label300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label300.Size = New System.Drawing.Size(116, 18)
        Me.Label300.TabIndex = 283
        Me.Label300.Text = "esr_m2_vc3"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(515, 258)
        Me.Label301.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(20, 18)
        Me.Label301.TabIndex = 280
        Me.Label301.Text = "V"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(515, 291)
        Me.Label302.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(20, 18)
        Me.Label302.TabIndex = 272
        Me.Label302.Text = "V"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label303.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label303.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label303.Location = New System.Drawing.Point(337, 290)
        Me.Label303.Name = "Label303"
        Me.Label303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label303.Size = New System.Drawing.Size(116, 18)
        Me.Label303.TabIndex = 275
        Me.Label303.Text = "esr_m2_vc4"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m2_vc4_TextBox
        '
        Me.esr_m2_vc4_TextBox.AcceptsReturn = True
        Me.esr_m2_vc4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc4_TextBox.Location = New System.Drawing.Point(456, 286)
        Me.esr_m2_vc4_TextBox.MaxLength = 0
        Me.esr_m2_vc4_TextBox.Name = "esr_m2_vc4_TextBox"
        Me.esr_m2_vc4_TextBox.ReadOnly = True
        Me.esr_m2_vc4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m2_vc4_TextBox.TabIndex = 273
        Me.esr_m2_vc4_TextBox.TabStop = False
        Me.esr_m2_vc4_TextBox.Text = ""
        Me.esr_m2_vc4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m2_vc4_hex_TextBox
        '
        Me.esr_m2_vc4_hex_TextBox.AcceptsReturn = True
        Me.esr_m2_vc4_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc4_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc4_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc4_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc4_hex_TextBox.Location = New System.Drawing.Point(590, 286)
        Me.esr_m2_vc4_hex_TextBox.MaxLength = 0
        Me.esr_m2_vc4_hex_TextBox.Name = "esr_m2_vc4_hex_TextBox"
        Me.esr_m2_vc4_hex_TextBox.ReadOnly = True
        Me.esr_m2_vc4_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc4_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m2_vc4_hex_TextBox.TabIndex = 274
        Me.esr_m2_vc4_hex_TextBox.TabStop = False
        Me.esr_m2_vc4_hex_TextBox.Text = "0000"
        Me.esr_m2_vc4_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m2_vc1_hex_TextBox
        '
        Me.esr_m2_vc1_hex_TextBox.AcceptsReturn = True
        Me.esr_m2_vc1_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc1_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc1_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc1_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc1_hex_TextBox.Location = New System.Drawing.Point(590, 192)
        Me.esr_m2_vc1_hex_TextBox.MaxLength = 0
        Me.esr_m2_vc1_hex_TextBox.Name = "esr_m2_vc1_hex_TextBox"
        Me.esr_m2_vc1_hex_TextBox.ReadOnly = True
        Me.esr_m2_vc1_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc1_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m2_vc1_hex_TextBox.TabIndex = 278
        Me.esr_m2_vc1_hex_TextBox.TabStop = False
        Me.esr_m2_vc1_hex_TextBox.Text = "0000"
        Me.esr_m2_vc1_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(515, 196)
        Me.Label304.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(20, 18)
        Me.Label304.TabIndex = 276
        Me.Label304.Text = "V"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m2_vc1_TextBox
        '
        Me.esr_m2_vc1_TextBox.AcceptsReturn = True
        Me.esr_m2_vc1_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m2_vc1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m2_vc1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m2_vc1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m2_vc1_TextBox.Location = New System.Drawing.Point(456, 192)
        Me.esr_m2_vc1_TextBox.MaxLength = 0
        Me.esr_m2_vc1_TextBox.Name = "esr_m2_vc1_TextBox"
        Me.esr_m2_vc1_TextBox.ReadOnly = True
        Me.esr_m2_vc1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m2_vc1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m2_vc1_TextBox.TabIndex = 277
        Me.esr_m2_vc1_TextBox.TabStop = False
        Me.esr_m2_vc1_TextBox.Text = ""
        Me.esr_m2_vc1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label305
        '
        Me.Label305.BackColor = System.Drawing.Color.Transparent
        Me.Label305.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label305.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label305.Location = New System.Drawing.Point(337, 196)
        Me.Label305.Name = "Label305"
        Me.Label305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label305.Size = New System.Drawing.Size(116, 18)
        Me.Label305.TabIndex = 279
        Me.Label305.Text = "esr_m2_vc1"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m1_i_hex_TextBox
        '
        Me.esr_m1_i_hex_TextBox.AcceptsReturn = True
        Me.esr_m1_i_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_i_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_i_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_i_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_i_hex_TextBox.Location = New System.Drawing.Point(260, 480)
        Me.esr_m1_i_hex_TextBox.MaxLength = 0
        Me.esr_m1_i_hex_TextBox.Name = "esr_m1_i_hex_TextBox"
        Me.esr_m1_i_hex_TextBox.ReadOnly = True
        Me.esr_m1_i_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_i_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m1_i_hex_TextBox.TabIndex = 270
        Me.esr_m1_i_hex_TextBox.TabStop = False
        Me.esr_m1_i_hex_TextBox.Text = "0000"
        Me.esr_m1_i_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m1_i_TextBox
        '
        Me.esr_m1_i_TextBox.AcceptsReturn = True
        Me.esr_m1_i_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_i_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_i_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_i_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_i_TextBox.Location = New System.Drawing.Point(126, 480)
        Me.esr_m1_i_TextBox.MaxLength = 0
        Me.esr_m1_i_TextBox.Name = "esr_m1_i_TextBox"
        Me.esr_m1_i_TextBox.ReadOnly = True
        Me.esr_m1_i_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_i_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m1_i_TextBox.TabIndex = 269
        Me.esr_m1_i_TextBox.TabStop = False
        Me.esr_m1_i_TextBox.Text = ""
        Me.esr_m1_i_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(185, 483)
        Me.Label295.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(20, 18)
        Me.Label295.TabIndex = 268
        Me.Label295.Text = "A"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label269.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label269.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label269.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label269.Location = New System.Drawing.Point(6, 484)
        Me.Label269.Name = "Label269"
        Me.Label269.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label269.Size = New System.Drawing.Size(116, 18)
        Me.Label269.TabIndex = 271
        Me.Label269.Text = "esr_m1_i"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label294.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label294.Location = New System.Drawing.Point(6, 290)
        Me.Label294.Name = "Label294"
        Me.Label294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label294.Size = New System.Drawing.Size(116, 18)
        Me.Label294.TabIndex = 231
        Me.Label294.Text = "esr_m0_vc4"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label292.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label292.Location = New System.Drawing.Point(6, 231)
        Me.Label292.Name = "Label292"
        Me.Label292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label292.Size = New System.Drawing.Size(116, 18)
        Me.Label292.TabIndex = 239
        Me.Label292.Text = "esr_m0_vc2"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m0_vc2_TextBox
        '
        Me.esr_m0_vc2_TextBox.AcceptsReturn = True
        Me.esr_m0_vc2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc2_TextBox.Location = New System.Drawing.Point(126, 227)
        Me.esr_m0_vc2_TextBox.MaxLength = 0
        Me.esr_m0_vc2_TextBox.Name = "esr_m0_vc2_TextBox"
        Me.esr_m0_vc2_TextBox.ReadOnly = True
        Me.esr_m0_vc2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m0_vc2_TextBox.TabIndex = 237
        Me.esr_m0_vc2_TextBox.TabStop = False
        Me.esr_m0_vc2_TextBox.Text = ""
        Me.esr_m0_vc2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(185, 231)
        Me.Label291.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(20, 18)
        Me.Label291.TabIndex = 236
        Me.Label291.Text = "V"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m1_vc2_hex_TextBox
        '
        Me.esr_m1_vc2_hex_TextBox.AcceptsReturn = True
        Me.esr_m1_vc2_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc2_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc2_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc2_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc2_hex_TextBox.Location = New System.Drawing.Point(260, 383)
        Me.esr_m1_vc2_hex_TextBox.MaxLength = 0
        Me.esr_m1_vc2_hex_TextBox.Name = "esr_m1_vc2_hex_TextBox"
        Me.esr_m1_vc2_hex_TextBox.ReadOnly = True
        Me.esr_m1_vc2_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc2_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m1_vc2_hex_TextBox.TabIndex = 262
        Me.esr_m1_vc2_hex_TextBox.TabStop = False
        Me.esr_m1_vc2_hex_TextBox.Text = "0000"
        Me.esr_m1_vc2_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m0_vc2_hex_TextBox
        '
        Me.esr_m0_vc2_hex_TextBox.AcceptsReturn = True
        Me.esr_m0_vc2_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc2_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc2_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc2_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc2_hex_TextBox.Location = New System.Drawing.Point(260, 228)
        Me.esr_m0_vc2_hex_TextBox.MaxLength = 0
        Me.esr_m0_vc2_hex_TextBox.Name = "esr_m0_vc2_hex_TextBox"
        Me.esr_m0_vc2_hex_TextBox.ReadOnly = True
        Me.esr_m0_vc2_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc2_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m0_vc2_hex_TextBox.TabIndex = 238
        Me.esr_m0_vc2_hex_TextBox.TabStop = False
        Me.esr_m0_vc2_hex_TextBox.Text = "0000"
        Me.esr_m0_vc2_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m1_vc2_TextBox
        '
        Me.esr_m1_vc2_TextBox.AcceptsReturn = True
        Me.esr_m1_vc2_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc2_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc2_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc2_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc2_TextBox.Location = New System.Drawing.Point(125, 383)
        Me.esr_m1_vc2_TextBox.MaxLength = 0
        Me.esr_m1_vc2_TextBox.Name = "esr_m1_vc2_TextBox"
        Me.esr_m1_vc2_TextBox.ReadOnly = True
        Me.esr_m1_vc2_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc2_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m1_vc2_TextBox.TabIndex = 261
        Me.esr_m1_vc2_TextBox.TabStop = False
        Me.esr_m1_vc2_TextBox.Text = ""
        Me.esr_m1_vc2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m0_vc3_hex_TextBox
        '
        Me.esr_m0_vc3_hex_TextBox.AcceptsReturn = True
        Me.esr_m0_vc3_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc3_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc3_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc3_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc3_hex_TextBox.Location = New System.Drawing.Point(260, 258)
        Me.esr_m0_vc3_hex_TextBox.MaxLength = 0
        Me.esr_m0_vc3_hex_TextBox.Name = "esr_m0_vc3_hex_TextBox"
        Me.esr_m0_vc3_hex_TextBox.ReadOnly = True
        Me.esr_m0_vc3_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc3_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m0_vc3_hex_TextBox.TabIndex = 234
        Me.esr_m0_vc3_hex_TextBox.TabStop = False
        Me.esr_m0_vc3_hex_TextBox.Text = "0000"
        Me.esr_m0_vc3_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label272.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label272.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label272.Location = New System.Drawing.Point(6, 387)
        Me.Label272.Name = "Label272"
        Me.Label272.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label272.Size = New System.Drawing.Size(116, 18)
        Me.Label272.TabIndex = 263
        Me.Label272.Text = "esr_m1_vc2"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(185, 201)
        Me.Label290.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(20, 18)
        Me.Label290.TabIndex = 240
        Me.Label290.Text = "V"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(184, 387)
        Me.Label273.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(20, 18)
        Me.Label273.TabIndex = 260
        Me.Label273.Text = "V"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m0_vc3_TextBox
        '
        Me.esr_m0_vc3_TextBox.AcceptsReturn = True
        Me.esr_m0_vc3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc3_TextBox.Location = New System.Drawing.Point(126, 257)
        Me.esr_m0_vc3_TextBox.MaxLength = 0
        Me.esr_m0_vc3_TextBox.Name = "esr_m0_vc3_TextBox"
        Me.esr_m0_vc3_TextBox.ReadOnly = True
        Me.esr_m0_vc3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m0_vc3_TextBox.TabIndex = 233
        Me.esr_m0_vc3_TextBox.TabStop = False
        Me.esr_m0_vc3_TextBox.Text = ""
        Me.esr_m0_vc3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m1_vc3_hex_TextBox
        '
        Me.esr_m1_vc3_hex_TextBox.AcceptsReturn = True
        Me.esr_m1_vc3_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc3_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc3_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc3_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc3_hex_TextBox.Location = New System.Drawing.Point(260, 416)
        Me.esr_m1_vc3_hex_TextBox.MaxLength = 0
        Me.esr_m1_vc3_hex_TextBox.Name = "esr_m1_vc3_hex_TextBox"
        Me.esr_m1_vc3_hex_TextBox.ReadOnly = True
        Me.esr_m1_vc3_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc3_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m1_vc3_hex_TextBox.TabIndex = 258
        Me.esr_m1_vc3_hex_TextBox.TabStop = False
        Me.esr_m1_vc3_hex_TextBox.Text = "0000"
        Me.esr_m1_vc3_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label289.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label289.Location = New System.Drawing.Point(6, 201)
        Me.Label289.Name = "Label289"
        Me.Label289.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label289.Size = New System.Drawing.Size(116, 18)
        Me.Label289.TabIndex = 243
        Me.Label289.Text = "esr_m0_vc1"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m1_vc3_TextBox
        '
        Me.esr_m1_vc3_TextBox.AcceptsReturn = True
        Me.esr_m1_vc3_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc3_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc3_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc3_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc3_TextBox.Location = New System.Drawing.Point(125, 415)
        Me.esr_m1_vc3_TextBox.MaxLength = 0
        Me.esr_m1_vc3_TextBox.Name = "esr_m1_vc3_TextBox"
        Me.esr_m1_vc3_TextBox.ReadOnly = True
        Me.esr_m1_vc3_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc3_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m1_vc3_TextBox.TabIndex = 257
        Me.esr_m1_vc3_TextBox.TabStop = False
        Me.esr_m1_vc3_TextBox.Text = ""
        Me.esr_m1_vc3_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label288.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label288.Location = New System.Drawing.Point(6, 261)
        Me.Label288.Name = "Label288"
        Me.Label288.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label288.Size = New System.Drawing.Size(116, 18)
        Me.Label288.TabIndex = 235
        Me.Label288.Text = "esr_m0_vc3"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label274.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label274.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label274.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label274.Location = New System.Drawing.Point(6, 419)
        Me.Label274.Name = "Label274"
        Me.Label274.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label274.Size = New System.Drawing.Size(116, 18)
        Me.Label274.TabIndex = 259
        Me.Label274.Text = "esr_m1_vc3"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'esr_m0_vc1_TextBox
        '
        Me.esr_m0_vc1_TextBox.AcceptsReturn = True
        Me.esr_m0_vc1_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc1_TextBox.Location = New System.Drawing.Point(126, 197)
        Me.esr_m0_vc1_TextBox.MaxLength = 0
        Me.esr_m0_vc1_TextBox.Name = "esr_m0_vc1_TextBox"
        Me.esr_m0_vc1_TextBox.ReadOnly = True
        Me.esr_m0_vc1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m0_vc1_TextBox.TabIndex = 241
        Me.esr_m0_vc1_TextBox.TabStop = False
        Me.esr_m0_vc1_TextBox.Text = ""
        Me.esr_m0_vc1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(184, 419)
        Me.Label275.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(20, 18)
        Me.Label275.TabIndex = 256
        Me.Label275.Text = "V"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(185, 261)
        Me.Label287.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(20, 18)
        Me.Label287.TabIndex = 232
        Me.Label287.Text = "V"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m0_vc1_hex_TextBox
        '
        Me.esr_m0_vc1_hex_TextBox.AcceptsReturn = True
        Me.esr_m0_vc1_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc1_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc1_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc1_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc1_hex_TextBox.Location = New System.Drawing.Point(260, 197)
        Me.esr_m0_vc1_hex_TextBox.MaxLength = 0
        Me.esr_m0_vc1_hex_TextBox.Name = "esr_m0_vc1_hex_TextBox"
        Me.esr_m0_vc1_hex_TextBox.ReadOnly = True
        Me.esr_m0_vc1_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc1_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m0_vc1_hex_TextBox.TabIndex = 242
        Me.esr_m0_vc1_hex_TextBox.TabStop = False
        Me.esr_m0_vc1_hex_TextBox.Text = "0000"
        Me.esr_m0_vc1_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m0_vc4_hex_TextBox
        '
        Me.esr_m0_vc4_hex_TextBox.AcceptsReturn = True
        Me.esr_m0_vc4_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc4_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc4_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc4_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc4_hex_TextBox.Location = New System.Drawing.Point(260, 287)
        Me.esr_m0_vc4_hex_TextBox.MaxLength = 0
        Me.esr_m0_vc4_hex_TextBox.Name = "esr_m0_vc4_hex_TextBox"
        Me.esr_m0_vc4_hex_TextBox.ReadOnly = True
        Me.esr_m0_vc4_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc4_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m0_vc4_hex_TextBox.TabIndex = 230
        Me.esr_m0_vc4_hex_TextBox.TabStop = False
        Me.esr_m0_vc4_hex_TextBox.Text = "0000"
        Me.esr_m0_vc4_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(184, 452)
        Me.Label286.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(20, 18)
        Me.Label286.TabIndex = 244
        Me.Label286.Text = "V"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m0_vc4_TextBox
        '
        Me.esr_m0_vc4_TextBox.AcceptsReturn = True
        Me.esr_m0_vc4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m0_vc4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m0_vc4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m0_vc4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m0_vc4_TextBox.Location = New System.Drawing.Point(125, 287)
        Me.esr_m0_vc4_TextBox.MaxLength = 0
        Me.esr_m0_vc4_TextBox.Name = "esr_m0_vc4_TextBox"
        Me.esr_m0_vc4_TextBox.ReadOnly = True
        Me.esr_m0_vc4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m0_vc4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m0_vc4_TextBox.TabIndex = 229
        Me.esr_m0_vc4_TextBox.TabStop = False
        Me.esr_m0_vc4_TextBox.Text = ""
        Me.esr_m0_vc4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label285.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label285.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label285.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label285.Location = New System.Drawing.Point(6, 451)
        Me.Label285.Name = "Label285"
        Me.Label285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label285.Size = New System.Drawing.Size(116, 18)
        Me.Label285.TabIndex = 247
        Me.Label285.Text = "esr_m1_vc4"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(185, 291)
        Me.Label284.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(20, 18)
        Me.Label284.TabIndex = 228
        Me.Label284.Text = "V"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m1_vc4_TextBox
        '
        Me.esr_m1_vc4_TextBox.AcceptsReturn = True
        Me.esr_m1_vc4_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc4_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc4_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc4_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc4_TextBox.Location = New System.Drawing.Point(125, 447)
        Me.esr_m1_vc4_TextBox.MaxLength = 0
        Me.esr_m1_vc4_TextBox.Name = "esr_m1_vc4_TextBox"
        Me.esr_m1_vc4_TextBox.ReadOnly = True
        Me.esr_m1_vc4_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc4_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m1_vc4_TextBox.TabIndex = 245
        Me.esr_m1_vc4_TextBox.TabStop = False
        Me.esr_m1_vc4_TextBox.Text = ""
        Me.esr_m1_vc4_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m1_vc4_hex_TextBox
        '
        Me.esr_m1_vc4_hex_TextBox.AcceptsReturn = True
        Me.esr_m1_vc4_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc4_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc4_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc4_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc4_hex_TextBox.Location = New System.Drawing.Point(260, 447)
        Me.esr_m1_vc4_hex_TextBox.MaxLength = 0
        Me.esr_m1_vc4_hex_TextBox.Name = "esr_m1_vc4_hex_TextBox"
        Me.esr_m1_vc4_hex_TextBox.ReadOnly = True
        Me.esr_m1_vc4_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc4_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m1_vc4_hex_TextBox.TabIndex = 246
        Me.esr_m1_vc4_hex_TextBox.TabStop = False
        Me.esr_m1_vc4_hex_TextBox.Text = "0000"
        Me.esr_m1_vc4_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'esr_m1_vc1_hex_TextBox
        '
        Me.esr_m1_vc1_hex_TextBox.AcceptsReturn = True
        Me.esr_m1_vc1_hex_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc1_hex_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc1_hex_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc1_hex_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc1_hex_TextBox.Location = New System.Drawing.Point(260, 353)
        Me.esr_m1_vc1_hex_TextBox.MaxLength = 0
        Me.esr_m1_vc1_hex_TextBox.Name = "esr_m1_vc1_hex_TextBox"
        Me.esr_m1_vc1_hex_TextBox.ReadOnly = True
        Me.esr_m1_vc1_hex_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc1_hex_TextBox.Size = New System.Drawing.Size(50, 26)
        Me.esr_m1_vc1_hex_TextBox.TabIndex = 250
        Me.esr_m1_vc1_hex_TextBox.TabStop = False
        Me.esr_m1_vc1_hex_TextBox.Text = "0000"
        Me.esr_m1_vc1_hex_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(184, 357)
        Me.Label283.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(20, 18)
        Me.Label283.TabIndex = 248
        Me.Label283.Text = "V"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esr_m1_vc1_TextBox
        '
        Me.esr_m1_vc1_TextBox.AcceptsReturn = True
        Me.esr_m1_vc1_TextBox.BackColor = System.Drawing.Color.LightGray
        Me.esr_m1_vc1_TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esr_m1_vc1_TextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esr_m1_vc1_TextBox.ForeColor = System.Drawing.Color.Black
        Me.esr_m1_vc1_TextBox.Location = New System.Drawing.Point(125, 353)
        Me.esr_m1_vc1_TextBox.MaxLength = 0
        Me.esr_m1_vc1_TextBox.Name = "esr_m1_vc1_TextBox"
        Me.esr_m1_vc1_TextBox.ReadOnly = True
        Me.esr_m1_vc1_TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esr_m1_vc1_TextBox.Size = New System.Drawing.Size(59, 26)
        Me.esr_m1_vc1_TextBox.TabIndex = 249
        Me.esr_m1_vc1_TextBox.TabStop = False
        Me.esr_m1_vc1_TextBox.Text = ""
        Me.esr_m1_vc1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label282.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label282.Location = New System.Drawing.Point(6, 357)
        Me.Label282.Name = "Label282"
        Me.Label282.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label282.Size = New System.Drawing.Size(116, 18)
        Me.Label282.TabIndex = 251
        Me.Label282.Text = "esr_m1_vc1"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Cap_Cap4_TextBox)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap4_Units_Label)
        Me.GroupBox10.Controls.Add(Me.Label338)
        Me.GroupBox10.Controls.Add(Me.Esr_Cap4_TextBox)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap3_TextBox)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap3_Units_Label)
        Me.GroupBox10.Controls.Add(Me.Label336)
        Me.GroupBox10.Controls.Add(Me.Esr_Cap3_TextBox)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap2_TextBox)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap2_Units_Label)
        Me.GroupBox10.Controls.Add(Me.Label334)
        Me.GroupBox10.Controls.Add(Me.Esr_Cap2_TextBox)
        Me.GroupBox10.Controls.Add(Me.Label329)
        Me.GroupBox10.Controls.Add(Me.Label330)
        Me.GroupBox10.Controls.Add(Me.Label331)
        Me.GroupBox10.Controls.Add(Me.Label332)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap1_TextBox)
        Me.GroupBox10.Controls.Add(Me.Cap_Cap1_Units_Label)
        Me.GroupBox10.Controls.Add(Me.Label328)
        Me.GroupBox10.Controls.Add(Me.Label318)

    End Sub
End Class
