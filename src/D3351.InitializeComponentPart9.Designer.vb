#Region "Imports"

Imports System.ComponentModel

#End Region ' Imports

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.LabelICUC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCCapOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCCapOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCCapOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCCapOV.Location = New System.Drawing.Point(202, 99)
        Me.CheckCCapOV.Name = "CheckCCapOV"
        Me.CheckCCapOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCCapOV.TabIndex = 245
        Me.CheckCCapOV.Text = "0"
        Me.CheckCCapOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCCapOV.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(76, 25)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 18)
        Me.Label5.TabIndex = 189
        Me.Label5.Text = "ALARM (Bit)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelVCAPUV
        '
        Me.LabelVCAPUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVCAPUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVCAPUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVCAPUV.Location = New System.Drawing.Point(59, 342)
        Me.LabelVCAPUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVCAPUV.Name = "LabelVCAPUV"
        Me.LabelVCAPUV.Size = New System.Drawing.Size(142, 27)
        Me.LabelVCAPUV.TabIndex = 223
        Me.LabelVCAPUV.Text = "VCAP UV (0)"
        Me.LabelVCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVOUTUV
        '
        Me.LabelVOUTUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVOUTUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVOUTUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVOUTUV.Location = New System.Drawing.Point(59, 287)
        Me.LabelVOUTUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVOUTUV.Name = "LabelVOUTUV"
        Me.LabelVOUTUV.Size = New System.Drawing.Size(142, 27)
        Me.LabelVOUTUV.TabIndex = 213
        Me.LabelVOUTUV.Text = "VOUT UV (0)"
        Me.LabelVOUTUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVINOV
        '
        Me.LabelVINOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVINOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVINOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVINOV.Location = New System.Drawing.Point(59, 370)
        Me.LabelVINOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVINOV.Name = "LabelVINOV"
        Me.LabelVINOV.Size = New System.Drawing.Size(142, 27)
        Me.LabelVINOV.TabIndex = 228
        Me.LabelVINOV.Text = "VIN OV (0)"
        Me.LabelVINOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckCGPMonUV
        '
        Me.CheckCGPMonUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCGPMonUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCGPMonUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCGPMonUV.Location = New System.Drawing.Point(202, 451)
        Me.CheckCGPMonUV.Name = "CheckCGPMonUV"
        Me.CheckCGPMonUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCGPMonUV.TabIndex = 242
        Me.CheckCGPMonUV.Text = "0"
        Me.CheckCGPMonUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCGPMonUV.UseVisualStyleBackColor = False
        '
        'CheckMESRHi
        '
        Me.CheckMESRHi.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMESRHi.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMESRHi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMESRHi.Location = New System.Drawing.Point(7, 47)
        Me.CheckMESRHi.Name = "CheckMESRHi"
        Me.CheckMESRHi.Size = New System.Drawing.Size(51, 27)
        Me.CheckMESRHi.TabIndex = 194
        Me.CheckMESRHi.Text = "0"
        Me.CheckMESRHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMESRHi.UseVisualStyleBackColor = False
        '
        'CheckCVOUTOV
        '
        Me.CheckCVOUTOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVOUTOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVOUTOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVOUTOV.Location = New System.Drawing.Point(202, 260)
        Me.CheckCVOUTOV.Name = "CheckCVOUTOV"
        Me.CheckCVOUTOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCVOUTOV.TabIndex = 211
        Me.CheckCVOUTOV.Text = "0"
        Me.CheckCVOUTOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVOUTOV.UseVisualStyleBackColor = False
        '
        'CheckMVINUV
        '
        Me.CheckMVINUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVINUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVINUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVINUV.Location = New System.Drawing.Point(7, 397)
        Me.CheckMVINUV.Name = "CheckMVINUV"
        Me.CheckMVINUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMVINUV.TabIndex = 232
        Me.CheckMVINUV.Text = "0"
        Me.CheckMVINUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVINUV.UseVisualStyleBackColor = False
        '
        'CheckCVINOV
        '
        Me.CheckCVINOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVINOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVINOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVINOV.Location = New System.Drawing.Point(202, 369)
        Me.CheckCVINOV.Name = "CheckCVINOV"
        Me.CheckCVINOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckCVINOV.TabIndex = 229
        Me.CheckCVINOV.Text = "0"
        Me.CheckCVINOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVINOV.UseVisualStyleBackColor = False
        '
        'CheckCDTCold
        '
        Me.CheckCDTCold.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCDTCold.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCDTCold.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCDTCold.Location = New System.Drawing.Point(202, 233)
        Me.CheckCDTCold.Name = "CheckCDTCold"
        Me.CheckCDTCold.Size = New System.Drawing.Size(51, 27)
        Me.CheckCDTCold.TabIndex = 202
        Me.CheckCDTCold.Text = "0"
        Me.CheckCDTCold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCDTCold.UseVisualStyleBackColor = False
        '
        'CheckMICUC
        '
        Me.CheckMICUC.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMICUC.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMICUC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMICUC.Location = New System.Drawing.Point(7, 180)
        Me.CheckMICUC.Name = "CheckMICUC"
        Me.CheckMICUC.Size = New System.Drawing.Size(51, 27)
        Me.CheckMICUC.TabIndex = 203
        Me.CheckMICUC.Text = "0"
        Me.CheckMICUC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMICUC.UseVisualStyleBackColor = False
        '
        'LabelCAPOV
        '
        Me.LabelCAPOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPOV.Location = New System.Drawing.Point(59, 99)
        Me.LabelCAPOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPOV.Name = "LabelCAPOV"
        Me.LabelCAPOV.Size = New System.Drawing.Size(142, 27)
        Me.LabelCAPOV.TabIndex = 244
        Me.LabelCAPOV.Text = "CAP OV (0)"
        Me.LabelCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMVINOV
        '
        Me.CheckMVINOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVINOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVINOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVINOV.Location = New System.Drawing.Point(7, 369)
        Me.CheckMVINOV.Name = "CheckMVINOV"
        Me.CheckMVINOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMVINOV.TabIndex = 226
        Me.CheckMVINOV.Text = "0"
        Me.CheckMVINOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVINOV.UseVisualStyleBackColor = False
        '
        'CheckCCAPLo
        '
        Me.CheckCCAPLo.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCCAPLo.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCCAPLo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCCAPLo.Location = New System.Drawing.Point(202, 72)
        Me.CheckCCAPLo.Name = "CheckCCAPLo"
        Me.CheckCCAPLo.Size = New System.Drawing.Size(51, 27)
        Me.CheckCCAPLo.TabIndex = 193
        Me.CheckCCAPLo.Text = "0"
        Me.CheckCCAPLo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCCAPLo.UseVisualStyleBackColor = False
        '
        'CheckMVOUTUV
        '
        Me.CheckMVOUTUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVOUTUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVOUTUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVOUTUV.Location = New System.Drawing.Point(7, 287)
        Me.CheckMVOUTUV.Name = "CheckMVOUTUV"
        Me.CheckMVOUTUV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMVOUTUV.TabIndex = 212
        Me.CheckMVOUTUV.Text = "0"
        Me.CheckMVOUTUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVOUTUV.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(204, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 20)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "Clear"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckMCAPOV
        '
        Me.CheckMCAPOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMCAPOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMCAPOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMCAPOV.Location = New System.Drawing.Point(7, 99)
        Me.CheckMCAPOV.Name = "CheckMCAPOV"
        Me.CheckMCAPOV.Size = New System.Drawing.Size(51, 27)
        Me.CheckMCAPOV.TabIndex = 243
        Me.CheckMCAPOV.Text = "0"
        Me.CheckMCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMCAPOV.UseVisualStyleBackColor = False
        '
        'Monitor_superTabItem
        '
        Me.Monitor_superTabItem.AttachedControl = Me.superTabControlPanel15
        Me.Monitor_superTabItem.CloseButtonVisible = False
        Me.Monitor_superTabItem.GlobalItem = False
        Me.Monitor_superTabItem.Name = "Monitor_superTabItem"
        Me.Monitor_superTabItem.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Orange
        Me.Monitor_superTabItem.Text = "Status/Alarms"
        '
        'superTabControlPanel26
        '
        Me.superTabControlPanel26.Controls.Add(Me.cmdARestore)
        Me.superTabControlPanel26.Controls.Add(Me.cmdAApply)
        Me.superTabControlPanel26.Controls.Add(Me.cmdACancel)
        Me.superTabControlPanel26.Controls.Add(Me.DTempColdbox)
        Me.superTabControlPanel26.Controls.Add(Me.Label100)
        Me.superTabControlPanel26.Controls.Add(Me.DTempHotReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.DTempHotWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label101)
        Me.superTabControlPanel26.Controls.Add(Me.Label102)
        Me.superTabControlPanel26.Controls.Add(Me.DTempHotBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label103)
        Me.superTabControlPanel26.Controls.Add(Me.DTempColdReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.DTempColdWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label104)
        Me.superTabControlPanel26.Controls.Add(Me.Label105)
        Me.superTabControlPanel26.Controls.Add(Me.Label121)
        Me.superTabControlPanel26.Controls.Add(Me.Label122)
        Me.superTabControlPanel26.Controls.Add(Me.Label89)
        Me.superTabControlPanel26.Controls.Add(Me.Label90)
        Me.superTabControlPanel26.Controls.Add(Me.Label106)
        Me.superTabControlPanel26.Controls.Add(Me.GPIOVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.GPIOVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label107)
        Me.superTabControlPanel26.Controls.Add(Me.Label108)
        Me.superTabControlPanel26.Controls.Add(Me.GPIOVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label109)
        Me.superTabControlPanel26.Controls.Add(Me.GPIUVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.GPIUVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label110)
        Me.superTabControlPanel26.Controls.Add(Me.Label111)
        Me.superTabControlPanel26.Controls.Add(Me.GPIUVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label91)
        Me.superTabControlPanel26.Controls.Add(Me.Label112)
        Me.superTabControlPanel26.Controls.Add(Me.CAPOVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.CAPOVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label113)
        Me.superTabControlPanel26.Controls.Add(Me.Label114)
        Me.superTabControlPanel26.Controls.Add(Me.CAPOVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label115)
        Me.superTabControlPanel26.Controls.Add(Me.CAPUVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.CAPUVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label116)
        Me.superTabControlPanel26.Controls.Add(Me.Label117)
        Me.superTabControlPanel26.Controls.Add(Me.Label96)
        Me.superTabControlPanel26.Controls.Add(Me.ESRHIReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.ESRHIWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label98)
        Me.superTabControlPanel26.Controls.Add(Me.Label93)
        Me.superTabControlPanel26.Controls.Add(Me.CAPLOReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.CAPLOWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label94)
        Me.superTabControlPanel26.Controls.Add(Me.Label63)
        Me.superTabControlPanel26.Controls.Add(Me.Label82)
        Me.superTabControlPanel26.Controls.Add(Me.ICHRGUCBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label64)
        Me.superTabControlPanel26.Controls.Add(Me.ICHRGUCWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.ICHRGUCReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label79)
        Me.superTabControlPanel26.Controls.Add(Me.Label83)
        Me.superTabControlPanel26.Controls.Add(Me.Label66)
        Me.superTabControlPanel26.Controls.Add(Me.Label61)
        Me.superTabControlPanel26.Controls.Add(Me.VCAPUVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label78)
        Me.superTabControlPanel26.Controls.Add(Me.VCAPUVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.VCAPUVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label77)
        Me.superTabControlPanel26.Controls.Add(Me.VCAPOVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label68)
        Me.superTabControlPanel26.Controls.Add(Me.VCAPOVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.VCAPOVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label49)
        Me.superTabControlPanel26.Controls.Add(Me.VOUTOVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.VOUTOVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label50)
        Me.superTabControlPanel26.Controls.Add(Me.Label51)
        Me.superTabControlPanel26.Controls.Add(Me.VOUTOVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label43)
        Me.superTabControlPanel26.Controls.Add(Me.VOUTUVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.VOUTUVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label44)
        Me.superTabControlPanel26.Controls.Add(Me.Label45)
        Me.superTabControlPanel26.Controls.Add(Me.VOUTUVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label39)
        Me.superTabControlPanel26.Controls.Add(Me.IINOCValBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label53)
        Me.superTabControlPanel26.Controls.Add(Me.IINOCReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.IINOCWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label54)
        Me.superTabControlPanel26.Controls.Add(Me.Label55)
        Me.superTabControlPanel26.Controls.Add(Me.IINOCBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label67)
        Me.superTabControlPanel26.Controls.Add(Me.Label40)
        Me.superTabControlPanel26.Controls.Add(Me.Label41)
        Me.superTabControlPanel26.Controls.Add(Me.Label47)
        Me.superTabControlPanel26.Controls.Add(Me.VINOVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.VINOVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label48)
        Me.superTabControlPanel26.Controls.Add(Me.Label52)
        Me.superTabControlPanel26.Controls.Add(Me.VINOVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label56)
        Me.superTabControlPanel26.Controls.Add(Me.VINUVReadBox)
        Me.superTabControlPanel26.Controls.Add(Me.VINUVWriteBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label58)
        Me.superTabControlPanel26.Controls.Add(Me.Label59)
        Me.superTabControlPanel26.Controls.Add(Me.VINUVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label99)
        Me.superTabControlPanel26.Controls.Add(Me.Label95)
        Me.superTabControlPanel26.Controls.Add(Me.Label65)
        Me.superTabControlPanel26.Controls.Add(Me.Label80)
        Me.superTabControlPanel26.Controls.Add(Me.Label69)
        Me.superTabControlPanel26.Controls.Add(Me.CAPLOBox)
        Me.superTabControlPanel26.Controls.Add(Me.ESRHIBox)
        Me.superTabControlPanel26.Controls.Add(Me.CAPUVBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label92)
        Me.superTabControlPanel26.Controls.Add(Me.Label123)
        Me.superTabControlPanel26.Controls.Add(Me.ICHRGUCValBox)
        Me.superTabControlPanel26.Controls.Add(Me.Label62)
        Me.superTabControlPanel26.Controls.Add(Me.Label57)
        Me.superTabControlPanel26.Controls.Add(Me.Label13)
        Me.superTabControlPanel26.Controls.Add(Me.Label42)
        Me.superTabControlPanel26.Controls.Add(Me.Label46)
        Me.superTabControlPanel26.Controls.Add(Me.Cap_Lo_Units_Label)
        Me.superTabControlPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel26.Location = New System.Drawing.Point(0, 22)
        Me.superTabControlPanel26.Name = "superTabControlPanel26"
        Me.superTabControlPanel26.Size = New System.Drawing.Size(653, 645)
        Me.superTabControlPanel26.TabIndex = 0
        Me.superTabControlPanel26.TabItem = Me.Alarms_superTabItem
        Me.superTabControlPanel26.Visible = False
        '
        'cmdARestore
        '
        Me.cmdARestore.BackColor = System.Drawing.SystemColors.Control
        Me.cmdARestore.Location = New System.Drawing.Point(348, 612)
        Me.cmdARestore.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdARestore.Name = "cmdARestore"
        Me.cmdARestore.Size = New System.Drawing.Size(136, 26)
        Me.cmdARestore.TabIndex = 557
        Me.cmdARestore.Text = "Restore Defaults"
        Me.cmdARestore.UseVisualStyleBackColor = False
        '
        'cmdAApply
        '
        Me.cmdAApply.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAApply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAApply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAApply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAApply.Location = New System.Drawing.Point(169, 612)
        Me.cmdAApply.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAApply.Name = "cmdAApply"
        Me.cmdAApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAApply.Size = New System.Drawing.Size(74, 26)
        Me.cmdAApply.TabIndex = 555
        Me.cmdAApply.Text = "Apply"
        Me.cmdAApply.UseVisualStyleBackColor = False
        '
        'cmdACancel
        '
        Me.cmdACancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdACancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdACancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdACancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdACancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdACancel.Location = New System.Drawing.Point(259, 612)
        Me.cmdACancel.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdACancel.Name = "cmdACancel"
        Me.cmdACancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdACancel.Size = New System.Drawing.Size(74, 26)
        Me.cmdACancel.TabIndex = 554
        Me.cmdACancel.Text = "Cancel"
        Me.cmdACancel.UseVisualStyleBackColor = False
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(465, 425)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(83, 38)
        Me.Label100.TabIndex = 550
        Me.Label100.Text = "Die Temp Hot"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(483, 493)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(47, 18)
        Me.Label101.TabIndex = 549
        Me.Label101.Text = "Write"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(481, 542)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(50, 17)
        Me.Label102.TabIndex = 548
        Me.Label102.Text = "Read"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(377, 425)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(85, 38)
        Me.Label103.TabIndex = 544
        Me.Label103.Text = "Die Temp Cold"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(396, 493)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(47, 18)
        Me.Label104.TabIndex = 543
        Me.Label104.Text = "Write"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(394, 542)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(50, 17)
        Me.Label105.TabIndex = 542
        Me.Label105.Text = "Read"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(448, 469)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(31, 18)
        Me.Label121.TabIndex = 551
        Me.Label121.Text = "°C"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(495, 467)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(23, 18)
        Me.Label122.TabIndex = 552
        Me.Label122.Text = "°C"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(349, 469)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(14, 18)
        Me.Label89.TabIndex = 538
        Me.Label89.Text = "V"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(251, 470)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(14, 18)
        Me.Label90.TabIndex = 537
        Me.Label90.Text = "V"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(285, 446)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(65, 17)
        Me.Label106.TabIndex = 536
        Me.Label106.Text = "GPI OV"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(294, 493)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(47, 18)
        Me.Label107.TabIndex = 535
        Me.Label107.Text = "Write"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(292, 542)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(50, 17)
        Me.Label108.TabIndex = 534
        Me.Label108.Text = "Read"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(186, 447)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(65, 17)
        Me.Label109.TabIndex = 530
        Me.Label109.Text = "GPI UV"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(195, 494)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(47, 18)
        Me.Label110.TabIndex = 529
        Me.Label110.Text = "Write"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(193, 543)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(50, 17)
        Me.Label111.TabIndex = 528
        Me.Label111.Text = "Read"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(162, 471)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(14, 18)
        Me.Label91.TabIndex = 524
        Me.Label91.Text = "V"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(91, 445)
        Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(74, 18)
        Me.Label112.TabIndex = 522
        Me.Label112.Text = "CAP OV"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(105, 493)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(47, 18)
        Me.Label113.TabIndex = 521
        Me.Label113.Text = "Write"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(103, 542)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(50, 17)
        Me.Label114.TabIndex = 520
        Me.Label114.Text = "Read"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(4, 442)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(74, 21)
        Me.Label115.TabIndex = 516
        Me.Label115.Text = "CAP UV"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(18, 493)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(47, 18)
        Me.Label116.TabIndex = 515
        Me.Label116.Text = "Write"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(16, 542)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(50, 17)
        Me.Label117.TabIndex = 514
        Me.Label117.Text = "Read"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(285, 233)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(65, 18)
        Me.Label96.TabIndex = 509
        Me.Label96.Text = "ESR HI"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(294, 281)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(47, 18)
        Me.Label98.TabIndex = 508
        Me.Label98.Text = "Write"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(181, 234)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(75, 18)
        Me.Label93.TabIndex = 490
        Me.Label93.Text = "CAP LO"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(195, 282)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(47, 18)
        Me.Label94.TabIndex = 489
        Me.Label94.Text = "Write"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(387, 213)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 38)
        Me.Label63.TabIndex = 458
        Me.Label63.Text = "ICHRG UC"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(452, 387)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(35, 18)
        Me.Label82.TabIndex = 461
        Me.Label82.Text = "mV"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(396, 281)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(47, 18)
        Me.Label64.TabIndex = 457
        Me.Label64.Text = "Write"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(452, 259)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(18, 18)
        Me.Label79.TabIndex = 462
        Me.Label79.Text = "A"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region

End Class
