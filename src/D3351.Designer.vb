Option Explicit On
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D3351
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Cap_Units_Label As System.Windows.Forms.Label
    Friend WithEvents WriteStopButton As System.Windows.Forms.Button
    Friend WithEvents UpdateButton As System.Windows.Forms.Button
    Friend WithEvents ReadSelectedButton As System.Windows.Forms.Button
    Friend WithEvents ReadAllButton As System.Windows.Forms.Button
    Friend WithEvents LabelBstCI As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckStartCAPESR As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMeasuring As System.Windows.Forms.Label
    Friend WithEvents ReadStatButton As System.Windows.Forms.Button
    Friend WithEvents CheckUpdateEN As System.Windows.Forms.CheckBox
    Friend WithEvents LabelAlarm As System.Windows.Forms.Label
    Friend WithEvents cmdSMBUS As Button
    Friend WithEvents Sys_Status_GroupBox As GroupBox
    Friend WithEvents Label37 As Label
    Friend WithEvents LabelCAPPG As Label
    Friend WithEvents chrg_status_vingd_Label As Label
    Friend WithEvents LabelBuckOn As Label
    Friend WithEvents chrg_status_chrg_ci_Label As Label
    Friend WithEvents LabelBoostOn As Label
    Friend WithEvents chrg_status_buck_en_Label As Label
    Friend WithEvents LabelCV As Label
    Friend WithEvents chrg_status_boost_en_Label As Label
    Friend WithEvents LabelInputIlim As Label
    Friend WithEvents LabelUVLO As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CheckCCAPUV As CheckBox
    Friend WithEvents CheckCVCAPOV As CheckBox
    Friend WithEvents LabelGPIOV As Label
    Friend WithEvents CheckMDTHot As CheckBox
    Friend WithEvents LabelDTHot As Label
    Friend WithEvents LabelIINOC As Label
    Friend WithEvents CheckMGPMonOV As CheckBox
    Friend WithEvents LabelVCAPOV As Label
    Friend WithEvents LabelCAPUV As Label
    Friend WithEvents CheckMVCAPUV As CheckBox
    Friend WithEvents CheckCGPMonOV As CheckBox
    Friend WithEvents CheckCIINOC As CheckBox
    Friend WithEvents LabelCAPLo As Label
    Friend WithEvents CheckCDTHot As CheckBox
    Friend WithEvents CheckMIINOC As CheckBox
    Friend WithEvents CheckCESRHi As CheckBox
    Friend WithEvents CheckMVCAPOV As CheckBox
    Friend WithEvents CheckMCAPUV As CheckBox
    Friend WithEvents CheckCVINUV As CheckBox
    Friend WithEvents CheckMGPMonUV As CheckBox
    Friend WithEvents CheckMVOUTOV As CheckBox
    Friend WithEvents CheckMCAPLo As CheckBox
    Friend WithEvents CheckMDTCold As CheckBox
    Friend WithEvents CheckCICUC As CheckBox
    Friend WithEvents LabelESRHi As Label
    Friend WithEvents CheckCVOUTUV As CheckBox
    Friend WithEvents CheckCCapOV As CheckBox
    Friend WithEvents LabelVINUV As Label
    Friend WithEvents LabelGPIUV As Label
    Friend WithEvents LabelVOUTOV As Label
    Friend WithEvents CheckCVCAPUV As CheckBox
    Friend WithEvents LabelDTCold As Label
    Friend WithEvents LabelICUC As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents LabelVCAPUV As Label
    Friend WithEvents LabelVOUTUV As Label
    Friend WithEvents LabelCAPOV As Label
    Friend WithEvents CheckMESRHi As CheckBox
    Friend WithEvents LabelVINOV As Label
    Friend WithEvents CheckCGPMonUV As CheckBox
    Friend WithEvents CheckCVOUTOV As CheckBox
    Friend WithEvents CheckMVINUV As CheckBox
    Friend WithEvents CheckCVINOV As CheckBox
    Friend WithEvents CheckCDTCold As CheckBox
    Friend WithEvents CheckMICUC As CheckBox
    Friend WithEvents CheckMVINOV As CheckBox
    Friend WithEvents CheckCCAPLo As CheckBox
    Friend WithEvents CheckMVOUTUV As CheckBox
    Friend WithEvents CheckMCAPOV As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RestoreRdefaults As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label151 As Label
    Friend WithEvents Current_and_OSC_Resistor_Settings_GroupBox As GroupBox
    Friend WithEvents cmdARestore As Button
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents LabelActive As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents CheckMActive As CheckBox
    Friend WithEvents CheckMPowerReturned As CheckBox
    Friend WithEvents Label87 As Label
    Friend WithEvents LabelPowerReturned As Label
    Friend WithEvents CheckMPowerFailed As CheckBox
    Friend WithEvents LabelPowerFailed As Label
    Friend WithEvents msk_mon_shunting_CheckBox As CheckBox
    Friend WithEvents mon_shunting_Label As Label
    Friend WithEvents LabelPending As Label
    Friend WithEvents msk_mon_meas_failed_CheckBox As CheckBox
    Friend WithEvents CheckMPending As CheckBox
    Friend WithEvents mon_meas_failed_Label As Label
    Friend WithEvents LabelCAPDone As Label
    Friend WithEvents CheckMESRDone As CheckBox
    Friend WithEvents CheckMCAPDone As CheckBox
    Friend WithEvents LabelESRDone As Label
    Friend WithEvents VCAPFB_DAC_GroupBox As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label35 As Label
    Friend WithEvents CheckGPIEn As CheckBox
    Friend WithEvents Label36 As Label
    Friend WithEvents CheckCAPStop As CheckBox
    Friend WithEvents Label181 As Label
    Friend WithEvents CheckCAPScale As CheckBox
    Friend WithEvents Label186 As Label
    Friend WithEvents DieTemp_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents DieTemp_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents GPImon_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents GPImon_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vout_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vout_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Iin_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Iin_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vin_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vin_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap1_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap1_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap2_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap2_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap3_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap3_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap4_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap4_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Ichrg_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Ichrg_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap_Bup_Enab_CheckBox As CheckBox
    Friend WithEvents Vcap_Chg_Enab_CheckBox As CheckBox
    Friend WithEvents ADC_Delay_Units_Label As Label
    Friend WithEvents Label271 As Label
    Friend WithEvents Label273 As Label
    Friend WithEvents Label275 As Label
    Friend WithEvents Label276 As Label
    Friend WithEvents Label280 As Label
    Friend WithEvents Label283 As Label
    Friend WithEvents Label284 As Label
    Friend WithEvents Label286 As Label
    Friend WithEvents Label287 As Label
    Friend WithEvents Label290 As Label
    Friend WithEvents Label291 As Label
    Friend WithEvents Label293 As Label
    Friend WithEvents Label295 As Label
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Cap_Cap1_Units_Label As Label
    Friend WithEvents Label328 As Label
    Friend WithEvents Label320 As Label
    Friend WithEvents Label322 As Label
    Friend WithEvents Label323 As Label
    Friend WithEvents Label325 As Label
    Friend WithEvents Label308 As Label
    Friend WithEvents Label311 As Label
    Friend WithEvents Label313 As Label
    Friend WithEvents Label314 As Label
    Friend WithEvents Label316 As Label
    Friend WithEvents Label296 As Label
    Friend WithEvents Label299 As Label
    Friend WithEvents Label301 As Label
    Friend WithEvents Label302 As Label
    Friend WithEvents Label304 As Label
    Friend WithEvents Cap_Cap4_Units_Label As Label
    Friend WithEvents Label338 As Label
    Friend WithEvents Cap_Cap3_Units_Label As Label
    Friend WithEvents Label336 As Label
    Friend WithEvents Cap_Cap2_Units_Label As Label
    Friend WithEvents Label334 As Label
    Friend WithEvents Cap_Details_GroupBox As GroupBox
    Friend WithEvents ESR_Details_GroupBox As GroupBox
    Friend WithEvents Hot_Swap_Disable_CheckBox As CheckBox
    Friend WithEvents Measure_Method_Label As Label
    Friend WithEvents Measure_Method_CheckBox As CheckBox
    Friend WithEvents Charger_Disable_Label As Label
    Friend WithEvents Charger_Disable_CheckBox As CheckBox
    Friend WithEvents Boost_Disable_Label As Label
    Friend WithEvents Boost_Disable_CheckBox As CheckBox
    Friend WithEvents Shunt_Disable_Label As Label
    Friend WithEvents Shunt_Disable_CheckBox As CheckBox
    Friend WithEvents Force_ITST_Label As Label
    Friend WithEvents Force_ITST_CheckBox As CheckBox
    Friend WithEvents ADC_Delays_GroupBox As GroupBox
    Friend WithEvents ADC_Enable_GroupBox As GroupBox
    Friend WithEvents mon_disable_charger_Label As Label
    Friend WithEvents msk_mon_disable_charger_CheckBox As CheckBox
    Friend WithEvents mon_cap_meas_active_Label As Label
    Friend WithEvents msk_mon_cap_meas_active_CheckBox As CheckBox
    Friend WithEvents mon_balancing_Label As Label
    Friend WithEvents msk_mon_balancing_CheckBox As CheckBox
    Friend WithEvents msk_boost_shutdown_CheckBox As CheckBox
    Friend WithEvents mon_boost_shutdown_Label As Label
    Friend WithEvents mon_esr_meas_active_Label As Label
    Friend WithEvents msk_mon_esr_meas_active_CheckBox As CheckBox
    Friend WithEvents mon_cap_precharge_Label As Label
    Friend WithEvents msk_mon_reset_CheckBox As CheckBox
    Friend WithEvents msk_mon_cap_precharge_CheckBox As CheckBox
    Friend WithEvents mon_reset_Label As Label
    Friend WithEvents SuperTabControlPanel5 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabControlPanel6 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents Event_Log_ListBox As ListBox
    Friend WithEvents Event_Log_SuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents Event_Log_Clear_CheckBox As CheckBox
    Friend WithEvents Event_Log_Clear_Button As Button
    Friend WithEvents Min_Voltage_GroupBox As GroupBox
    Friend WithEvents Min_Voltage_Units_Label As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Board_Config_TextBox As TextBox
    Friend WithEvents OBDEREN3351_Rev_Label As Label
    Friend WithEvents OBDEREN3351_Rev_TextBox As TextBox
    Friend WithEvents Board_Config_Label As Label
    Friend WithEvents VSHUNT_GroupBox As GroupBox
    Friend WithEvents CheckMScheduled As CheckBox
    Friend WithEvents Unused_Label As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents next_esr_i_hex_TextBox As TextBox
    Friend WithEvents Balancer_Disable_Label As Label
    Friend WithEvents Balancer_Disable_CheckBox As CheckBox
    Friend WithEvents cmdCRestore As Button
    Friend WithEvents cmdCCancel As Button
    Friend WithEvents cmdBRestore As Button
    Friend WithEvents cmdBCancel As Button
    Friend WithEvents next_esr_i_TextBox As TextBox
    Friend WithEvents Label146 As Label
    Friend WithEvents Label81 As Label

    '--------------
    'Public Variables
    '
    ' OBDEREN3351 Register addresses
    Public OBDEREN3351_I2C_Addr As UShort                       '7 bit, default value = 9h, Right justied. Ignores the LSB.
    '
    ' OBDEREN3351 GPIO states
    Private Const GPIOWriteAddr As String = "C0"
    Private Const GPIOReadAddr As String = "C1"
    '
    ' GPIO 1 pin (GPIO1) 
    Private Const GPIO1DirMask As Byte = &H40               ' D6, 1 = In/Out, 0= output only
    Private Const GPIO1StatusMask As Byte = &H8             ' D3, 1 = High, 0= low
    '
    ' Alert Response Address
    Private Const AlertResponse As String = "19"
    '
    ' Alarm Values
    ' Alarm A (Computer)
    '
    Private Const esr_hi As Byte = &H80
    Private Const cap_lo As Byte = &H40
    Private Const cap_ov As Byte = &H20
    Private Const cap_uv As Byte = &H10
    Private Const iin_oc As Byte = &H8
    Private Const ichrg_uc As Byte = &H4
    '
    Private Const dtemp_hot As Byte = &H2
    Private Const dtemp_cold As Byte = &H1
    '    Alarm B (Monitor)
    '
    Private Const vout_ov As Byte = &H80
    Private Const vout_uv As Byte = &H40
    Private Const vcap_ov As Byte = &H20
    Private Const vcap_uv As Byte = &H10
    '
    Private Const vin_ov As Byte = &H8
    Private Const vin_uv As Byte = &H4
    '
    Private Const GPI_ov As Byte = &H2
    Private Const GPI_uv As Byte = &H1
    '
    ' Control register
    Private Const strt_capesr As Byte = &H1
    Private Const GPI_en As Byte = &H2
    Private Const cap_meas_stop As Byte = &H4
    Private Const cap_scale_small As Byte = &H8
    Private Const ctl_disable_shunt As Byte = &H10
    Private Const ctl_hotswap_disable As Byte = &H20
    Private Const ctl_force_boost_off As Byte = &H40
    Private Const ctl_force_charger_off As Byte = &H80
    Private Const ctl_force_itst_on As UShort = &H100
    Private Const ctl_meas_method As UShort = &H200
    Private Const ctl_disable_balancer As UShort = &H400
    '
    ' Chargers Enable Masks
    ' Vingd
    Private Const adc_vingd_ichg_en As UShort = &H2
    Private Const adc_vingd_dtemp_en As UShort = &H4
    Private Const adc_vingd_gpi_en As UShort = &H8
    Private Const adc_vingd_iin_en As UShort = &H10
    Private Const adc_vingd_vout_en As UShort = &H20
    Private Const adc_vingd_vcap_en As UShort = &H40
    Private Const adc_vingd_vin_en As UShort = &H80
    Private Const adc_vingd_vcap1_en As UShort = &H100
    Private Const adc_vingd_vcap2_en As UShort = &H200
    Private Const adc_vingd_vcap3_en As UShort = &H400
    Private Const adc_vingd_vcap4_en As UShort = &H800
    ' Backup
    Private Const adc_backup_ichg_en As UShort = &H2
    Private Const adc_backup_dtemp_en As UShort = &H4
    Private Const adc_backup_gpi_en As UShort = &H8
    Private Const adc_backup_iin_en As UShort = &H10
    Private Const adc_backup_vout_en As UShort = &H20
    Private Const adc_backup_vcap_en As UShort = &H40
    Private Const adc_backup_vin_en As UShort = &H80
    Private Const adc_backup_vcap1_en As UShort = &H100
    Private Const adc_backup_vcap2_en As UShort = &H200
    Private Const adc_backup_vcap3_en As UShort = &H400
    Private Const adc_backup_vcap4_en As UShort = &H800
    '
    ' Sytem Status bits
    Private Const pfo As Byte = &H8
    Private Const ci As Byte = &H2
    Private Const buck_en As Byte = &H1
    Private Const boost_en As Byte = &H80
    Private Const cappg As Byte = &H20
    Private Const inpt_ilim As Byte = &H10
    Private Const uvlo As Byte = &H8
    Private Const cv As Byte = &H4
    Private Const boost_on As Byte = &H2
    Private Const buck_on As Byte = &H1
    '
    ' MonitorStatus bits
    Private Const mon_reset As Byte = &H80
    Private Const mon_cap_precharge As Byte = &H40
    Private Const mon_shunting As Byte = &H20
    Private Const mon_balancing As Byte = &H10
    Private Const power_returned As Byte = &H8
    Private Const power_failed As Byte = &H4
    Private Const mon_esr_meas_active As Byte = &H2
    Private Const mon_cap_meas_active As Byte = &H1
    '
    ' AlarmRead bits
    Private Const mon_disable_charger As Byte = &H80
    Private Const mon_disable_balancer_and_shunt As Byte = &H40
    Private Const meas_failed As Byte = &H20
    Private Const esr_done As Byte = &H10
    Private Const cap_done As Byte = &H8
    Private Const pending As Byte = &H4
    Private Const scheduled As Byte = &H2
    Private Const active As Byte = &H1
    '
    '------------
    ' ADC Reading Constants
    ' Current or OSC Resistors
    Public RupVPFI As Double                   ' VPFI Upper Resistor Value kOhms
    Public RloVPFI As Double                   ' VPFI Lower Resistor Value kOhms
    Public RupVCAP As Double                   ' VCAP Upper Resistor Value kOhms
    Public RloVCAP As Double                   ' VCAP Lower Resistor Value kOhms
    Public RupCAP1 As Double                   ' VCAP1 Upper Resistor Value kOhms
    Public RloCAP1 As Double                   ' VCAP1 Lower Resistor Value kOhms
    Public RupVOUT As Double                   ' VOUT Upper Resistor Value kOhms
    Public RloVOUT As Double                   ' VOUT Lower Resistor Value kOhms
    Public RITST As Double                     ' ITST OSC Resistor Value kOhms
    Public REXT As Double                      ' RESANUIN OSC Resistor Value kOhms
    Public RBal As Double                      ' ARSNS OSC Resistor Value kOhms
    Public RSNSC As Double                     ' CSNSP to CSNSN Resistor Value kOhms
    Public RSNSI As Double                     ' ISNSP to ISNSN Resistor Value kOhms
    Public RT As Double                        ' RTSNS Resistor Value kOhms
    Public ITST As Double                      ' ITST Current uA
    Public IEXT As Double                      ' IEXT Current uA
    Public ICHRG As Double                     ' ISNSP DC Charge Current
    Public IIN As Double                       ' ISNSP DC Charge Current
    '
    Public RupVPFItrnc As Double                   ' VPFI Upper Resistor Truncated Value kOhms
    Public RloVPFItrnc As Double                   ' VPFI Lower Resistor Truncated Value kOhms
    Public RupVCAPtrnc As Double                   ' VCAP Upper Resistor Truncated Value kOhms
    Public RloVCAPtrnc As Double                   ' VCAP Lower Resistor Truncated Value kOhms
    Public RupVOUTtrnc As Double                   ' VOUT Upper Resistor Truncated Value kOhms
    Public RloVOUTtrnc As Double                   ' VOUT Lower Resistor Truncated Value kOhms
    '
    ' Voltage and current programming levels
    '
    Public VPFIMult As Double                     ' VPFI update multiplier 
    Public VCAPMult As Double                     ' VCAP update multiplier 
    Public CAP1Mult As Double                     ' CAP1 update multiplier 
    Public VOUTMult As Double                     ' VOUT update multiplier 
    '
    Public VINUV As Double
    Public VINOV As Double
    Public VOUTUV As Double
    Public VOUTOV As Double
    Public IINOC As Double
    Public VCAPFB As Double
    Public VCAPUV As Double
    Public VCAPOV As Double
    Public ICHRGUC As Double
    Public VSHUNT As Double
    Public CAPESRPer As Double
    Public ESRHi As Double
    Public CAPLo As Double
    Public CAPUV As Double
    Public CAPOV As Double
    Public GPIUV As Double
    Public GPIOV As Double
    Public DTempCold As Double
    Public DTempHot As Double
    Public CAPScaleSmall As Boolean
    Public VCAPCurrent As Double
    '
    Public ADC_ENABLE_VIN As Integer
    Public ADC_ENABLE_BACKUP As Integer
    '
    Public ADC_DELAY_VIN As Double
    Public ADC_DELAY_BACKUP As Double

    Public MIN_VOLTAGE_VCAP As Double
    Public MIN_VOLTAGE_VOUT As Double
    '
    Public ESR_I_ON_SETTLING As Double
    Public ESR_I_OFF_SETTLING As Double
    Public ESR_I_OVERRIDE As Double
    '
    Public CAP_I_ON_SETTLING As Double
    Public CAP_DELTA_V As Double
    '
    ' Default variables
    '
    Private Const VCAPFBdef As Double = 1.0125                     ' 1.22*.99*1.005/1.24 = 0.979, 0.979* 1.035 = 1.014
    Private Const VINUVdef As Double = 0
    Private Const VINOVdef As Double = 0
    Private Const IINOCdef As Double = 0
    Private Const IINOCValdef As Double = 0
    Private Const VOUTUVdef As Double = 0
    Private Const VOUTOVdef As Double = 0
    Private Const VCAPUVdef As Double = 0
    Private Const VCAPOVdef As Double = 0
    Private Const ICHRGUCdef As Double = 0
    Private Const ICHRGUCValdef As Double = 0
    Private Const VSHUNTdef As Double = 2.6952032
    Private Const CAPESRPerdef As Double = 0
    Private Const ESRHidef As Double = 0
    Private Const CAPLodef As Double = 0
    Private Const CAPUVdef As Double = 0
    Private Const CAPOVdef As Double = 0
    Private Const GPIUVdef As Double = 0
    Private Const GPIOVdef As Double = 0
    Private Const DTempColddef As Double = 0
    Private Const DTempHotdef As Double = 0

    '
    Private Const ADC_ENABLE_VIN_def As Integer = &HF02
    Private Const ADC_ENABLE_BACKUP_def As Integer = &H0

    Private Const ADC_DELAY_VIN_def As Double = 40   ' mS
    Private Const ADC_DELAY_BACKUP_def As Double = 40   ' mS

    Private Const MIN_VOLTAGE_VCAP_def As Double = 0                       ' V
    Private Const MIN_VOLTAGE_VOUT_def As Double = 0                       ' V

    Private Const ESR_I_ON_SETTLING_def As Double = 3.82803738317757E-05
    Private Const ESR_I_OFF_SETTLING_def As Double = 0.0001531214953271028
    Private Const ESR_I_OVERRIDE_def As Double = 0                         ' A

    Private Const CAP_I_ON_SETTLING_def As Double = 0.0001531214953271028
    Private Const CAP_DELTA_V_def As Double = 0.100705                     ' V


    '
    ' Time settings
    '
    Private Const TimeLSB As Integer = 10    ' Resolution of time values

    ' ----------------

    ' Resistors defs
    ' Current or OSC Resistors
    Private Const RupVPFIdef As Double = 787           '787 kOhms,  Ref CR18@z425 
    Private Const RloVPFIdef As Double = 100           '100 kOhms,  Ref CR19@z425
    Private Const RupVCAPdef As Double = 866           '866 kOhms, Ref CR21@z425
    Private Const RloVCAPdef As Double = 118           '118 kOhms, Ref CR22@z425
    Private Const RupCAP1def As Double = -1            ' CAP1 Upper Resistor Value kOhms
    Private Const RloCAP1def As Double = -1            ' CAP1 Lower Resistor Value kOhms
    Private Const RupVOUTdef As Double = 649           '649 kOhms, Ref CR25@z425
    Private Const RloVOUTdef As Double = 162           '162 kOhms, Ref CR26@z425
    Private Const RITSTdef As Double = 35.7            ' 3.57kOhms, CR1@z274
    Private Const REXTdef As Double = -1               ' REXT OSC Resistor Value kOhms
    Private Const RBaldef As Double = -1               ' Bal OSC Resistor Value kOhms
    Private Const RSNSCdef_A As Double = 6             '6 kOhms,  Ref CR4@z274 
    Private Const RSNSCdef_B As Double = 5             '5 kOhms,  Ref CR4@z274 
    Private Const RSNSIdef_A As Double = 12            '12 kOhms,  Ref CR4@z274 
    Private Const RSNSIdef_B As Double = 16            '16 kOhms,  Ref CR4@z274 
    Private Const RTdef_A As Double = 71.5             '71.5 kOhms,  Ref CR5@z274 
    Private Const RTdef_B As Double = 107              '107 kOhms,  Ref CR5@z274 

    '------------
    ' Truncated Resistor Tolerance
    ' Current and OSC Resistors
    Private Const RupVPFIdeftol As Double = 1                      ' VPFI Upper Resistor Value kOhms
    Private Const RloVPFIdeftol As Double = 1                      ' VPFI Lower Resistor Value kOhms
    Private Const RupVCAPdeftol As Double = 1                      ' VCAP Upper Resistor Value kOhms
    Private Const RloVCAPdeftol As Double = 1                      ' VCAP Lower Resistor Value kOhms
    Private Const RupCAP1deftol As Double = 1                      ' VCAP Upper Resistor Value kOhms
    Private Const RloCAP1deftol As Double = 1                      ' VCAP Lower Resistor Value kOhms
    Private Const RupVOUTdeftol As Double = 1                      ' VOUT Upper Resistor Value kOhms
    Private Const RloVOUTdeftol As Double = 1                      ' VOUT Lower Resistor Value kOhms

    '' --------------
    Private Const ITSTRef As Double = 1.2                          'CR3 is to 1.2V
    Private Const SNSCRef As Double = 32                           'CR4 is to 32mV
    Private Const SNSBRef As Double = 58
    Private Const ISNSRef As Double = 32


    '
    ' Voltage reference constants
    '
    '
    ' ADC Maximum Ranges at plus FB Input
    '
    Private Const VPFIFallingFB As Double = 1.17        ' Max VPFI Divider
    Private Const VOUTFB As Double = 1.2                ' Max VOUT Divider
    Private Const VCAPMaxFB As Double = 1.2             ' Max VCAP Divider 
    '
    ' Absolute ADC Maximum Ranges Constants
    '
    '
    ' VPFI Range 30.4V
    '
    Private Const VPFIMin As Double = 4.4
    Private Const VPFIMax As Double = 35.0
    '
    ' VCAP Range 98.8V
    '
    Private Const VCAPMin As Double = 1.2
    Private Const VCAPMax As Double = 100.0
    '
    ' Cap 1 Range 5.5V
    '
    Private Const CAP1Min As Double = 0.0
    Private Const CAP1Max As Double = 5.5
    '
    ' VOUT Range 95.6V
    '
    Private Const VOUTMin As Double = 4.4
    Private Const VOUTMax As Double = 100
    '
    ' DC860 Resistor Minimums and Maximums
    ' ITST
    '
    Private Const RITSTMin As Double = 100
    Private Const RITSTMax As Double = 1.0E+06
    ' CSNSP to CSNSN Resistor
    Private Const RSNSIMin As Double = 1
    Private Const RSNSIMax As Double = 100
    ' ISNSP to ISNSN Resistor
    Private Const RSNSCMin As Double = 1
    Private Const RSNSCMax As Double = 100
    ' RTSNS Resistor
    Private Const RTMin As Double = 53.6
    Private Const RTMax As Double = 268
    ' '
    '---------------
    ' Scaling Factors
    ' Cap value is based on voltages

    Public Const CapLSB As Double = 0.000336
    Public Const ZSCAPLSB As Double = 0.000056
    Public Const ESRDivider As Double = 2 ^ 6     ' ESR LSB divder to subtract remainder
    Public Const VCAPxLSB As Double = 0.0001828
    Public Const VINVOUTLSB As Double = 0.00219
    Public Const VCAPLSB As Double = 0.00146
    Public Const IINICHRGMult As Double = 0.000001955
    Public Const DieTempLSB As Double = 0.0295    ' DTemp LSB
    Public Const DieTempOffset As Double = 274    ' Temperature offset

    '
    Private Const ADHighValue As Byte = &H7F ' MSbits of 12, 13, 11 are AD value, LSbit is rail and amplification. Ignore.
    Private Const ADSign As Byte = &H80      ' rail and amplification.
    '
    ' Register variables
    Private CAlarmOld As String
    Private MAlarmOld As String
    Private MMonOld As String
    Private CntlRegOld As String
    'Monitor Variables
    Private NumCapsRead As String
    Private SysStatusRead As String
    Private MonStatusRead As String
    Private AlarmRegRead As String
    Private MeasCapRead As String
    Private MeasESRRead As String
    Private MeasVCAP1Read As String
    Private MeasVCAP2Read As String
    Private MeasVCAP3Read As String
    Private MeasVCAP4Read As String
    Private MeasGPIRead As String
    Private MeasVINRead As String
    Private MeasVCAPRead As String
    Private MeasVOUTRead As String
    Private MeasIINRead As String
    Private MeasICHRGRead As String
    Private MeasDTempRead As String
    Private NEXT_ESR_I As String
    ' Monitor Variables
    Private CAP_M0_VC1 As String
    Private CAP_M0_VC2 As String
    Private CAP_M0_VC3 As String
    Private CAP_M0_VC4 As String
    Private ESR_M0_VC1 As String
    Private ESR_M0_VC2 As String
    Private ESR_M0_VC3 As String
    Private ESR_M0_VC4 As String
    Private ESR_M1_VC1 As String
    Private ESR_M1_VC2 As String
    Private ESR_M1_VC3 As String
    Private ESR_M1_VC4 As String
    Private ESR_M1_I As String
    Private ESR_M2_VC1 As String
    Private ESR_M2_VC2 As String
    Private ESR_M2_VC3 As String
    Private ESR_M2_VC4 As String
    Private ESR_M2_I As String
    Private ESR_M3_VC1 As String
    Private ESR_M3_VC2 As String
    Private ESR_M3_VC3 As String
    Private ESR_M3_VC4 As String
    Private ESR_M3_I As String

    '
    ' *********************TextButton Arrays***********************
    ' Defines arrays
    ' ESR Hex Text Boxes
    ' ESR Text Boxes
    '
    '
    ' **********************************************************************

    Private Const TEXTBOX_ENDPOINT_SNAP As Double = 0.01
    Private Const ADC_DELAY_VIN_SCALE As Double = 0.4
    Private Const ADC_DELAY_BACKUP_SCALE As Double = 0.4
    Private Const ADC_DELAY_FORMAT As String = "000.0"
    Private Const MIN_VOLTAGE_VCAP_SCALE As Double = 0.0001828
    Private Const MIN_VOLTAGE_VOUT_SCALE As Double = 0.002197
    Private Const MIN_VOLTAGE_FORMAT As String = "0.000"
    Private Const ESR_I_ON_SETTLING_SCALE As Double = 1024
    Private Const ESR_I_OFF_SETTLING_SCALE As Double = 1024
    Private Const ESR_I_SETTING_FORMAT As String = "0.0000"
    Private Const ESR_I_OVERRIDE_SCALE As Double = 0.00012549019607843137
    Private Const ESR_I_OVERRIDE_FORMAT As String = "0.0000"
    Private Const CAP_I_ON_SETTLING_SCALE As Double = 1024
    Private Const CAP_I_SETTING_FORMAT As String = "0.0000"
    Private Const CAP_DELTA_V_SCALE As Double = 0.0001831
    Private Const CAP_DELTA_V_FORMAT As String = "0.0000"
    Private Const EMPTY_TEXT As String = "--"
    Private Const NA_TEXT As String = "N/A"
    Private Const MAX_CAPS As Integer = 4

    Private WriteBusy As Boolean
    Private WriteNoStop As Boolean
    Private ReadBusy As Boolean
    Private OBDEREN3351 As OBDEREN3351_reg_defs
    Private Board_Config As String
    Public Const DEBUG As Boolean = False
    Public Event_Log As Event_Log
    Private Const EVENT_FILE_NAME As String = "OBDEREN3351EventData.txt"

End Class
