Option Explicit On
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D3351
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Cap_Units_Label = New System.Windows.Forms.Label()
        Me.WriteStopButton = New System.Windows.Forms.Button()
        Me.UpdateButton = New System.Windows.Forms.Button()
        Me.ReadSelectedButton = New System.Windows.Forms.Button()
        Me.ReadAllButton = New System.Windows.Forms.Button()
        Me.LabelBstCI = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckStartCAPESR = New System.Windows.Forms.CheckBox()
        Me.LabelMeasuring = New System.Windows.Forms.Label()
        Me.ReadStatButton = New System.Windows.Forms.Button()
        Me.CheckUpdateEN = New System.Windows.Forms.CheckBox()
        Me.LabelAlarm = New System.Windows.Forms.Label()
        Me.cmdSMBUS = New System.Windows.Forms.Button()
        Me.Sys_Status_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LabelCAPPG = New System.Windows.Forms.Label()
        Me.chrg_status_vingd_Label = New System.Windows.Forms.Label()
        Me.LabelBuckOn = New System.Windows.Forms.Label()
        Me.chrg_status_chrg_ci_Label = New System.Windows.Forms.Label()
        Me.LabelBoostOn = New System.Windows.Forms.Label()
        Me.chrg_status_buck_en_Label = New System.Windows.Forms.Label()
        Me.LabelCV = New System.Windows.Forms.Label()
        Me.chrg_status_boost_en_Label = New System.Windows.Forms.Label()
        Me.LabelInputIlim = New System.Windows.Forms.Label()
        Me.LabelUVLO = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckCCAPUV = New System.Windows.Forms.CheckBox()
        Me.CheckCVCAPOV = New System.Windows.Forms.CheckBox()
        Me.LabelGPIOV = New System.Windows.Forms.Label()
        Me.CheckMDTHot = New System.Windows.Forms.CheckBox()
        Me.LabelDTHot = New System.Windows.Forms.Label()
        Me.LabelIINOC = New System.Windows.Forms.Label()
        Me.CheckMGPMonOV = New System.Windows.Forms.CheckBox()
        Me.LabelVCAPOV = New System.Windows.Forms.Label()
        Me.LabelCAPUV = New System.Windows.Forms.Label()
        Me.CheckMVCAPUV = New System.Windows.Forms.CheckBox()
        Me.CheckCGPMonOV = New System.Windows.Forms.CheckBox()
        Me.CheckCIINOC = New System.Windows.Forms.CheckBox()
        Me.LabelCAPLo = New System.Windows.Forms.Label()
        Me.CheckCDTHot = New System.Windows.Forms.CheckBox()
        Me.CheckMIINOC = New System.Windows.Forms.CheckBox()
        Me.CheckCESRHi = New System.Windows.Forms.CheckBox()
        Me.CheckMVCAPOV = New System.Windows.Forms.CheckBox()
        Me.CheckMCAPUV = New System.Windows.Forms.CheckBox()
        Me.CheckCVINUV = New System.Windows.Forms.CheckBox()
        Me.CheckMGPMonUV = New System.Windows.Forms.CheckBox()
        Me.CheckMVOUTOV = New System.Windows.Forms.CheckBox()
        Me.CheckMCAPLo = New System.Windows.Forms.CheckBox()
        Me.CheckMDTCold = New System.Windows.Forms.CheckBox()
        Me.CheckCICUC = New System.Windows.Forms.CheckBox()
        Me.LabelESRHi = New System.Windows.Forms.Label()
        Me.CheckCVOUTUV = New System.Windows.Forms.CheckBox()
        Me.CheckCCapOV = New System.Windows.Forms.CheckBox()
        Me.LabelVINUV = New System.Windows.Forms.Label()
        Me.LabelGPIUV = New System.Windows.Forms.Label()
        Me.LabelVOUTOV = New System.Windows.Forms.Label()
        Me.CheckCVCAPUV = New System.Windows.Forms.CheckBox()
        Me.LabelDTCold = New System.Windows.Forms.Label()
        Me.LabelICUC = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelVCAPUV = New System.Windows.Forms.Label()
        Me.LabelVOUTUV = New System.Windows.Forms.Label()
        Me.LabelCAPOV = New System.Windows.Forms.Label()
        Me.CheckMESRHi = New System.Windows.Forms.CheckBox()
        Me.LabelVINOV = New System.Windows.Forms.Label()
        Me.CheckCGPMonUV = New System.Windows.Forms.CheckBox()
        Me.CheckCVOUTOV = New System.Windows.Forms.CheckBox()
        Me.CheckMVINUV = New System.Windows.Forms.CheckBox()
        Me.CheckCVINOV = New System.Windows.Forms.CheckBox()
        Me.CheckCDTCold = New System.Windows.Forms.CheckBox()
        Me.CheckMICUC = New System.Windows.Forms.CheckBox()
        Me.CheckMVINOV = New System.Windows.Forms.CheckBox()
        Me.CheckCCAPLo = New System.Windows.Forms.CheckBox()
        Me.CheckMVOUTUV = New System.Windows.Forms.CheckBox()
        Me.CheckMCAPOV = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RestoreRdefaults = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Current_and_OSC_Resistor_Settings_GroupBox = New System.Windows.Forms.GroupBox()
        Me.cmdARestore = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.LabelActive = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.CheckMActive = New System.Windows.Forms.CheckBox()
        Me.CheckMPowerReturned = New System.Windows.Forms.CheckBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.LabelPowerReturned = New System.Windows.Forms.Label()
        Me.CheckMPowerFailed = New System.Windows.Forms.CheckBox()
        Me.LabelPowerFailed = New System.Windows.Forms.Label()
        Me.msk_mon_shunting_CheckBox = New System.Windows.Forms.CheckBox()
        Me.mon_shunting_Label = New System.Windows.Forms.Label()
        Me.LabelPending = New System.Windows.Forms.Label()
        Me.msk_mon_meas_failed_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckMPending = New System.Windows.Forms.CheckBox()
        Me.mon_meas_failed_Label = New System.Windows.Forms.Label()
        Me.LabelCAPDone = New System.Windows.Forms.Label()
        Me.CheckMESRDone = New System.Windows.Forms.CheckBox()
        Me.CheckMCAPDone = New System.Windows.Forms.CheckBox()
        Me.LabelESRDone = New System.Windows.Forms.Label()
        Me.VCAPFB_DAC_GroupBox = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CheckGPIEn = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CheckCAPStop = New System.Windows.Forms.CheckBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.CheckCAPScale = New System.Windows.Forms.CheckBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.DieTemp_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.DieTemp_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.GPImon_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.GPImon_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vout_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vout_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Iin_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Iin_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vin_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vin_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap1_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap1_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap2_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap2_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap3_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap3_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap4_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap4_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ichrg_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ichrg_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap_Bup_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Vcap_Chg_Enab_CheckBox = New System.Windows.Forms.CheckBox()
        Me.ADC_Delay_Units_Label = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Cap_Cap1_Units_Label = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Cap_Cap4_Units_Label = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Cap_Cap3_Units_Label = New System.Windows.Forms.Label()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.Cap_Cap2_Units_Label = New System.Windows.Forms.Label()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.Cap_Details_GroupBox = New System.Windows.Forms.GroupBox()
        Me.ESR_Details_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Hot_Swap_Disable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Measure_Method_Label = New System.Windows.Forms.Label()
        Me.Measure_Method_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Charger_Disable_Label = New System.Windows.Forms.Label()
        Me.Charger_Disable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Boost_Disable_Label = New System.Windows.Forms.Label()
        Me.Boost_Disable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Shunt_Disable_Label = New System.Windows.Forms.Label()
        Me.Shunt_Disable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Force_ITST_Label = New System.Windows.Forms.Label()
        Me.Force_ITST_CheckBox = New System.Windows.Forms.CheckBox()
        Me.ADC_Delays_GroupBox = New System.Windows.Forms.GroupBox()
        Me.ADC_Enable_GroupBox = New System.Windows.Forms.GroupBox()
        Me.mon_disable_charger_Label = New System.Windows.Forms.Label()
        Me.msk_mon_disable_charger_CheckBox = New System.Windows.Forms.CheckBox()
        Me.mon_cap_meas_active_Label = New System.Windows.Forms.Label()
        Me.msk_mon_cap_meas_active_CheckBox = New System.Windows.Forms.CheckBox()
        Me.mon_balancing_Label = New System.Windows.Forms.Label()
        Me.msk_mon_balancing_CheckBox = New System.Windows.Forms.CheckBox()
        Me.msk_boost_shutdown_CheckBox = New System.Windows.Forms.CheckBox()
        Me.mon_boost_shutdown_Label = New System.Windows.Forms.Label()
        Me.mon_esr_meas_active_Label = New System.Windows.Forms.Label()
        Me.msk_mon_esr_meas_active_CheckBox = New System.Windows.Forms.CheckBox()
        Me.mon_cap_precharge_Label = New System.Windows.Forms.Label()
        Me.msk_mon_reset_CheckBox = New System.Windows.Forms.CheckBox()
        Me.msk_mon_cap_precharge_CheckBox = New System.Windows.Forms.CheckBox()
        Me.mon_reset_Label = New System.Windows.Forms.Label()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Event_Log_ListBox = New System.Windows.Forms.ListBox()
        Me.Event_Log_SuperTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.Event_Log_Clear_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Event_Log_Clear_Button = New System.Windows.Forms.Button()
        Me.Min_Voltage_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Min_Voltage_Units_Label = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Board_Config_TextBox = New System.Windows.Forms.TextBox()
        Me.LTC3351_Rev_Label = New System.Windows.Forms.Label()
        Me.LTC3351_Rev_TextBox = New System.Windows.Forms.TextBox()
        Me.Board_Config_Label = New System.Windows.Forms.Label()
        Me.VSHUNT_GroupBox = New System.Windows.Forms.GroupBox()
        Me.CheckMScheduled = New System.Windows.Forms.CheckBox()
        Me.Unused_Label = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.next_esr_i_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.Balancer_Disable_Label = New System.Windows.Forms.Label()
        Me.Balancer_Disable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.cmdCRestore = New System.Windows.Forms.Button()
        Me.cmdCCancel = New System.Windows.Forms.Button()
        Me.cmdBRestore = New System.Windows.Forms.Button()
        Me.cmdBCancel = New System.Windows.Forms.Button()
        Me.next_esr_i_TextBox = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.cmdQSView = New System.Windows.Forms.Button()
        Me.Logo = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CAPRead = New System.Windows.Forms.TextBox()
        Me.MCAP = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.DTempREAD = New System.Windows.Forms.TextBox()
        Me.MDTemp = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ICHRGREAD = New System.Windows.Forms.TextBox()
        Me.MICHRG = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.IINREAD = New System.Windows.Forms.TextBox()
        Me.MIIN = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.VOUTREAD = New System.Windows.Forms.TextBox()
        Me.MVOUT = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.VCAPREAD = New System.Windows.Forms.TextBox()
        Me.MVCAP = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.VINREAD = New System.Windows.Forms.TextBox()
        Me.MVIN = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GPMonREAD = New System.Windows.Forms.TextBox()
        Me.MGPMon = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CAP4READ = New System.Windows.Forms.TextBox()
        Me.MCAP4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CAP3READ = New System.Windows.Forms.TextBox()
        Me.MCAP3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CAP2READ = New System.Windows.Forms.TextBox()
        Me.MCAP2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CAP1READ = New System.Windows.Forms.TextBox()
        Me.MCAP1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ESRRead = New System.Windows.Forms.TextBox()
        Me.MESR = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.superTabControl4 = New DevComponents.DotNetBar.SuperTabControl()
        Me.superTabControlPanel15 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Monitor_superTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.superTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Control_superTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.superTabControlPanel26 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Alarms_superTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.superTabControlPanel17 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Hardware_superTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.NumCap = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChrgStatRead = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DTempHotReadBox = New System.Windows.Forms.TextBox()
        Me.DTempHotWriteBox = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.DTempHotBox = New System.Windows.Forms.TextBox()
        Me.DTempColdReadBox = New System.Windows.Forms.TextBox()
        Me.DTempColdWriteBox = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.DTempColdbox = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GPIOVReadBox = New System.Windows.Forms.TextBox()
        Me.GPIOVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.GPIOVBox = New System.Windows.Forms.TextBox()
        Me.GPIUVReadBox = New System.Windows.Forms.TextBox()
        Me.GPIUVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.GPIUVBox = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.CAPOVReadBox = New System.Windows.Forms.TextBox()
        Me.CAPOVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.CAPOVBox = New System.Windows.Forms.TextBox()
        Me.CAPUVReadBox = New System.Windows.Forms.TextBox()
        Me.CAPUVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.CAPUVBox = New System.Windows.Forms.TextBox()
        Me.ESRHIReadBox = New System.Windows.Forms.TextBox()
        Me.ESRHIBox = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.ESRHIWriteBox = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.CAPLOReadBox = New System.Windows.Forms.TextBox()
        Me.CAPLOWriteBox = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.CAPLOBox = New System.Windows.Forms.TextBox()
        Me.Cap_Lo_Units_Label = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.ICHRGUCBox = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.ICHRGUCWriteBox = New System.Windows.Forms.TextBox()
        Me.ICHRGUCReadBox = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ICHRGUCValBox = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.VCAPUVBox = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.VCAPUVWriteBox = New System.Windows.Forms.TextBox()
        Me.VCAPUVReadBox = New System.Windows.Forms.TextBox()
        Me.VCAPOVBox = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.VCAPOVWriteBox = New System.Windows.Forms.TextBox()
        Me.VCAPOVReadBox = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.VOUTOVReadBox = New System.Windows.Forms.TextBox()
        Me.VOUTOVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.VOUTOVBox = New System.Windows.Forms.TextBox()
        Me.VOUTUVReadBox = New System.Windows.Forms.TextBox()
        Me.VOUTUVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.VOUTUVBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.IINOCValBox = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.IINOCReadBox = New System.Windows.Forms.TextBox()
        Me.IINOCWriteBox = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.IINOCBox = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.VINOVReadBox = New System.Windows.Forms.TextBox()
        Me.VINOVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.VINOVBox = New System.Windows.Forms.TextBox()
        Me.VINUVReadBox = New System.Windows.Forms.TextBox()
        Me.VINUVWriteBox = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.VINUVBox = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CAlarmWrite = New System.Windows.Forms.TextBox()
        Me.MAlarmWrite = New System.Windows.Forms.TextBox()
        Me.MAlarmRead = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.AlarmRead = New System.Windows.Forms.TextBox()
        Me.cmdApply = New System.Windows.Forms.Button()
        Me.cmdRCancel = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VCAPMaxBox = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.RloVCAPsens = New System.Windows.Forms.TextBox()
        Me.SenssumVCAP = New System.Windows.Forms.TextBox()
        Me.LDO1SenSumLabel = New System.Windows.Forms.Label()
        Me.RupVCAPsens = New System.Windows.Forms.TextBox()
        Me.LDO1RloTolLabel = New System.Windows.Forms.Label()
        Me.LDO1RupTolLabel = New System.Windows.Forms.Label()
        Me.RupVCAPsenslabel = New System.Windows.Forms.Label()
        Me.RloVCAPsenslabel = New System.Windows.Forms.Label()
        Me.SensumVCAPLabel = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.RupVCAPtol = New System.Windows.Forms.TextBox()
        Me.RloVCAPtol = New System.Windows.Forms.TextBox()
        Me.RloVCAPval = New System.Windows.Forms.TextBox()
        Me.RupVCAPval = New System.Windows.Forms.TextBox()
        Me.RloVCAPtollabel = New System.Windows.Forms.Label()
        Me.RupVCAPvallabel = New System.Windows.Forms.Label()
        Me.RloVCAPvallabel = New System.Windows.Forms.Label()
        Me.RupVCAPtollabel = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.IINval = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.RSNSIval = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.ICHRGval = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.RSNSCval = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.FOSCVal = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.RTVal = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.ITSTval = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.RITSTval = New System.Windows.Forms.TextBox()
        Me.RloLDO1vallabel = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.cmdAApply = New System.Windows.Forms.Button()
        Me.cmdACancel = New System.Windows.Forms.Button()
        Me.MonStatRead = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.MMonRead = New System.Windows.Forms.TextBox()
        Me.MMonWrite = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.VSHUNTReadBox = New System.Windows.Forms.TextBox()
        Me.VCAPFB_DAC_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.VSHUNTWriteBox = New System.Windows.Forms.TextBox()
        Me.VCAPFB_DAC_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.VCAPFB_DAC_TextBox = New System.Windows.Forms.TextBox()
        Me.VCAPFB_TextBox = New System.Windows.Forms.TextBox()
        Me.VSHUNTBox = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.CntlRegWrite = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CntlRegRead = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.ITestTotalval = New System.Windows.Forms.TextBox()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.IBalval = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.RBalval = New System.Windows.Forms.TextBox()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.IEXTval = New System.Windows.Forms.TextBox()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.REXTval = New System.Windows.Forms.TextBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.IBoostval = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.CAP1VDBox = New System.Windows.Forms.TextBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.RupCAP1tol = New System.Windows.Forms.TextBox()
        Me.RloCAP1tol = New System.Windows.Forms.TextBox()
        Me.RloCAP1val = New System.Windows.Forms.TextBox()
        Me.RupCAP1val = New System.Windows.Forms.TextBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip(Me.components)
        Me.ADC_Enab_Backup_Label = New System.Windows.Forms.Label()
        Me.ADC_Enab_Charging_Label = New System.Windows.Forms.Label()
        Me.cap_i_on_setting_read_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_i_on_setting_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_i_on_setting_write_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.cmdCApply = New System.Windows.Forms.Button()
        Me.cmdBApply = New System.Windows.Forms.Button()
        Me.DieTemp_Enab_Label = New System.Windows.Forms.Label()
        Me.Ichrg_Enab_Label = New System.Windows.Forms.Label()
        Me.Vcap1_Enab_Label = New System.Windows.Forms.Label()
        Me.Iin_Enab_Label = New System.Windows.Forms.Label()
        Me.Vcap3_Enab_Label = New System.Windows.Forms.Label()
        Me.Vout_Enab_Label = New System.Windows.Forms.Label()
        Me.Vcap4_Enab_Label = New System.Windows.Forms.Label()
        Me.VCap_Enab_Label = New System.Windows.Forms.Label()
        Me.Vcap2_Enab_Label = New System.Windows.Forms.Label()
        Me.GPImon_Enab_Label = New System.Windows.Forms.Label()
        Me.Vin_Enab_Label = New System.Windows.Forms.Label()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.CapESRDetails_SuperTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ADCEnable_SuperTabItem = New DevComponents.DotNetBar.SuperTabItem()
        Me.esr_m1_i_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_i_TextBox = New System.Windows.Forms.TextBox()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.cap_m0_vc4_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_m0_vc4_TextBox = New System.Windows.Forms.TextBox()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.esr_m1_vc2_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_vc2_TextBox = New System.Windows.Forms.TextBox()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.esr_m1_vc3_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_vc3_TextBox = New System.Windows.Forms.TextBox()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.cap_m0_vc1_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_m0_vc3_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_m0_vc3_TextBox = New System.Windows.Forms.TextBox()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.cap_m0_vc1_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_vc1_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_vc1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.cap_m0_vc2_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_m0_vc2_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_vc4_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m1_vc4_TextBox = New System.Windows.Forms.TextBox()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.esr_m0_vc4_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m0_vc4_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m0_vc1_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m0_vc1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.esr_m0_vc3_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m0_vc3_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m0_vc2_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m0_vc2_TextBox = New System.Windows.Forms.TextBox()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Cap_Cap1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Esr_Cap1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.esr_i_off_setting_write_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.esr_i_override_write_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.cap_delta_v_setting_write_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_i_on_setting_write_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.esr_m3_i_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m3_i_TextBox = New System.Windows.Forms.TextBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.esr_m3_vc2_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m3_vc2_TextBox = New System.Windows.Forms.TextBox()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.esr_m3_vc3_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m3_vc3_TextBox = New System.Windows.Forms.TextBox()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.esr_m3_vc4_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m3_vc4_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m3_vc1_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m3_vc1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.esr_m2_i_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m2_i_TextBox = New System.Windows.Forms.TextBox()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.esr_m2_vc2_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m2_vc2_TextBox = New System.Windows.Forms.TextBox()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.esr_m2_vc3_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m2_vc3_TextBox = New System.Windows.Forms.TextBox()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.esr_m2_vc4_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m2_vc4_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m2_vc1_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_m2_vc1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Cap_Cap4_TextBox = New System.Windows.Forms.TextBox()
        Me.Esr_Cap4_TextBox = New System.Windows.Forms.TextBox()
        Me.Cap_Cap3_TextBox = New System.Windows.Forms.TextBox()
        Me.Esr_Cap3_TextBox = New System.Windows.Forms.TextBox()
        Me.Cap_Cap2_TextBox = New System.Windows.Forms.TextBox()
        Me.Esr_Cap2_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_delta_v_setting_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_i_override_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_i_off_setting_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_i_on_setting_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_details_write_Label = New System.Windows.Forms.Label()
        Me.Hot_Swap_Enable_Label = New System.Windows.Forms.Label()
        Me.Adc_Delay_Vin_TextBox = New System.Windows.Forms.TextBox()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label343 = New System.Windows.Forms.Label()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.ADC_Enable_Bup_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.ADC_Enable_Bup_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.ADC_Enable_Vin_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.ADC_Enable_Vin_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.Adc_Wait_Backup_TextBox = New System.Windows.Forms.TextBox()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.adc_delay_backup_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.adc_delay_backup_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.adc_delay_vin_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.adc_delay_vin_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.Min_Voltage_Vout_Read_Label = New System.Windows.Forms.Label()
        Me.Min_Voltage_Vout_TextBox = New System.Windows.Forms.TextBox()
        Me.Min_Voltage_Vout_Write_Label = New System.Windows.Forms.Label()
        Me.Min_Voltage_Cap_TextBox = New System.Windows.Forms.TextBox()
        Me.Min_Voltage_Vout_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.Min_Voltage_Cap_Label = New System.Windows.Forms.Label()
        Me.Min_Voltage_Vout_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.Min_Voltage_Vcap_Read_Label = New System.Windows.Forms.Label()
        Me.Min_Voltage_Vout_Label = New System.Windows.Forms.Label()
        Me.Min_Voltage_Vcap_Write_Label = New System.Windows.Forms.Label()
        Me.Min_Voltage_Vcap_Write_TextBox = New System.Windows.Forms.TextBox()
        Me.Min_Voltage_Vcap_Read_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_details_read_Label = New System.Windows.Forms.Label()
        Me.esr_i_off_setting_read_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_i_override_read_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.esr_i_on_setting_read_hex_TextBox = New System.Windows.Forms.TextBox()
        Me.cap_delta_v_setting_read_hex_TextBox = New System.Windows.Forms.TextBox()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.superTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.superTabControl4.SuspendLayout()
        Me.superTabControlPanel17.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Current_and_OSC_Resistor_Settings_GroupBox.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.superTabControlPanel4.SuspendLayout()
        Me.VSHUNT_GroupBox.SuspendLayout()
        Me.VCAPFB_DAC_GroupBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Sys_Status_GroupBox.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.Min_Voltage_GroupBox.SuspendLayout()
        Me.ADC_Delays_GroupBox.SuspendLayout()
        Me.ADC_Enable_GroupBox.SuspendLayout()
        Me.superTabControlPanel15.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.superTabControlPanel26.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.Cap_Details_GroupBox.SuspendLayout()
        Me.ESR_Details_GroupBox.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MCAP
        '
        Me.MCAP.AcceptsReturn = True
        Me.MCAP.BackColor = System.Drawing.Color.LightGray
        Me.MCAP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP.ForeColor = System.Drawing.Color.Black
        Me.MCAP.Location = New System.Drawing.Point(77, 90)
        Me.MCAP.MaxLength = 0
        Me.MCAP.Name = "MCAP"
        Me.MCAP.ReadOnly = True
        Me.MCAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP.Size = New System.Drawing.Size(59, 26)
        Me.MCAP.TabIndex = 180
        Me.MCAP.TabStop = False
        Me.MCAP.Text = EMPTY_TEXT
        Me.MCAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPRead
        '
        Me.CAPRead.AcceptsReturn = True
        Me.CAPRead.BackColor = System.Drawing.Color.LightGray
        Me.CAPRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPRead.ForeColor = System.Drawing.Color.Black
        Me.CAPRead.Location = New System.Drawing.Point(171, 90)
        Me.CAPRead.MaxLength = 0
        Me.CAPRead.Name = "CAPRead"
        Me.CAPRead.ReadOnly = True
        Me.CAPRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPRead.Size = New System.Drawing.Size(50, 26)
        Me.CAPRead.TabIndex = 181
        Me.CAPRead.TabStop = False
        Me.CAPRead.Text = "0000"
        Me.CAPRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MESR
        '
        Me.MESR.AcceptsReturn = True
        Me.MESR.BackColor = System.Drawing.Color.LightGray
        Me.MESR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MESR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MESR.ForeColor = System.Drawing.Color.Black
        Me.MESR.Location = New System.Drawing.Point(77, 125)
        Me.MESR.MaxLength = 0
        Me.MESR.Name = "MESR"
        Me.MESR.ReadOnly = True
        Me.MESR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MESR.Size = New System.Drawing.Size(59, 26)
        Me.MESR.TabIndex = 182
        Me.MESR.TabStop = False
        Me.MESR.Text = EMPTY_TEXT
        Me.MESR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ESRRead
        '
        Me.ESRRead.AcceptsReturn = True
        Me.ESRRead.BackColor = System.Drawing.Color.LightGray
        Me.ESRRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ESRRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESRRead.ForeColor = System.Drawing.Color.Black
        Me.ESRRead.Location = New System.Drawing.Point(171, 125)
        Me.ESRRead.MaxLength = 0
        Me.ESRRead.Name = "ESRRead"
        Me.ESRRead.ReadOnly = True
        Me.ESRRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ESRRead.Size = New System.Drawing.Size(50, 26)
        Me.ESRRead.TabIndex = 183
        Me.ESRRead.TabStop = False
        Me.ESRRead.Text = "0000"
        Me.ESRRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP4
        '
        Me.MCAP4.AcceptsReturn = True
        Me.MCAP4.BackColor = System.Drawing.Color.LightGray
        Me.MCAP4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP4.ForeColor = System.Drawing.Color.Black
        Me.MCAP4.Location = New System.Drawing.Point(77, 252)
        Me.MCAP4.MaxLength = 0
        Me.MCAP4.Name = "MCAP4"
        Me.MCAP4.ReadOnly = True
        Me.MCAP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP4.Size = New System.Drawing.Size(59, 26)
        Me.MCAP4.TabIndex = 184
        Me.MCAP4.TabStop = False
        Me.MCAP4.Text = EMPTY_TEXT
        Me.MCAP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP4READ
        '
        Me.CAP4READ.AcceptsReturn = True
        Me.CAP4READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP4READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP4READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP4READ.ForeColor = System.Drawing.Color.Black
        Me.CAP4READ.Location = New System.Drawing.Point(171, 252)
        Me.CAP4READ.MaxLength = 0
        Me.CAP4READ.Name = "CAP4READ"
        Me.CAP4READ.ReadOnly = True
        Me.CAP4READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP4READ.Size = New System.Drawing.Size(50, 26)
        Me.CAP4READ.TabIndex = 185
        Me.CAP4READ.TabStop = False
        Me.CAP4READ.Text = "0000"
        Me.CAP4READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP3
        '
        Me.MCAP3.AcceptsReturn = True
        Me.MCAP3.BackColor = System.Drawing.Color.LightGray
        Me.MCAP3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP3.ForeColor = System.Drawing.Color.Black
        Me.MCAP3.Location = New System.Drawing.Point(77, 282)
        Me.MCAP3.MaxLength = 0
        Me.MCAP3.Name = "MCAP3"
        Me.MCAP3.ReadOnly = True
        Me.MCAP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP3.Size = New System.Drawing.Size(59, 26)
        Me.MCAP3.TabIndex = 186
        Me.MCAP3.TabStop = False
        Me.MCAP3.Text = EMPTY_TEXT
        Me.MCAP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP3READ
        '
        Me.CAP3READ.AcceptsReturn = True
        Me.CAP3READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP3READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP3READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP3READ.ForeColor = System.Drawing.Color.Black
        Me.CAP3READ.Location = New System.Drawing.Point(171, 282)
        Me.CAP3READ.MaxLength = 0
        Me.CAP3READ.Name = "CAP3READ"
        Me.CAP3READ.ReadOnly = True
        Me.CAP3READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP3READ.Size = New System.Drawing.Size(50, 26)
        Me.CAP3READ.TabIndex = 187
        Me.CAP3READ.TabStop = False
        Me.CAP3READ.Text = "0000"
        Me.CAP3READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP2
        '
        Me.MCAP2.AcceptsReturn = True
        Me.MCAP2.BackColor = System.Drawing.Color.LightGray
        Me.MCAP2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP2.ForeColor = System.Drawing.Color.Black
        Me.MCAP2.Location = New System.Drawing.Point(77, 312)
        Me.MCAP2.MaxLength = 0
        Me.MCAP2.Name = "MCAP2"
        Me.MCAP2.ReadOnly = True
        Me.MCAP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP2.Size = New System.Drawing.Size(59, 26)
        Me.MCAP2.TabIndex = 188
        Me.MCAP2.TabStop = False
        Me.MCAP2.Text = EMPTY_TEXT
        Me.MCAP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP2READ
        '
        Me.CAP2READ.AcceptsReturn = True
        Me.CAP2READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP2READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP2READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP2READ.ForeColor = System.Drawing.Color.Black
        Me.CAP2READ.Location = New System.Drawing.Point(171, 312)
        Me.CAP2READ.MaxLength = 0
        Me.CAP2READ.Name = "CAP2READ"
        Me.CAP2READ.ReadOnly = True
        Me.CAP2READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP2READ.Size = New System.Drawing.Size(50, 26)
        Me.CAP2READ.TabIndex = 189
        Me.CAP2READ.TabStop = False
        Me.CAP2READ.Text = "0000"
        Me.CAP2READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP1
        '
        Me.MCAP1.AcceptsReturn = True
        Me.MCAP1.BackColor = System.Drawing.Color.LightGray
        Me.MCAP1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP1.ForeColor = System.Drawing.Color.Black
        Me.MCAP1.Location = New System.Drawing.Point(77, 341)
        Me.MCAP1.MaxLength = 0
        Me.MCAP1.Name = "MCAP1"
        Me.MCAP1.ReadOnly = True
        Me.MCAP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP1.Size = New System.Drawing.Size(59, 26)
        Me.MCAP1.TabIndex = 190
        Me.MCAP1.TabStop = False
        Me.MCAP1.Text = EMPTY_TEXT
        Me.MCAP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP1READ
        '
        Me.CAP1READ.AcceptsReturn = True
        Me.CAP1READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP1READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP1READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP1READ.ForeColor = System.Drawing.Color.Black
        Me.CAP1READ.Location = New System.Drawing.Point(171, 341)
        Me.CAP1READ.MaxLength = 0
        Me.CAP1READ.Name = "CAP1READ"
        Me.CAP1READ.ReadOnly = True
        Me.CAP1READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP1READ.Size = New System.Drawing.Size(50, 26)
        Me.CAP1READ.TabIndex = 191
        Me.CAP1READ.TabStop = False
        Me.CAP1READ.Text = "0000"
        Me.CAP1READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MGPMon
        '
        Me.MGPMon.AcceptsReturn = True
        Me.MGPMon.BackColor = System.Drawing.Color.LightGray
        Me.MGPMon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MGPMon.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MGPMon.ForeColor = System.Drawing.Color.Black
        Me.MGPMon.Location = New System.Drawing.Point(77, 504)
        Me.MGPMon.MaxLength = 0
        Me.MGPMon.Name = "MGPMon"
        Me.MGPMon.ReadOnly = True
        Me.MGPMon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MGPMon.Size = New System.Drawing.Size(59, 26)
        Me.MGPMon.TabIndex = 192
        Me.MGPMon.TabStop = False
        Me.MGPMon.Text = EMPTY_TEXT
        Me.MGPMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPMonREAD
        '
        Me.GPMonREAD.AcceptsReturn = True
        Me.GPMonREAD.BackColor = System.Drawing.Color.LightGray
        Me.GPMonREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPMonREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPMonREAD.ForeColor = System.Drawing.Color.Black
        Me.GPMonREAD.Location = New System.Drawing.Point(171, 504)
        Me.GPMonREAD.MaxLength = 0
        Me.GPMonREAD.Name = "GPMonREAD"
        Me.GPMonREAD.ReadOnly = True
        Me.GPMonREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPMonREAD.Size = New System.Drawing.Size(50, 26)
        Me.GPMonREAD.TabIndex = 193
        Me.GPMonREAD.TabStop = False
        Me.GPMonREAD.Text = "0000"
        Me.GPMonREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MDTemp
        '
        Me.MDTemp.AcceptsReturn = True
        Me.MDTemp.BackColor = System.Drawing.Color.LightGray
        Me.MDTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MDTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDTemp.ForeColor = System.Drawing.Color.Black
        Me.MDTemp.Location = New System.Drawing.Point(77, 554)
        Me.MDTemp.MaxLength = 0
        Me.MDTemp.Name = "MDTemp"
        Me.MDTemp.ReadOnly = True
        Me.MDTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MDTemp.Size = New System.Drawing.Size(59, 26)
        '
        'DTempREAD
        '
        Me.DTempREAD.AcceptsReturn = True
        Me.DTempREAD.BackColor = System.Drawing.Color.LightGray
        Me.DTempREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempREAD.ForeColor = System.Drawing.Color.Black
        Me.DTempREAD.Location = New System.Drawing.Point(171, 554)
        Me.DTempREAD.MaxLength = 0
        Me.DTempREAD.Name = "DTempREAD"
        Me.DTempREAD.ReadOnly = True
        Me.DTempREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempREAD.Size = New System.Drawing.Size(50, 26)
        Me.DTempREAD.TabIndex = 194
        Me.DTempREAD.TabStop = False
        Me.DTempREAD.Text = "0000"
        Me.DTempREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()

    End Sub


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
    Friend WithEvents LTC3351_Rev_Label As Label
    Friend WithEvents LTC3351_Rev_TextBox As TextBox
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
    Private Board_Config As String
    Public Const DEBUG As Boolean = False
    Public Event_Log As Event_Log
    Private Const EVENT_FILE_NAME As String = "OBDEREN3351EventData.txt"

End Class
