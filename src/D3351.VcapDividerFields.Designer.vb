Partial Class D3351
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdApply As System.Windows.Forms.Button
    Public WithEvents cmdRCancel As System.Windows.Forms.Button
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents VCAPMaxBox As System.Windows.Forms.TextBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents RloVCAPsens As System.Windows.Forms.TextBox
    Public WithEvents SenssumVCAP As System.Windows.Forms.TextBox
    Public WithEvents LDO1SenSumLabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPsens As System.Windows.Forms.TextBox
    Public WithEvents LDO1RloTolLabel As System.Windows.Forms.Label
    Public WithEvents LDO1RupTolLabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPsenslabel As System.Windows.Forms.Label
    Public WithEvents RloVCAPsenslabel As System.Windows.Forms.Label
    Public WithEvents SensumVCAPLabel As System.Windows.Forms.Label
    Public WithEvents Label125 As System.Windows.Forms.Label
    Public WithEvents Label126 As System.Windows.Forms.Label
    Public WithEvents RupVCAPtol As System.Windows.Forms.TextBox
    Public WithEvents RloVCAPtol As System.Windows.Forms.TextBox
    Public WithEvents RloVCAPval As System.Windows.Forms.TextBox
    Public WithEvents RupVCAPval As System.Windows.Forms.TextBox
    Public WithEvents RloVCAPtollabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPvallabel As System.Windows.Forms.Label
    Public WithEvents RloVCAPvallabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPtollabel As System.Windows.Forms.Label
    Public WithEvents Label135 As System.Windows.Forms.Label
    Public WithEvents IINval As System.Windows.Forms.TextBox
    Public WithEvents Label136 As System.Windows.Forms.Label
End Class
