' Handles the Apply, Cancel and Restore buttons of two settings pages: ADC channel enables, delays
' and minimum voltages on one, capacitor and ESR test settings on the other. Apply parses the
' input textboxes into the form's fields and replays an Enter keypress on each input so its
' KeyDown handler runs. It then writes each register from its write textbox, reads it back into a
' separate read textbox, and resets the input colors. Cancel only repopulates the inputs from the
' fields. Restore loads defaults into the fields, repopulates the inputs, then runs Apply, so the
' three must stay in that order.
Imports System.Runtime.InteropServices
Imports HID_Interface

Partial Public Class D3351
    Inherits System.Windows.Forms.Form
#Region "Persistent Data"
    ''' <summary>
    ''' Marked Serializable so its public fields can be stored and reloaded with .NET serialization;
    ''' the fields hold values only and the class has no logic of its own.
    ''' </summary>
    <Serializable()> Public Class OBDEREN3351PersistentData
        'Communication Setup
        Public Board_Config As String

        'Comparator Threshold Setup Settings
        Public RupVPFI As Double
        Public RloVPFI As Double
        Public RupVCAP As Double
        Public RloVCAP As Double
        Public RupCAP1 As Double
        Public RloCAP1 As Double
        Public RupVOUT As Double
        Public RloVOUT As Double

        'Charger Design Resistor setting
        Public RITST As Double
        Public REXT As Double
        Public RBal As Double
        Public RSNSC As Double
        Public RSNSI As Double
        Public RT As Double

        'Comparator Threshold Trunc Settings
        Public RupVPFItrnc As Double
        Public RloVPFItrnc As Double
        Public RupVCAPtrnc As Double
        Public RloVCAPtrnc As Double
        Public RupVOUTtrnc As Double
        Public RloVOUTtrnc As Double

        Public VINUV As Double
        Public VINOV As Double
        Public IINOC As Double
        Public IINOCVal As Double

        Public VOUTUV As Double
        Public VOUTOV As Double
        Public VCAPFB As Double
        Public VCAP As Double

        Public VCAPUV As Double
        Public VCAPOV As Double
        Public ICHRGUC As Double
        Public ICHRGUCVal As Double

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

#Region "Added for D3351 class"

        Public ADC_ENABLE_VIN As Integer
        Public ADC_ENABLE_BACKUP As Integer
        Public ADC_DELAY_VIN As Double
        Public ADC_DELAY_BACKUP As Double
        Public MIN_VOLTAGE_VCAP As Double
        Public MIN_VOLTAGE_VOUT As Double
        'These come off page 4
        Public ESR_I_ON_SETTLING As Double
        Public ESR_I_OFF_SETTLING As Double
        Public ESR_I_OVERRIDE As Double
        Public CAP_I_ON_SETTLING As Double
        Public CAP_DELTA_V As Double
#End Region

    End Class

#End Region

#Region "Public properties and fields"

#Region "UI"

    ''' <summary>
    ''' Page 4's capacitor current-on setting uses three boxes: the decimal input, the write hex box
    ''' that the register write reads from, and the read hex box that receives the device readback.
    ''' </summary>
    Public WithEvents cap_i_on_setting_read_hex_TextBox As System.Windows.Forms.TextBox
    Public WithEvents cap_i_on_setting_TextBox As System.Windows.Forms.TextBox
    Public WithEvents cap_i_on_setting_write_hex_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind to the buttons; the Restore handlers
    ''' also call these Apply handlers directly, passing these buttons as the sender.
    ''' </summary>
    Public WithEvents cmdCApply As System.Windows.Forms.Button
    Public WithEvents cmdBApply As System.Windows.Forms.Button

#End Region

#End Region



#Region "Private properties and fields"

#End Region

#Region "Private Methods "

