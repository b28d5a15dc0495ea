Partial Class D3351
    Inherits System.Windows.Forms.Form

    Public WithEvents Adc_Delay_Vin_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Label342 As System.Windows.Forms.Label
    Public WithEvents Label343 As System.Windows.Forms.Label
    Public WithEvents Label340 As System.Windows.Forms.Label
    Public WithEvents Label341 As System.Windows.Forms.Label
    Public WithEvents ADC_Enable_Bup_Write_TextBox As System.Windows.Forms.TextBox
    Public WithEvents ADC_Enable_Bup_Read_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Label277 As System.Windows.Forms.Label
    Public WithEvents Label306 As System.Windows.Forms.Label
    Public WithEvents ADC_Enable_Vin_Write_TextBox As System.Windows.Forms.TextBox
    Public WithEvents ADC_Enable_Vin_Read_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Adc_Wait_Backup_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Label344 As System.Windows.Forms.Label
    Public WithEvents Label345 As System.Windows.Forms.Label
    Public WithEvents adc_delay_backup_Write_TextBox As System.Windows.Forms.TextBox
    Public WithEvents adc_delay_backup_Read_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Label346 As System.Windows.Forms.Label
    Public WithEvents Label347 As System.Windows.Forms.Label
    Public WithEvents adc_delay_vin_Write_TextBox As System.Windows.Forms.TextBox
    Public WithEvents adc_delay_vin_Read_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Min_Voltage_Vout_Read_Label As System.Windows.Forms.Label
    Public WithEvents Min_Voltage_Vout_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Min_Voltage_Vout_Write_Label As System.Windows.Forms.Label
    Public WithEvents Min_Voltage_Cap_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Min_Voltage_Vout_Write_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Min_Voltage_Cap_Label As System.Windows.Forms.Label
    Public WithEvents Min_Voltage_Vout_Read_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Min_Voltage_Vcap_Read_Label As System.Windows.Forms.Label
    Public WithEvents Min_Voltage_Vout_Label As System.Windows.Forms.Label
    Public WithEvents Min_Voltage_Vcap_Write_Label As System.Windows.Forms.Label
    Public WithEvents Min_Voltage_Vcap_Write_TextBox As System.Windows.Forms.TextBox
    Public WithEvents Min_Voltage_Vcap_Read_TextBox As System.Windows.Forms.TextBox
    Public WithEvents esr_details_read_Label As System.Windows.Forms.Label
    Public WithEvents esr_i_off_setting_read_hex_TextBox As System.Windows.Forms.TextBox
    Public WithEvents esr_i_override_read_hex_TextBox As System.Windows.Forms.TextBox
    Public WithEvents esr_i_on_setting_read_hex_TextBox As System.Windows.Forms.TextBox
    Public WithEvents cap_delta_v_setting_read_hex_TextBox As System.Windows.Forms.TextBox
End Class
