' Keeps a form's ADC-enable, ADC-delay, minimum-voltage, capacitor and ESR settings in step
' between what the user enters and what is sent to and read back from the board. Each numeric text
' box's KeyDown handler passes its own register variable, write/read hex boxes, scale and limits
' to textbox_keydown. That routine turns the engineering value into a 16-bit hex code and marks
' the box when the code differs from the read-back code. LostFocus handlers replay an Enter key so
' that leaving a box commits it as well. SetDetail and ConvertTwosCompliment go the other way,
' turning read-back hex into scaled text, and all errors go through Handle_Exception to the event
' log.
Imports System.Math 'need to include this to get rid of conflicts between Math functions
Imports TellaLix.DemoBoards.DC2464A.DevDefs
Imports TellaLix.DemoBoards.DC2464A.Constants
Imports DevComponents.DotNetBar

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Packs the backup-mode ADC enable check boxes into one bit mask, shows it as four hex digits
    ''' in the write box and flags it when it differs from the read-back box. For example, with only
    ''' Vin (128) and Vcap1 (256) checked, the word is 384, shown as "0180".
    ''' </summary>
    Private Sub Update_ADC_Enab_Bup()

        Dim adc_enable_word As Integer = 0

        Try

            ' Each box adds a distinct power of two, so the sum equals a bitwise OR. Bit value 1
            ' and bits above 2048 are never set here.
            If Vcap_Bup_Enab_CheckBox.Checked Then adc_enable_word += 64
            If Ichrg_Bup_Enab_CheckBox.Checked Then adc_enable_word += 2
            If Vcap4_Bup_Enab_CheckBox.Checked Then adc_enable_word += 2048
            If Vcap3_Bup_Enab_CheckBox.Checked Then adc_enable_word += 1024
            If Vcap2_Bup_Enab_CheckBox.Checked Then adc_enable_word += 512
            If Vcap1_Bup_Enab_CheckBox.Checked Then adc_enable_word += 256
            If Vin_Bup_Enab_CheckBox.Checked Then adc_enable_word += 128
            If Iin_Bup_Enab_CheckBox.Checked Then adc_enable_word += 16
            If Vout_Bup_Enab_CheckBox.Checked Then adc_enable_word += 32
            If GPImon_Bup_Enab_CheckBox.Checked Then adc_enable_word += 8
            If DieTemp_Bup_Enab_CheckBox.Checked Then adc_enable_word += 4

            ' "X4" pads to at least four uppercase hex digits, which matches the four characters
            ' that Update_ADC_Enab_Bup_Buttons reads back.
            Dim adc_enable_word_string As String = adc_enable_word.ToString("X4")

            ADC_Enable_Bup_Write_TextBox.Text = adc_enable_word_string

            ' PaleGoldenrod marks a pending change that the board has not reported yet. The
            ' comparison is a plain string match, so both boxes must use the same case and
            ' padding.
            If ADC_Enable_Bup_Write_TextBox.Text <> ADC_Enable_Bup_Read_TextBox.Text Then ADC_Enable_Bup_Write_TextBox.BackColor = Color.PaleGoldenrod Else ADC_Enable_Bup_Write_TextBox.BackColor = Color.LightGray

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Reverse of Update_ADC_Enab_Bup. It decodes the hex in the write box and sets each check
    ''' box's state, colour and "1"/"0" caption from its bit, using the same bit values as the
    ''' packing routine.
    ''' </summary>
    Private Sub Update_ADC_Enab_Bup_Buttons()

        Try

            ' Only the first four characters are decoded, as base 16. Text that is not valid hex
            ' makes the conversion throw, so no check box is changed and the error is only logged.
            Dim adc_enable_word As UInt16 = Convert.ToUInt16(Mid(ADC_Enable_Bup_Write_TextBox.Text, 1, 4), 16)

            'set adc ichrg_bup bit
            If (adc_enable_word And 2) = 2 Then
                Ichrg_Bup_Enab_CheckBox.Checked = True
                Ichrg_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Ichrg_Bup_Enab_CheckBox.Text = "1"
            Else
                Ichrg_Bup_Enab_CheckBox.Checked = False
                Ichrg_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Ichrg_Bup_Enab_CheckBox.Text = "0"
            End If

            'set die temp bup enable bit
            If (adc_enable_word And 4) = 4 Then
                DieTemp_Bup_Enab_CheckBox.Checked = True
                DieTemp_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                DieTemp_Bup_Enab_CheckBox.Text = "1"
            Else
                DieTemp_Bup_Enab_CheckBox.Checked = False
                DieTemp_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                DieTemp_Bup_Enab_CheckBox.Text = "0"
            End If

            'set gpimon bup bit
            If (adc_enable_word And 8) = 8 Then
                GPImon_Bup_Enab_CheckBox.Checked = True
                GPImon_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                GPImon_Bup_Enab_CheckBox.Text = "1"
            Else
                GPImon_Bup_Enab_CheckBox.Checked = False
                GPImon_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                GPImon_Bup_Enab_CheckBox.Text = "0"
            End If

            'set iin_bup bit
            If (adc_enable_word And 16) = 16 Then
                Iin_Bup_Enab_CheckBox.Checked = True
                Iin_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Iin_Bup_Enab_CheckBox.Text = "1"
            Else
                Iin_Bup_Enab_CheckBox.Checked = False
                Iin_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Iin_Bup_Enab_CheckBox.Text = "0"
            End If

            'set vout_bup bit
            If (adc_enable_word And 32) = 32 Then
                Vout_Bup_Enab_CheckBox.Checked = True
                Vout_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vout_Bup_Enab_CheckBox.Text = "1"
            Else
                Vout_Bup_Enab_CheckBox.Checked = False
                Vout_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vout_Bup_Enab_CheckBox.Text = "0"
            End If

            'set Vcap_Bup bit
            If (adc_enable_word And 64) = 64 Then
                Vcap_Bup_Enab_CheckBox.Checked = True
                Vcap_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap_Bup_Enab_CheckBox.Text = "1"
            Else
                Vcap_Bup_Enab_CheckBox.Checked = False
                Vcap_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap_Bup_Enab_CheckBox.Text = "0"
            End If

            'set Vin in bup bit
            If (adc_enable_word And 128) = 128 Then
                Vin_Bup_Enab_CheckBox.Checked = True
                Vin_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vin_Bup_Enab_CheckBox.Text = "1"
            Else
                Vin_Bup_Enab_CheckBox.Checked = False
                Vin_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vin_Bup_Enab_CheckBox.Text = "0"
            End If

            'set Vcap1_bup bit
            If (adc_enable_word And 256) = 256 Then
                Vcap1_Bup_Enab_CheckBox.Checked = True
                Vcap1_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap1_Bup_Enab_CheckBox.Text = "1"
            Else
                Vcap1_Bup_Enab_CheckBox.Checked = False
                Vcap1_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap1_Bup_Enab_CheckBox.Text = "0"
            End If

            'set Vcap2_bup bit
            If (adc_enable_word And 512) = 512 Then
                Vcap2_Bup_Enab_CheckBox.Checked = True
                Vcap2_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap2_Bup_Enab_CheckBox.Text = "1"
            Else
                Vcap2_Bup_Enab_CheckBox.Checked = False
                Vcap2_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap2_Bup_Enab_CheckBox.Text = "0"
            End If

            'set Vcap3_bup bit
            If (adc_enable_word And 1024) = 1024 Then
                Vcap3_Bup_Enab_CheckBox.Checked = True
                Vcap3_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap3_Bup_Enab_CheckBox.Text = "1"
            Else
                Vcap3_Bup_Enab_CheckBox.Checked = False
                Vcap3_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap3_Bup_Enab_CheckBox.Text = "0"
            End If

            'set Vcap4_bup bit
            If (adc_enable_word And 2048) = 2048 Then
                Vcap4_Bup_Enab_CheckBox.Checked = True
                Vcap4_Bup_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap4_Bup_Enab_CheckBox.Text = "1"
            Else
                Vcap4_Bup_Enab_CheckBox.Checked = False
                Vcap4_Bup_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap4_Bup_Enab_CheckBox.Text = "0"
            End If

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Enter in the Vin ADC delay box commits it with a step of 0.4 per code. The limit 26214
    ''' equals 0.4 × 65535, the largest value that fits the 16-bit code.
    ''' </summary>
    Private Sub Adc_Delay_Vin_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Adc_Delay_Vin_TextBox.KeyDown

        Try

            textbox_keydown(sender,
                                e,
                                ADC_DELAY_VIN,
                                adc_delay_vin_Write_TextBox,
                                adc_delay_vin_Read_TextBox,
                                0.4,
                                26214,
                                0,
                                ADC_DELAY_FORMAT)

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Replays an Enter key through the KeyDown handler, so focus loss applies the same parse,
    ''' clamp and round as pressing Enter.
    ''' </summary>
    Private Sub Adc_Delay_Vin_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Adc_Delay_Vin_TextBox.LostFocus

        Try

            Adc_Delay_Vin_TextBox_KeyDown(Adc_Delay_Vin_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Same step and limits as the Vin delay, but it targets the backup delay variable and its
    ''' write/read boxes.
    ''' </summary>
    Private Sub Adc_Wait_Backup_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Adc_Wait_Backup_TextBox.KeyDown

        Try

            textbox_keydown(sender,
                                e,
                                ADC_DELAY_BACKUP,
                                adc_delay_backup_Write_TextBox,
                                adc_delay_backup_Read_TextBox,
                                0.4,
                                26214,
                                0,
                                ADC_DELAY_FORMAT)

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Handles LostFocus of Adc_Wait_Backup_TextBox despite its name, and commits that box through
    ''' its KeyDown handler.
    ''' </summary>
    Private Sub ADC_Delay_Bup_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Adc_Wait_Backup_TextBox.LostFocus

        Try

            Adc_Wait_Backup_TextBox_KeyDown(Adc_Wait_Backup_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Step 0.0001828 per code. The limit 11.979798 equals 0.0001828 × 65535, the full 16-bit
    ''' range.
    ''' </summary>
    Private Sub Min_Voltage_Vcap_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Min_Voltage_Cap_TextBox.KeyDown

        Try

            textbox_keydown(sender,
                                e,
                                MIN_VOLTAGE_VCAP,
                                Min_Voltage_Vcap_Write_TextBox,
                                Min_Voltage_Vcap_Read_TextBox,
                                0.0001828,
                                11.979798,
                                0,
                                MIN_VOLTAGE_FORMAT)

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the Vcap minimum on focus loss through the same Enter path.
    ''' </summary>
    Private Sub Min_Voltage_Vcap_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Min_Voltage_Cap_TextBox.LostFocus

        Try

            Min_Voltage_Vcap_TextBox_KeyDown(Min_Voltage_Cap_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' The step comes from MIN_VOLTAGE_VOUT_SCALE while the upper limit is a literal, so the two
    ''' must be kept consistent by hand if the scale changes.
    ''' </summary>
    Private Sub Min_Voltage_Vout_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Min_Voltage_Vout_TextBox.KeyDown

        Try

            textbox_keydown(sender,
                                e,
                                MIN_VOLTAGE_VOUT,
                                Min_Voltage_Vout_Write_TextBox,
                                Min_Voltage_Vout_Read_TextBox,
                                MIN_VOLTAGE_VOUT_SCALE,
                                143.98039500000002,
                                0,
                                MIN_VOLTAGE_FORMAT)

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the Vout minimum on focus loss through the same Enter path.
    ''' </summary>
    Private Sub Min_Voltage_Vout_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Min_Voltage_Vout_TextBox.LostFocus

        Try

            Min_Voltage_Vout_TextBox_KeyDown(Min_Voltage_Vout_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Uses a fixed "0.0000" format rather than a shared format constant, with CAP_DELTA_V_SCALE as
    ''' the step.
    ''' </summary>
    Private Sub cap_delta_v_setting_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cap_delta_v_setting_TextBox.KeyDown

        Try

            textbox_keydown(sender,
                                e,
                                CAP_DELTA_V,
                                cap_delta_v_setting_write_hex_TextBox,
                                cap_delta_v_setting_read_hex_TextBox,
                                CAP_DELTA_V_SCALE,
                                11.999458500000001,
                                0,
                                "0.0000")

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the capacitor delta-V setting on focus loss through the same Enter path.
    ''' </summary>
    Private Sub cap_delta_v_setting_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cap_delta_v_setting_TextBox.LostFocus

        Try

            cap_delta_v_setting_TextBox_KeyDown(cap_delta_v_setting_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' The step per code is derived from RT rather than a constant: RT / 53500 / 1000, multiplied
    ''' by 1024. The maximum is that step times 65535, and the minimum is zero.
    ''' </summary>
    Private Sub esr_i_on_setting_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles esr_i_on_setting_TextBox.KeyDown

        Try

            ' Recomputed on every key press, so a change to RT takes effect the next time the box
            ' is committed.
            Dim iLSB As Double = RT / 53500 / 1000

            textbox_keydown(sender,
                                e,
                                ESR_I_ON_SETTLING,
                                esr_i_on_setting_write_hex_TextBox,
                                esr_i_on_setting_read_hex_TextBox,
                                iLSB * 1024,
                                iLSB * 1024 * 65535,
                                iLSB * 1024 * 0,
                                "0.0000")

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the ESR on-settling value on focus loss through the same Enter path.
    ''' </summary>
    Private Sub esr_i_on_setting_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles esr_i_on_setting_TextBox.LostFocus

        Try

            esr_i_on_setting_TextBox_KeyDown(esr_i_on_setting_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Same RT-based step and 0 to 65535-code range as the ESR on-settling box, but for the
    ''' off-settling register.
    ''' </summary>
    Private Sub esr_i_off_setting_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles esr_i_off_setting_TextBox.KeyDown

        Try

            Dim iLSB As Double = RT / 53500 / 1000

            textbox_keydown(sender,
                                e,
                                ESR_I_OFF_SETTLING,
                                esr_i_off_setting_write_hex_TextBox,
                                esr_i_off_setting_read_hex_TextBox,
                                iLSB * 1024,
                                iLSB * 1024 * 65535,
                                iLSB * 1024 * 0,
                                "0.0000")

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the ESR off-settling value on focus loss through the same Enter path.
    ''' </summary>
    Private Sub esr_i_off_setting_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles esr_i_off_setting_TextBox.LostFocus

        Try

            esr_i_off_setting_TextBox_KeyDown(esr_i_off_setting_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' The step is ESR_I_OVERRIDE_SCALE divided by RSNSC / 1000, so a larger RSNSC gives a finer
    ''' step and a lower maximum.
    ''' </summary>
    Private Sub esr_i_override_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles esr_i_override_TextBox.KeyDown

        Try

            Dim iLSB As Double = RSNSC / 1000

            textbox_keydown(sender,
                                e,
                                ESR_I_OVERRIDE,
                                esr_i_override_write_hex_TextBox,
                                esr_i_override_read_hex_TextBox,
                                ESR_I_OVERRIDE_SCALE / iLSB,
                                ESR_I_OVERRIDE_SCALE / iLSB * 65535,
                                ESR_I_OVERRIDE_SCALE / iLSB * 0,
                                "0.0000")

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the ESR current override on focus loss through the same Enter path.
    ''' </summary>
    Private Sub esr_i_override_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles esr_i_override_TextBox.LostFocus

        Try

            esr_i_override_TextBox_KeyDown(esr_i_override_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same RT-based step and range as the ESR settling boxes, applied to the capacitor
    ''' on-settling register.
    ''' </summary>
    Private Sub cap_i_on_setting_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cap_i_on_setting_TextBox.KeyDown

        Try

            Dim iLSB As Double = RT / 53500 / 1000

            textbox_keydown(sender,
                                e,
                                CAP_I_ON_SETTLING,
                                cap_i_on_setting_write_hex_TextBox,
                                cap_i_on_setting_read_hex_TextBox,
                                iLSB * 1024,
                                iLSB * 1024 * 65535,
                                iLSB * 1024 * 0,
                                "0.0000")

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub
    ''' <summary>
    ''' Commits the capacitor on-settling value on focus loss through the same Enter path.
    ''' </summary>
    Private Sub cap_i_on_setting_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cap_i_on_setting_TextBox.LostFocus

        Try

            cap_i_on_setting_TextBox_KeyDown(cap_i_on_setting_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

#Region " Subs & Functions"

    ''' <summary>
    ''' Shows one read-back value as hex and as scaled units, or shows NA_TEXT and EMPTY_TEXT when
    ''' the reading is flagged or no capacitor exists. For example, "FF38" with scale 0.01 decodes
    ''' to −200 and shows "-2.0000".
    ''' </summary>
    Private Sub SetDetail(ByRef textbox_hex As TextBox, ByRef textbox_units As TextBox, ByVal cap_exists As Boolean, ByVal data_string As String, ByVal scale As Double, Optional ByVal format_string As String = "0.0000")

        Dim data_as_double As Double
        Dim data_as_int As Integer
        Dim pntchk As String = ""

        Try
            'check for unsuccessful ADC's
            For i As Integer = 1 To 4
                ' Mid returns an empty string past the end of the text, so data shorter than four
                ' characters stops the loop with "" and is treated as not acquired.
                pntchk = Mid(data_string, i, 1)
                ' The loop stops at the first "N" or "X" in the first four characters. If none is
                ' found, pntchk is left holding the fourth character, which passes the test below.
                If pntchk = "N" Or pntchk = "" Or pntchk = "X" Then Exit For
            Next

            ' Data is decoded only when no marker was found and cap_exists is true. A valid
            ' reading is still shown as not acquired when cap_exists is false.
            If Not (pntchk = "N") And Not (pntchk = "") And Not (pntchk = "X") And cap_exists Then
                'all is successful

                data_as_int = ConvertTwosCompliment(data_string)
                textbox_hex.Text = data_string
                'convert to scale
                data_as_double = CDbl(data_as_int) * scale
                textbox_units.Text = Format(data_as_double, format_string)
            Else
                'data not acquired
                textbox_hex.Text = NA_TEXT
                textbox_units.Text = EMPTY_TEXT
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Switches the six capacitance unit labels between mF and F together. It only changes
    ''' captions, so any matching rescaling of values must happen elsewhere.
    ''' </summary>
    Private Sub Set_Cap_Units(ByVal mf As Boolean)

        Try

            If mf Then

                Cap_Units_Label.Text = "mF"
                Cap_Lo_Units_Label.Text = "mF"
                Cap_Cap1_Units_Label.Text = "mF"
                Cap_Cap2_Units_Label.Text = "mF"
                Cap_Cap3_Units_Label.Text = "mF"
                Cap_Cap4_Units_Label.Text = "mF"

            Else

                Cap_Units_Label.Text = "F"
                Cap_Lo_Units_Label.Text = "F"
                Cap_Cap1_Units_Label.Text = "F"
                Cap_Cap2_Units_Label.Text = "F"
                Cap_Cap3_Units_Label.Text = "F"
                Cap_Cap4_Units_Label.Text = "F"

            End If

        Catch except As Exception

            Handle_Exception(except)

        End Try

    End Sub

    ''' <summary>
    ''' Returns the text between the first space and the first "(", for example "textbox_keydown"
    ''' from "Void textbox_keydown(System.Object, …)". With no space it starts at index 0. With no
    ''' "(" the length goes negative and Substring throws, and this method does not catch it.
    ''' </summary>
    Public Function Extract_Function_Name_From_String(ByVal function_string As String) As String

        Dim thisfunction As String
        Dim start_index As Integer
        Dim end_index As Integer

        start_index = function_string.IndexOf(" ")
        end_index = function_string.IndexOf("(")
        thisfunction = function_string.Substring(start_index + 1, end_index - start_index - 1)

        Extract_Function_Name_From_String = thisfunction

    End Function

    ''' <summary>
    ''' Writes the message and stack trace to the event log and does not rethrow. Every caller in
    ''' this form therefore carries on after an error, leaving controls as they were at the failure.
    ''' </summary>
    Friend Sub Handle_Exception(ByVal ex As Exception)

        Event_Log.Add(Event_Log.Event_Code.Exception, "", ex.Message & "; " & ex.StackTrace)

    End Sub

    ''' <summary>
    ''' Decodes the first four hex characters as a signed 16-bit value. "7FFF" gives 32767 and
    ''' "8000" gives −32768.
    ''' </summary>
    Private Function ConvertTwosCompliment(ByVal ValueRead As String) As Integer

        Try

            Dim ConversionValue As Integer
            Dim HighByte As Byte
            Dim LowByte As Byte
            Dim IsNegative As Boolean

            ' Input shorter than four characters returns 0 without logging. That result cannot be
            ' told apart from a real reading of "0000".
            If 4 > Len(ValueRead) Then GoTo ErrorOccured

            HighByte = Convert.ToByte(Mid(ValueRead, 1, 2), 16)
            LowByte = Convert.ToByte(Mid(ValueRead, 3, 2), 16)

            ' The top bit is taken as the sign and removed, the remaining 15 bits are assembled,
            ' and 32768 is then subtracted for negatives. For example, FF38 gives 0x7F38 = 32568,
            ' and 32568 − 32768 = −200.
            If (HighByte And 128) = 128 Then IsNegative = True Else IsNegative = False
            HighByte = HighByte And 127

            ConversionValue = Convert.ToInt32(HighByte)
            ConversionValue = ConversionValue * 256
            ConversionValue = ConversionValue + Convert.ToInt32(LowByte)

            If IsNegative Then
                ConversionValue = ConversionValue - 32768
            End If

            Return ConversionValue

        Catch ex As Exception
            ' Non-hex text is logged here, and execution then falls through to the label below and
            ' returns 0.
            Handle_Exception(ex)
        End Try

ErrorOccured:
        Return 0

    End Function

    ''' <summary>
    ''' Shared commit routine for the numeric boxes. On Enter it parses the text, snaps values just
    ''' outside the limits onto them, rounds to a whole number of scale steps and writes the code as
    ''' hex to write_textbox. working_var is only read, as the value restored after bad input.
    ''' </summary>
    Private Sub textbox_keydown(ByVal sender As System.Object,
                                    ByVal e As System.Windows.Forms.KeyEventArgs,
                                    ByRef working_var As Double,
                                    ByRef write_textbox As TextBox,
                                    ByRef read_textbox As TextBox,
                                    ByVal scale As Double,
                                    ByVal max_value As Double,
                                    ByVal min_value As Double,
                                    ByVal format_string As String)  'scalar factor limits

        ' The sender must be a TextBox. The LostFocus handlers pass the box itself so that this
        ' cast holds.
        Dim textbox_working As TextBox = CType(sender, System.Windows.Forms.TextBox)
        ' Despite its name, data_as_integer is a Double and holds the entered value in engineering
        ' units.
        Dim data_as_double, data_as_integer As Double
        Dim warning_string As String

        Try

            ' Keys other than Enter, and any input before InitDone is set, are ignored, so loading
            ' the form does not trigger writes.
            If e.KeyCode = Keys.Enter And InitDone Then 'check for Enter key
                'log
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodBase.GetCurrentMethod.ToString), False)

                If Double.TryParse(textbox_working.Text, data_as_integer) Then

                    'apply tolerance window to top and bottom end points
                    If data_as_integer >= min_value - Abs(min_value) * TEXTBOX_ENDPOINT_SNAP And data_as_integer < min_value Then
                        ' Values just below the minimum are snapped up to it. With a minimum of 0
                        ' the window has zero width, so any negative entry is rejected.
                        data_as_integer = min_value
                    End If

                    ' Values at most max_value × TEXTBOX_ENDPOINT_SNAP above the maximum are
                    ' snapped down to it, so small rounding in a typed full-scale value is still
                    ' accepted.
                    If data_as_integer <= max_value + max_value * TEXTBOX_ENDPOINT_SNAP And data_as_integer > max_value Then
                        data_as_integer = max_value
                    End If

                    If data_as_integer >= min_value And data_as_integer <= max_value Then

                        data_as_double = data_as_integer
                        'convert to scale
                        data_as_double = System.Math.Round(data_as_double / scale, 0)
                        data_as_integer = data_as_double
                        ' The box is redisplayed from the rounded code, so the user sees the value
                        ' the register will actually hold.
                        data_as_integer = data_as_integer * scale
                        textbox_working.Text = Format(data_as_integer, format_string)
                        ' Because the maximum equals scale × 65535 for the boxes above, the
                        ' rounded code stays within UInt16.
                        write_textbox.Text = Convert.ToUInt16(data_as_double).ToString("X4")

                    Else
                        warning_string = "Please enter a number between " & min_value & " and " & max_value
                        MessageBox.Show(warning_string, "Warning", MessageBoxButtons.OK)
                        ' Out-of-range input is reverted to working_var after the warning. The hex
                        ' write box is left unchanged.
                        textbox_working.Text = Format(working_var, format_string)
                        data_as_integer = working_var
                    End If

                    'highlight if different from uC
                    If write_textbox.Text <> read_textbox.Text Then
                        ' Colours the entry box rather than the write box when the pending code
                        ' differs from the read-back code, and restores white once they agree.
                        textbox_working.BackColor = Color.PaleGoldenrod
                    Else
                        textbox_working.BackColor = Color.White
                    End If

                Else
                    'entered text is not a number, restore to original value
                    textbox_working.Text = Format(working_var, format_string)

                End If

            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

#End Region ' Subs & Functions

End Class