#Region "Page 03 Calibration Buttons"

    ''' <summary>
    ''' Steps run in a fixed order: parse, refresh dependents, write, read back, reset colors. Any
    ''' exception jumps to Handle_Exception, and every later step is skipped.
    ''' </summary>
    Private Sub cmdBApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBApply.Click

        Try

            ' set value of all public variables from controls on the form.
            ADC_ENABLE_VIN = Convert.ToUInt16(ADC_Enable_Vin_Write_TextBox.Text, 16)
            ADC_ENABLE_BACKUP = Convert.ToUInt16(ADC_Enable_Bup_Write_TextBox.Text, 16)
            ADC_DELAY_VIN = Convert.ToDouble(Adc_Delay_Vin_TextBox.Text)
            ADC_DELAY_BACKUP = Convert.ToDouble(Adc_Wait_Backup_TextBox.Text)
            MIN_VOLTAGE_VCAP = Convert.ToDouble(Min_Voltage_Cap_TextBox.Text)
            MIN_VOLTAGE_VOUT = Convert.ToDouble(Min_Voltage_Vout_TextBox.Text)

            ' update any dependent controls based on these new values
            Update_ADC_Enab_Chg_Buttons()
            Update_ADC_Enab_Bup_Buttons()
            Adc_Delay_Vin_TextBox_KeyDown(Adc_Delay_Vin_TextBox, New KeyEventArgs(Keys.Enter))
            Adc_Wait_Backup_TextBox_KeyDown(Adc_Wait_Backup_TextBox, New KeyEventArgs(Keys.Enter))
            Min_Voltage_Vcap_TextBox_KeyDown(Min_Voltage_Cap_TextBox, New KeyEventArgs(Keys.Enter))
            Min_Voltage_Vout_TextBox_KeyDown(Min_Voltage_Vout_TextBox, New KeyEventArgs(Keys.Enter))

            ' write the changed bits to the OBDEREN3351
            ' ** for each bit that has changed on each register write to corresponding textbox.. see below
            WriteRegisterTextBox(LTC3351_ADC_VIN_CH_EN_REG, ADC_Enable_Vin_Write_TextBox)
            WriteRegisterTextBox(LTC3351_ADC_BACKUP_CH_EN_REG, ADC_Enable_Bup_Write_TextBox)
            WriteRegisterTextBox(LTC3351_ADC_WAIT_VIN_REG, adc_delay_vin_Write_TextBox)
            WriteRegisterTextBox(LTC3351_ADC_WAIT_BACKUP_REG, adc_delay_backup_Write_TextBox)
            WriteRegisterTextBox(LTC3351_MIN_BOOST_CAP_VOLTAGE_REG, Min_Voltage_Vcap_Write_TextBox)
            WriteRegisterTextBox(LTC3351_MIN_VOUT_HS_DISABLE_REG, Min_Voltage_Vout_Write_TextBox)

            ' read back from all OBDEREN3351 registers associated with these settings
            ' ** use corresponding read textbox for each register read
            ReadRegisterTextBox(LTC3351_ADC_VIN_CH_EN_REG, ADC_Enable_Vin_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_BACKUP_CH_EN_REG, ADC_Enable_Bup_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_WAIT_VIN_REG, adc_delay_vin_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_WAIT_BACKUP_REG, adc_delay_backup_Read_TextBox)
            ReadRegisterTextBox(LTC3351_MIN_BOOST_CAP_VOLTAGE_REG, Min_Voltage_Vcap_Read_TextBox)
            ReadRegisterTextBox(LTC3351_MIN_VOUT_HS_DISABLE_REG, Min_Voltage_Vout_Read_TextBox)

            ' Runs only when every write and read succeeded; after an exception the input colors
            ' stay as they were.
            RestoreADCSettingColors()

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Puts the inputs back to their resting colors: the two hex enable boxes LightGray, the four
    ''' decimal boxes White.
    ''' </summary>
    Private Sub RestoreADCSettingColors()

        Try

            ADC_Enable_Vin_Write_TextBox.BackColor = Color.LightGray
            ADC_Enable_Bup_Write_TextBox.BackColor = Color.LightGray
            Adc_Delay_Vin_TextBox.BackColor = Color.White
            Adc_Wait_Backup_TextBox.BackColor = Color.White
            Min_Voltage_Cap_TextBox.BackColor = Color.White
            Min_Voltage_Vout_TextBox.BackColor = Color.White

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Discards unapplied edits by redisplaying the stored fields; nothing is sent to the device.
    ''' </summary>
    Private Sub cmdBCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBCancel.Click

        Try
            ' cancel is easy
            SetADCSettingTextBoxes()
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Public so other code can refresh the page from the fields. "X4" pads to four uppercase hex
    ''' digits (419 gives "01A3"), which cmdBApply parses back unchanged. Colors are not reset here.
    ''' </summary>
    Public Sub SetADCSettingTextBoxes()
        Try

            ADC_Enable_Vin_Write_TextBox.Text = ADC_ENABLE_VIN.ToString("X4")
            ADC_Enable_Bup_Write_TextBox.Text = ADC_ENABLE_BACKUP.ToString("X4")
            Adc_Delay_Vin_TextBox.Text = Format(ADC_DELAY_VIN, ADC_DELAY_FORMAT)
            Adc_Wait_Backup_TextBox.Text = Format(ADC_DELAY_BACKUP, ADC_DELAY_FORMAT)
            Min_Voltage_Cap_TextBox.Text = Format(MIN_VOLTAGE_VCAP, MIN_VOLTAGE_FORMAT)
            Min_Voltage_Vout_TextBox.Text = Format(MIN_VOLTAGE_VOUT, MIN_VOLTAGE_FORMAT)

            ' Same refresh sequence as in cmdBApply, so dependent controls match the redisplayed
            ' values.
            Update_ADC_Enab_Chg_Buttons()
            Update_ADC_Enab_Bup_Buttons()
            Adc_Delay_Vin_TextBox_KeyDown(Adc_Delay_Vin_TextBox, New KeyEventArgs(Keys.Enter))
            Adc_Wait_Backup_TextBox_KeyDown(Adc_Wait_Backup_TextBox, New KeyEventArgs(Keys.Enter))
            Min_Voltage_Vcap_TextBox_KeyDown(Min_Voltage_Cap_TextBox, New KeyEventArgs(Keys.Enter))
            Min_Voltage_Vout_TextBox_KeyDown(Min_Voltage_Vout_TextBox, New KeyEventArgs(Keys.Enter))

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Apply re-parses the textboxes just filled, so the device receives the formatted text of the
    ''' defaults rather than the raw field values.
    ''' </summary>
    Private Sub cmdBRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBRestore.Click

        Try

            ' reset all the controls to original values
            LoadDefaultADCSettingLevels()
            ' setting the values in  textboxes
            SetADCSettingTextBoxes()
            ' write all those values to the the OBDEREN3351 and verify.
            cmdBApply_Click(cmdBApply, New EventArgs)

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

#End Region

#Region "Page 04 Calibration Buttons"

    ''' <summary>
    ''' Same parse, refresh, write, read and color sequence as the ADC page, but all five values are
    ''' decimal text; none are parsed as hex.
    ''' </summary>
    Private Sub cmdCApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCApply.Click

        Try

            ' set value of all public variables from controls on the form.
            CAP_DELTA_V = System.Convert.ToDouble(cap_delta_v_setting_TextBox.Text)
            ESR_I_ON_SETTLING = System.Convert.ToDouble(esr_i_on_setting_TextBox.Text)
            ESR_I_OFF_SETTLING = System.Convert.ToDouble(esr_i_off_setting_TextBox.Text)
            ESR_I_OVERRIDE = System.Convert.ToDouble(esr_i_override_TextBox.Text)
            CAP_I_ON_SETTLING = System.Convert.ToDouble(cap_i_on_setting_TextBox.Text)


            ' update any dependent controls based on these new values
            cap_delta_v_setting_TextBox_KeyDown(cap_delta_v_setting_TextBox, New KeyEventArgs(Keys.Enter))
            esr_i_on_setting_TextBox_KeyDown(esr_i_on_setting_TextBox, New KeyEventArgs(Keys.Enter))
            esr_i_off_setting_TextBox_KeyDown(esr_i_off_setting_TextBox, New KeyEventArgs(Keys.Enter))
            esr_i_override_TextBox_KeyDown(esr_i_override_TextBox, New KeyEventArgs(Keys.Enter))
            cap_i_on_setting_TextBox_KeyDown(cap_i_on_setting_TextBox, New KeyEventArgs(Keys.Enter))

            ' write the changed bits to the OBDEREN3351
            ' ** for each bit that has changed on each register write to corresponding textbox.. see below
            WriteRegisterTextBox(LTC3351_CAP_DELTA_V_SETTING_REG, cap_delta_v_setting_write_hex_TextBox)
            WriteRegisterTextBox(LTC3351_ESR_I_ON_SETTLING_REG, esr_i_on_setting_write_hex_TextBox)
            WriteRegisterTextBox(LTC3351_ESR_I_OFF_SETTLING_REG, esr_i_off_setting_write_hex_TextBox)
            WriteRegisterTextBox(LTC3351_ESR_I_OVERRIDE_REG, esr_i_override_write_hex_TextBox)
            WriteRegisterTextBox(LTC3351_CAP_I_ON_SETTLING_REG, cap_i_on_setting_write_hex_TextBox)

            ' read back from all OBDEREN3351 registers associated with these settings
            ' ** use corresponding read textbox for each register read
            ReadRegisterTextBox(LTC3351_CAP_DELTA_V_SETTING_REG, cap_delta_v_setting_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_ESR_I_ON_SETTLING_REG, esr_i_on_setting_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_ESR_I_OFF_SETTLING_REG, esr_i_off_setting_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_ESR_I_OVERRIDE_REG, esr_i_override_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_CAP_I_ON_SETTLING_REG, cap_i_on_setting_read_hex_TextBox)

            ' Skipped when any earlier step throws, leaving the edit colors in place.
            RestoreCapESRSettingColors()

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Resets all five decimal inputs on this page to White.
    ''' </summary>
    Private Sub RestoreCapESRSettingColors()

        Try

            cap_delta_v_setting_TextBox.BackColor = Color.White
            esr_i_on_setting_TextBox.BackColor = Color.White
            esr_i_off_setting_TextBox.BackColor = Color.White
            esr_i_override_TextBox.BackColor = Color.White
            cap_i_on_setting_TextBox.BackColor = Color.White

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Redisplays the stored fields and drops unapplied edits without touching the device.
    ''' </summary>
    Private Sub cmdCCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCCancel.Click

        Try
            ' Cancel is easy
            SetCapESRSettingTextBoxes()
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' "0.0000" rounds to four decimal places: 0.123456 shows as "0.1235". When Restore then
    ''' applies, the field becomes 0.1235, so defaults with more decimals are stored rounded.
    ''' </summary>
    Public Sub SetCapESRSettingTextBoxes()
        Try

            cap_delta_v_setting_TextBox.Text = Format(CAP_DELTA_V, "0.0000")
            esr_i_on_setting_TextBox.Text = Format(ESR_I_ON_SETTLING, "0.0000")
            esr_i_off_setting_TextBox.Text = Format(ESR_I_OFF_SETTLING, "0.0000")
            esr_i_override_TextBox.Text = Format(ESR_I_OVERRIDE, "0.0000")
            cap_i_on_setting_TextBox.Text = Format(CAP_I_ON_SETTLING, "0.0000")

            ' Replays Enter on each input so its dependent controls match the redisplayed value.
            cap_delta_v_setting_TextBox_KeyDown(cap_delta_v_setting_TextBox, New KeyEventArgs(Keys.Enter))
            esr_i_on_setting_TextBox_KeyDown(esr_i_on_setting_TextBox, New KeyEventArgs(Keys.Enter))
            esr_i_off_setting_TextBox_KeyDown(esr_i_off_setting_TextBox, New KeyEventArgs(Keys.Enter))
            esr_i_override_TextBox_KeyDown(esr_i_override_TextBox, New KeyEventArgs(Keys.Enter))
            cap_i_on_setting_TextBox_KeyDown(cap_i_on_setting_TextBox, New KeyEventArgs(Keys.Enter))

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: defaults into the fields, then into the textboxes, then Apply parses
    ''' those textboxes and writes them.
    ''' </summary>
    Private Sub cmdCRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCRestore.Click

        Try

            ' reset all the controls to original values
            LoadDefaultCapESRSettingLevels()
            ' setting the values to textboxes.
            SetCapESRSettingTextBoxes()
            ' write all those values to the the OBDEREN3351 and verify.
            cmdCApply_Click(cmdCApply, New EventArgs)

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

#End Region

#Region "Add Back any Scheduled Mastered Changes to all Pages"

    ''' <summary>
    ''' Setting Checked to False raises CheckedChanged once more; on that nested call it is already
    ''' False, so the assignment raises nothing further and the recursion stops. The box never stays
    ''' checked.
    ''' </summary>
    Private Sub CheckMScheduled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMScheduled.CheckedChanged
        ' we always need to clear the checkmark.
        CheckMScheduled.Checked = False
    End Sub

#End Region

#End Region


End Class
