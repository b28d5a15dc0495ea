' Moves register values between the device and the form's text boxes and fields. A box colored
' PaleGoldenrod is pending and LightGray is settled. UpdateButton_Click flags all four write
' boxes. WriteStopButton_Click then writes each flagged register, pauses, reads back through
' ReadSelectedButton_Click and returns the boxes to LightGray. ReadAllButton_Click reads every
' threshold and settings register and then calls ReadStatButton_Click, which stores status and
' measurement registers as four-digit hex strings in shared fields for the Set* methods; ReadBusy
' and WriteBusy are raised around each operation and lowered when it finishes, also after a
' handled exception.
Imports TellaLix.QuikEval.Communications
Imports TellaLix.QuikEval.EvalBoards.DC590
Imports DevComponents.DotNetBar
Imports TellaLix.DemoBoards.DC2464A.fmMainADI
Imports System.Threading
Imports TellaLix.DemoBoards.DC2464A.DC2464A.OBDEREN3351

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the persisted ADC enable, ADC delay and minimum-voltage settings into the form's
    ''' fields. If LoadData is Nothing, the first property access throws, Handle_Exception receives
    ''' it and no field changes. An exception partway through leaves the earlier assignments in
    ''' place.
    ''' </summary>
    Sub LoadStoredADCSettingLevels(ByVal LoadData As OBDEREN3351PersistentData)
        Try
            ADC_ENABLE_VIN = LoadData.ADC_ENABLE_VIN
            ADC_ENABLE_BACKUP = LoadData.ADC_ENABLE_BACKUP
            ADC_DELAY_VIN = LoadData.ADC_DELAY_VIN
            ADC_DELAY_BACKUP = LoadData.ADC_DELAY_BACKUP
            MIN_VOLTAGE_VCAP = LoadData.MIN_VOLTAGE_VCAP
            MIN_VOLTAGE_VOUT = LoadData.MIN_VOLTAGE_VOUT

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the ESR and capacitance-measurement settling, override and delta-V
    ''' settings. The assignments are independent, so their order only matters if one throws; the
    ''' ones before it then stay applied.
    ''' </summary>
    Sub LoadStoredCapESRSettingLevels(ByVal LoadData As OBDEREN3351PersistentData)
        Try
            ESR_I_ON_SETTLING = LoadData.ESR_I_ON_SETTLING
            ESR_I_OFF_SETTLING = LoadData.ESR_I_OFF_SETTLING
            ESR_I_OVERRIDE = LoadData.ESR_I_OVERRIDE

            CAP_I_ON_SETTLING = LoadData.CAP_I_ON_SETTLING
            CAP_DELTA_V = LoadData.CAP_DELTA_V
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Reads back only the registers whose read boxes are flagged PaleGoldenrod, then clears each
    ''' flag to LightGray, so a second click does nothing until something flags a box again.
    ''' WriteStopButton_Click calls this directly as its read-back step.
    ''' </summary>
    Private Sub ReadSelectedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadSelectedButton.Click
        ReadBusy = True
        Try
            If MAlarmRead.BackColor = Color.PaleGoldenrod Then
                ReadRegisterTextBox(LTC3351_ALARM_MASK_REG, MAlarmRead)
                MAlarmRead.BackColor = Color.LightGray
            End If
            If MMonRead.BackColor = Color.PaleGoldenrod Then
                ReadRegisterTextBox(LTC3351_MONITOR_STATUS_MASK_REG, MMonRead)
                MMonRead.BackColor = Color.LightGray
            End If

            If CntlRegRead.BackColor = Color.PaleGoldenrod Then
                ReadRegisterTextBox(LTC3351_CTL_REG, CntlRegRead)
                CntlRegRead.BackColor = Color.LightGray
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
        ' ReadBusy is lowered after the Try, so it drops even when Handle_Exception took an
        ' exception from a read.
        ReadBusy = False
    End Sub

    ''' <summary>
    ''' Writes each register whose write box is flagged PaleGoldenrod, refreshes the related button
    ''' states and reads back. It does nothing until InitDone is set. All flagged registers are
    ''' written before the colors are settled and before the paused read-back, so the read-back sees
    ''' the completed writes.
    ''' </summary>
    Private Sub WriteStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteStopButton.Click
        If InitDone Then
            Me.Event_Log.Add(TellaLix.DemoBoards.DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodBase.GetCurrentMethod.ToString()), False)

            WriteBusy = True
            Try
                ' Write order is alarm, alarm mask, monitor status mask, control, and each write
                ' is gated by its own flag; for example, flagging only MMonWrite writes just the
                ' monitor status mask.
                If CAlarmWrite.BackColor = Color.PaleGoldenrod Then
                    WriteRegisterTextBox(LTC3351_ALARM_REG, CAlarmWrite)
                End If
                If MAlarmWrite.BackColor = Color.PaleGoldenrod Then
                    WriteRegisterTextBox(LTC3351_ALARM_MASK_REG, MAlarmWrite)
                End If
                If MMonWrite.BackColor = Color.PaleGoldenrod Then
                    WriteRegisterTextBox(LTC3351_MONITOR_STATUS_MASK_REG, MMonWrite)
                End If
                If CntlRegWrite.BackColor = Color.PaleGoldenrod Then
                    WriteRegisterTextBox(LTC3351_CTL_REG, CntlRegWrite)
                End If
                ' The flags are still set after the writes, so they are tested again here;
                ' clearing them to LightGray marks the write as done before the button states are
                ' refreshed.
                If MAlarmWrite.BackColor = Color.PaleGoldenrod Then
                    MAlarmWrite.BackColor = Color.LightGray
                    UpdateMAlarmButtons()
                End If

                If MMonWrite.BackColor = Color.PaleGoldenrod Then
                    MMonWrite.BackColor = Color.LightGray
                    UpdateMMonButtons()
                End If

                ' When CheckGPIEn is flagged, CntlRegWrite's flag is cleared here, which also
                ' skips the control-register follow-up further down.
                If CheckGPIEn.BackColor = Color.PaleGoldenrod Then
                    CntlRegWrite.BackColor = Color.LightGray
                    UpdateCntlRegButtons()
                End If
                ' The 500 ms pause gives the device time after the writes before the read-back,
                ' and the read-back reads only the read boxes that are flagged.
                Thread.Sleep(500)
                ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs())

                ' The alarm register's buttons are refreshed after the read-back, unlike the mask
                ' registers above, and its flag is cleared afterwards.
                If CAlarmWrite.BackColor = Color.PaleGoldenrod Then
                    UpdateCAlarmButtons()
                    CAlarmWrite.BackColor = Color.LightGray
                End If

                ' Control-register follow-up: the write box is overwritten with the value just
                ' read back, so it shows what the device holds rather than what was typed.
                If CntlRegWrite.BackColor = Color.PaleGoldenrod Then

                    CntlRegWrite.Text = CntlRegRead.Text

                    If CheckCAPScale.BackColor = Color.PaleGoldenrod Then
                        CAPScaleSmall = True
                        SetMeasCap()
                        If CheckCAPScale.Checked Then
                            Cap_Lo_Units_Label.Text = "mF"
                            CAPLOBox.Text = Format(Convert.ToDouble(CAPLOBox.Text) * 1000, "0")
                        Else
                            CAPScaleSmall = False
                            Cap_Lo_Units_Label.Text = "F"
                            CAPLOBox.Text = Format(Convert.ToDouble(CAPLOBox.Text) / 1000, MIN_VOLTAGE_FORMAT)
                        End If
                        ' The rescaled CAPLO value is then pushed through the same apply handler
                        ' that the Apply button uses.
                        cmdAApply_Click(cmdApply, New System.EventArgs())
                    End If

                    ' Button states are refreshed from the read-back only when its text is not
                    ' empty and does not start with "N" or "X". Mid returns an empty string for
                    ' empty text, so the empty test covers that case.
                    If Mid(CntlRegRead.Text, 1, 1) <> "N" And Mid(CntlRegRead.Text, 1, 1) <> "" And Mid(CntlRegRead.Text, 1, 1) <> "X" Then
                        UpdateCntlRegButtons()
                    End If

                    CntlRegWrite.BackColor = Color.LightGray
                    CntlRegRead.BackColor = Color.LightGray
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try
            ' Both flags are cleared after the Try, so they reset whether or not a write threw.
            WriteNoStop = False
            WriteBusy = False
        End If
    End Sub

    ''' <summary>
    ''' Reads every mask, control, threshold and settings register into its read box, then reads
    ''' status and measurements through ReadStatButton_Click. This handler does not test InitDone
    ''' itself, but ReadStatButton_Click does.
    ''' </summary>
    Private Sub ReadAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadAllButton.Click
        ReadBusy = True

        Try
            ' The alarm mask read also serves as a probe. An empty or "X" result sets the listed
            ' read boxes to NA_TEXT and skips every further read.
            ReadRegisterTextBox(LTC3351_ALARM_MASK_REG, MAlarmRead)
            If MAlarmRead.Text = "" Or MAlarmRead.Text = "X" Then
                VINUVReadBox.Text = NA_TEXT
                VINOVReadBox.Text = NA_TEXT
                VOUTUVReadBox.Text = NA_TEXT
                VOUTOVReadBox.Text = NA_TEXT
                IINOCReadBox.Text = NA_TEXT
                ICHRGUCReadBox.Text = NA_TEXT
                VCAPUVReadBox.Text = NA_TEXT
                VCAPOVReadBox.Text = NA_TEXT
                ESRHIReadBox.Text = NA_TEXT
                CAPLOReadBox.Text = NA_TEXT
                CAPUVReadBox.Text = NA_TEXT
                CAPOVReadBox.Text = NA_TEXT
                GPIUVReadBox.Text = NA_TEXT
                GPIOVReadBox.Text = NA_TEXT
                DTempColdReadBox.Text = NA_TEXT
                DTempHotReadBox.Text = NA_TEXT
                MAlarmRead.Text = NA_TEXT
                MMonRead.Text = NA_TEXT
                CntlRegRead.Text = NA_TEXT
                VCAPFB_DAC_Read_TextBox.Text = NA_TEXT
                VSHUNTReadBox.Text = NA_TEXT
                ' Exit Sub skips the ReadBusy reset at the end, so the flag is lowered here first.
                ReadBusy = False
                Exit Sub
            End If
            ReadRegisterTextBox(LTC3351_ALARM_MASK_REG, MAlarmRead)
            ReadRegisterTextBox(LTC3351_MONITOR_STATUS_MASK_REG, MMonRead)
            ReadRegisterTextBox(LTC3351_CTL_REG, CntlRegRead)
            ReadRegisterTextBox(LTC3351_VCAPFB_DAC, VCAPFB_DAC_Read_TextBox)
            ReadRegisterTextBox(LTC3351_VSHUNT_REG, VSHUNTReadBox)


            ' Threshold level registers, each read into its own box. A new threshold needs a line
            ' here, plus a line in the NA_TEXT list above if it should blank when the probe fails.
            ReadRegisterTextBox(LTC3351_VIN_UV_LVL_REG, VINUVReadBox)
            ReadRegisterTextBox(LTC3351_VIN_OV_LVL_REG, VINOVReadBox)
            ReadRegisterTextBox(LTC3351_VOUT_UV_LVL_REG, VOUTUVReadBox)
            ReadRegisterTextBox(LTC3351_VOUT_OV_LVL_REG, VOUTOVReadBox)
            ReadRegisterTextBox(LTC3351_IIN_OC_LVL_REG, IINOCReadBox)
            ReadRegisterTextBox(LTC3351_ICHG_UC_LVL_REG, ICHRGUCReadBox)
            ReadRegisterTextBox(LTC3351_VCAP_UV_LVL_REG, VCAPUVReadBox)
            ReadRegisterTextBox(LTC3351_VCAP_OV_LVL_REG, VCAPOVReadBox)
            ReadRegisterTextBox(LTC3351_ESR_HI_LVL_REG, ESRHIReadBox)
            ReadRegisterTextBox(LTC3351_CAP_LO_LVL_REG, CAPLOReadBox)
            ReadRegisterTextBox(LTC3351_CAP_UV_LVL_REG, CAPUVReadBox)
            ReadRegisterTextBox(LTC3351_CAP_OV_LVL_REG, CAPOVReadBox)
            ReadRegisterTextBox(LTC3351_GPI_UV_LVL_REG, GPIUVReadBox)
            ReadRegisterTextBox(LTC3351_GPI_OV_LVL_REG, GPIOVReadBox)
            ReadRegisterTextBox(LTC3351_DTEMP_COLD_LVL_REG, DTempColdReadBox)
            ReadRegisterTextBox(LTC3351_DTEMP_HOT_LVL_REG, DTempHotReadBox)

            ' The ADC wait, minimum-voltage, ESR and capacitance settings boxes are not in the
            ' NA_TEXT list, so they keep their earlier text when the probe fails.
            ReadRegisterTextBox(LTC3351_ADC_WAIT_VIN_REG, adc_delay_vin_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_WAIT_BACKUP_REG, adc_delay_backup_Read_TextBox)

            ReadRegisterTextBox(LTC3351_MIN_BOOST_CAP_VOLTAGE_REG, Min_Voltage_Vcap_Read_TextBox)
            ReadRegisterTextBox(LTC3351_MIN_VOUT_HS_DISABLE_REG, Min_Voltage_Vout_Read_TextBox)

            ReadRegisterTextBox(LTC3351_ESR_I_ON_SETTLING_REG, esr_i_on_setting_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_ESR_I_OFF_SETTLING_REG, esr_i_off_setting_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_ESR_I_OVERRIDE_REG, esr_i_override_read_hex_TextBox)

            ReadRegisterTextBox(LTC3351_CAP_DELTA_V_SETTING_REG, cap_delta_v_setting_read_hex_TextBox)
            ReadRegisterTextBox(LTC3351_CAP_I_ON_SETTLING_REG, cap_i_on_setting_read_hex_TextBox)

            ' Status and measurement registers are read last. When InitDone is set,
            ' ReadStatButton_Click lowers ReadBusy itself before this method's own reset.
            ReadStatButton_Click(ReadStatButton, New System.EventArgs())

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
        ReadBusy = False
    End Sub

    ''' <summary>
    ''' Commits every editable setting in one pass. The Update_* calls run first. Then the VCAPFB
    ''' DAC and VSHUNT entries are committed by calling their KeyDown handlers with a synthetic
    ''' Return key, and the apply handler runs. Only after that are all four write boxes flagged, so
    ''' WriteStopButton_Click writes each of them.
    ''' </summary>
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click

        If InitDone Then
            Me.Event_Log.Add(TellaLix.DemoBoards.DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodBase.GetCurrentMethod.ToString()), False)
            WriteBusy = True
            Try
                Update_CntlReg()
                UpdateM_AlarmReg()
                UpdateC_AlarmReg()
                UpdateM_MonitorReg()

                VCAPFB_DAC_TextBox_KeyDown(VCAPFB_DAC_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Return))
                VSHUNTBox_KeyDown(VSHUNTBox, New System.Windows.Forms.KeyEventArgs(Keys.Return))
                cmdAApply_Click(cmdApply, New System.EventArgs)

                CntlRegWrite.BackColor = Color.PaleGoldenrod
                MAlarmWrite.BackColor = Color.PaleGoldenrod
                CAlarmWrite.BackColor = Color.PaleGoldenrod
                MMonWrite.BackColor = Color.PaleGoldenrod

                ' WriteStopButton_Click lowers WriteBusy when it returns, so the color reset and
                ' the 300 ms pause below run with WriteBusy already False; the flag is set False
                ' again at the end.
                WriteStopButton_Click(WriteStopButton, New System.EventArgs)

                ' Alarm colors are reset only when ClearCAlarmColors is set.
                If ClearCAlarmColors Then
                    ResetCAlarmColors()
                End If
                Thread.Sleep(300)

            Catch ex As Exception
                Handle_Exception(ex)
            End Try

            WriteBusy = False
        End If
    End Sub

    ''' <summary>
    ''' Only restyles the checkbox: green with "Auto Update Enabled" when checked, coral with "Auto
    ''' Update Disabled" when not.
    ''' </summary>
    Private Sub CheckUpdateEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUpdateEN.CheckedChanged
        Try
            If CheckUpdateEN.Checked Then
                CheckUpdateEN.BackColor = Color.PaleGreen
                CheckUpdateEN.Text = "Auto Update Enabled"
            Else
                CheckUpdateEN.BackColor = Color.LightCoral
                CheckUpdateEN.Text = "Auto Update Disabled"
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the capacitor count, status and live measurement registers and stores each as a
    ''' four-digit uppercase hex string in form fields. It then calls the Set* methods that work
    ''' from those fields. Capacitance and ESR results are read only while their measurement-running
    ''' flags are set.
    ''' </summary>
    Private Sub ReadStatButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadStatButton.Click
        Dim ReadFailed As Integer
        Dim tempread As String
        If InitDone Then
            Me.Event_Log.Add(TellaLix.DemoBoards.DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodBase.GetCurrentMethod.ToString()), False)
            ReadBusy = True

            Dim data As UShort
            Try
                ' A nonzero status from the count read stores "X" in NumCapsRead. That status is
                ' not carried into the total below, because the next read assigns ReadFailed
                ' rather than Or-ing into it.
                ReadFailed = LTC3351.LTC3351_read_register(LTC3351_NUM_CAPS, data)
                If ReadFailed = 0 Then
                    ' ToString("X4") pads to four uppercase hex digits; for example, 5 gives
                    ' "0005" and 6699 gives "1A2B".
                    tempread = data.ToString("X4")
                    If tempread = "N" Then
                        NumCap.Text = NA_TEXT

                        ChrgStatRead.Text = NA_TEXT
                        MonStatRead.Text = NA_TEXT
                        AlarmRead.Text = NA_TEXT

                        CAPRead.Text = NA_TEXT
                        ESRRead.Text = NA_TEXT


                        CAP1READ.Text = NA_TEXT
                        CAP2READ.Text = NA_TEXT
                        CAP3READ.Text = NA_TEXT
                        CAP4READ.Text = NA_TEXT
                        GPMonREAD.Text = NA_TEXT
                        VINREAD.Text = NA_TEXT
                        VCAPREAD.Text = NA_TEXT
                        VOUTREAD.Text = NA_TEXT
                        IINREAD.Text = NA_TEXT
                        ICHRGREAD.Text = NA_TEXT
                        DTempREAD.Text = NA_TEXT
                        ' ReadBusy is lowered before Exit Sub, because the reset at the end would
                        ' be skipped.
                        ReadBusy = False
                        Exit Sub
                    Else
                        NumCapsRead = data.ToString("X4")
                    End If
                Else
                    NumCapsRead = "X"
                End If
                ' Each later status is Or-ed into ReadFailed, so a -1 from any call makes the
                ' total -1, since -1 has every bit set. The data variable is overwritten by each
                ' call, so its value is copied to a field straight away.
                ReadFailed = LTC3351.LTC3351_read_register(LTC3351_SYS_STATUS, data)
                SysStatusRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MONITOR_STATUS_REG, data)
                MonStatusRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ALARM_REG, data)
                AlarmRegRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VCAP1_REG, data)
                MeasVCAP1Read = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VCAP2_REG, data)
                MeasVCAP2Read = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VCAP3_REG, data)
                MeasVCAP3Read = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VCAP4_REG, data)
                MeasVCAP4Read = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_GPI_REG, data)
                MeasGPIRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VIN_REG, data)
                MeasVINRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VCAP_REG, data)
                MeasVCAPRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_VOUT_REG, data)
                MeasVOUTRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_IIN_REG, data)
                MeasIINRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_ICHG_REG, data)
                MeasICHRGRead = data.ToString("X4")

                ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_DTEMP_REG, data)
                MeasDTempRead = data.ToString("X4")

                ' On the accumulated -1, every stored string becomes NA_TEXT and the count becomes
                ' "X". No Set* method runs in this branch, so the display controls keep whatever
                ' they showed before.
                If ReadFailed = -1 Then
                    NumCapsRead = "X"
                    SysStatusRead = NA_TEXT
                    MonStatusRead = NA_TEXT
                    AlarmRegRead = NA_TEXT

                    MeasCapRead = NA_TEXT 'Average Measured Capacitance
                    MeasESRRead = NA_TEXT 'Measured Series Resistance

                    MeasVCAP1Read = NA_TEXT
                    MeasVCAP2Read = NA_TEXT
                    MeasVCAP3Read = NA_TEXT
                    MeasVCAP4Read = NA_TEXT
                    MeasGPIRead = NA_TEXT
                    MeasVINRead = NA_TEXT
                    MeasVCAPRead = NA_TEXT
                    MeasVOUTRead = NA_TEXT
                    MeasIINRead = NA_TEXT
                    MeasICHRGRead = NA_TEXT
                    MeasDTempRead = NA_TEXT

                Else
                    ' The count and the three status fields are applied before the measurement
                    ' branches below.
                    SetNumCaps()
                    SetChrgStatus()
                    SetMonStatus()
                    SetAlarmStatus()

                    ' These branches compare exact label captions, so renaming "Active Meas (0)",
                    ' "Pending Meas (1)" or "ESR Done (1)" changes which reads happen.
                    If LabelActive.Text = "Active Meas (0)" Then 'Active
                        If LabelPending.Text = "Pending Meas (1)" Then 'pending=1
                            ' With a measurement pending, the code waits 50 ms and re-reads the
                            ' monitor status once. This read assigns ReadFailed, restarting the
                            ' total that the capacitance reads then Or into.
                            Thread.Sleep(50)
                            ReadFailed = LTC3351.LTC3351_read_register(LTC3351_MONITOR_STATUS_REG, data)
                            MonStatusRead = data.ToString("X4")
                            If ReadFailed = -1 Then
                                MonStatusRead = NA_TEXT
                            Else
                                SetMonStatus()
                            End If
                        End If

                        ' The capacitance result and the four M0 cell values are read only while
                        ' NewCapMeasRunning is set. The flag is cleared only when the total is 0,
                        ' so any failed read leaves it set and the next call reads them again.
                        If (NewCapMeasRunning = True) Then
                            ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_CAP_REG, data)
                            MeasCapRead = data.ToString("X4")
                            ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_CAP_M0_VC1_REG, data)
                            CAP_M0_VC1 = data.ToString("X4")
                            ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_CAP_M0_VC2_REG, data)
                            CAP_M0_VC2 = data.ToString("X4")
                            ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_CAP_M0_VC3_REG, data)
                            CAP_M0_VC3 = data.ToString("X4")
                            ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_CAP_M0_VC4_REG, data)
                            CAP_M0_VC4 = data.ToString("X4")

                            If ReadFailed = 0 Then
                                SetMeasCap()
                                NewCapMeasRunning = False
                            End If
                        End If

                    End If
                    ' The ESR block needs both the done caption and NewESRMeasRunning. It reads
                    ' the ESR result, NEXT_ESR_I, the M0 cell voltages, and the M1 to M3 cell
                    ' voltages with their currents; M0 has no current read here. As with
                    ' capacitance, the flag clears only on a zero total.
                    If LabelESRDone.Text = "ESR Done (1)" And NewESRMeasRunning Then
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_MEAS_ESR_REG, data)
                        MeasESRRead = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_NEXT_ESR_I, data)
                        NEXT_ESR_I = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M0_VC1_REG, data)
                        ESR_M0_VC1 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M0_VC2_REG, data)
                        ESR_M0_VC2 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M0_VC3_REG, data)
                        ESR_M0_VC3 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M0_VC4_REG, data)
                        ESR_M0_VC4 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M1_VC1_REG, data)
                        ESR_M1_VC1 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M1_VC2_REG, data)
                        ESR_M1_VC2 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M1_VC3_REG, data)
                        ESR_M1_VC3 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M1_VC4_REG, data)
                        ESR_M1_VC4 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M1_I_REG, data)
                        ESR_M1_I = data.ToString("X4")


                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M2_VC1_REG, data)
                        ESR_M2_VC1 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M2_VC2_REG, data)
                        ESR_M2_VC2 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M2_VC3_REG, data)
                        ESR_M2_VC3 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M2_VC4_REG, data)
                        ESR_M2_VC4 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M2_I_REG, data)
                        ESR_M2_I = data.ToString("X4")

                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M3_VC1_REG, data)
                        ESR_M3_VC1 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M3_VC2_REG, data)
                        ESR_M3_VC2 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M3_VC3_REG, data)
                        ESR_M3_VC3 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M3_VC4_REG, data)
                        ESR_M3_VC4 = data.ToString("X4")
                        ReadFailed = ReadFailed Or LTC3351.LTC3351_read_register(LTC3351_ESR_M3_I_REG, data)
                        ESR_M3_I = data.ToString("X4")

                        If ReadFailed = 0 Then
                            SetMeasESR()
                            NewESRMeasRunning = False
                        End If
                    End If

                    ' Live per-cell, GPI, input, capacitor, output, current and temperature values
                    ' are applied on every poll that reaches this branch, whatever happened in the
                    ' capacitance and ESR blocks.
                    SetVCAP1()
                    SetVCAP2()
                    SetVCAP3()
                    SetVCAP4()

                    SetGPI()
                    SetVIN()
                    SetVCAP()
                    SetVOUT()
                    SetIIN()
                    SetICHRG()
                    SetDTemp()

                    ' ReadSMBAlert runs last, after every Set* call.
                    ReadSMBAlert()


                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try
            ' Lowered after the Try, so it drops even when an exception was handled.
            ReadBusy = False
        End If
    End Sub

End Class
