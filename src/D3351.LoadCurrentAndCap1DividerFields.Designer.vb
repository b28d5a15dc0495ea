Partial Class D3351
    Inherits System.Windows.Forms.Form

    Public WithEvents Label198 As System.Windows.Forms.Label
    Public WithEvents ITestTotalval As System.Windows.Forms.TextBox
    Public WithEvents Label199 As System.Windows.Forms.Label
    Public WithEvents Label194 As System.Windows.Forms.Label
    Public WithEvents IBalval As System.Windows.Forms.TextBox
    Public WithEvents Label195 As System.Windows.Forms.Label
    Public WithEvents Label196 As System.Windows.Forms.Label
    Public WithEvents RBalval As System.Windows.Forms.TextBox
    Public WithEvents Label197 As System.Windows.Forms.Label
    Public WithEvents Label182 As System.Windows.Forms.Label
    Public WithEvents IEXTval As System.Windows.Forms.TextBox
    Public WithEvents Label183 As System.Windows.Forms.Label
    Public WithEvents Label184 As System.Windows.Forms.Label
    Public WithEvents REXTval As System.Windows.Forms.TextBox
    Public WithEvents Label185 As System.Windows.Forms.Label
    Public WithEvents Label130 As System.Windows.Forms.Label
    Public WithEvents IBoostval As System.Windows.Forms.TextBox
    Public WithEvents Label180 As System.Windows.Forms.Label
    Public WithEvents CAP1VDBox As System.Windows.Forms.TextBox
    Public WithEvents Label187 As System.Windows.Forms.Label
    Public WithEvents Label188 As System.Windows.Forms.Label
    Public WithEvents Label189 As System.Windows.Forms.Label
    Public WithEvents RupCAP1tol As System.Windows.Forms.TextBox
    Public WithEvents RloCAP1tol As System.Windows.Forms.TextBox
    Public WithEvents RloCAP1val As System.Windows.Forms.TextBox
    Public WithEvents RupCAP1val As System.Windows.Forms.TextBox
    Public WithEvents Label190 As System.Windows.Forms.Label
    Public WithEvents Label191 As System.Windows.Forms.Label
    Public WithEvents Label192 As System.Windows.Forms.Label
    Public WithEvents Label193 As System.Windows.Forms.Label
    Private WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Public WithEvents ADC_Enab_Backup_Label As System.Windows.Forms.Label
    Public WithEvents ADC_Enab_Charging_Label As System.Windows.Forms.Label
End Class
