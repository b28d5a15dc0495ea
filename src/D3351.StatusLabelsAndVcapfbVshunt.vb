' Decodes two 16-bit status words, each held as a four-character hex string, into rows of coloured
' labels, and handles entry of two voltage settings that are rounded to register codes and written
' out. SetMonStatus and SetAlarmStatus first check the string, then test each bit of the high byte
' (characters 1–2) and the low byte (characters 3–4). SetMonStatus also recomputes SMBALERTMonitor
' from the mask checkboxes and drives the shared LabelMeasuring indicator. The VCAPFB and VSHUNT
' handlers run on Enter or on focus loss: they snap near-endpoint entries, convert to a code, show
' the rounded value, then write the register and read it back while WriteBusy is set. Each method
' sends exceptions to Handle_Exception.
Imports TellaLix.Common
Imports TellaLix.Instruments
Imports TellaLix.Common.Constants
Imports TellaLix.Demoboards
Imports TellaLix.DemoBoards.DC2464A.Constants
Imports TellaLix.DemoBoards.DC2464A.Support
Imports TellaLix.DemoBoards.DC2464A.Queries

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps each bit of MonStatusRead to a label's text and colour. A set bit also raises
    ''' SMBALERTMonitor when the matching mask checkbox is coloured PaleGreen, so the checkbox
    ''' colour works as the mask state. The low byte also controls LabelMeasuring and can trigger a
    ''' control-register resync.
    ''' </summary>
    Private Sub SetMonStatus()
        Dim esrdone As Boolean
        Dim cntlregread_int As Byte
        Dim cntlregwrite_int As Byte
        Dim MonRegReadOK As String = ""
        Dim Hexval As Byte

        ' esrdone records whether any measurement-related bit was seen; if none was,
        ' LabelMeasuring is hidden at the end.
        esrdone = False
        Try
            ' Scans characters 1 to 4 and stops at the first "N", "X" or empty one (a string
            ' shorter than four characters). After the loop MonRegReadOK holds either that
            ' stopping character or the fourth character, so the test below rejects the whole word
            ' if any of the first four is unusable.
            Dim i As Integer = 1
            Do While (i < 5)
                MonRegReadOK = Mid(MonStatusRead, i, 1)
                If (MonRegReadOK = "N" Or MonRegReadOK = "" Or MonRegReadOK = "X") Then Exit Do
                i += 1
            Loop

            If (MonRegReadOK <> "N" And MonRegReadOK <> "" And MonRegReadOK <> "X") Then
                MonStatRead.Text = MonStatusRead
                ' Cleared before decoding so the alert reflects only the current word; any
                ' enabled, set bit below turns it back on.
                SMBALERTMonitor = False 'reset status. individual bits from below if statements will set it to true if needed
                'first 2 digits
                MonRegReadOK = Mid$(MonStatusRead, 1, 2)
                ' The high byte comes from the first two hex characters; for example "80" gives
                ' 128, which sets only the top bit (reset).
                Hexval = Convert.ToByte(MonRegReadOK, 16)
                If (Hexval And B10000000) = B10000000 Then
                    mon_reset_Label.Text = "Reset (1)"
                    mon_reset_Label.BackColor = Color.PaleGreen
                    ' The alert is raised only when the bit is set and its mask checkbox is
                    ' PaleGreen; a set bit with the mask off changes only the label.
                    If msk_mon_reset_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_reset_Label.Text = "No Reset (0)"
                    mon_reset_Label.BackColor = Color.LightGray
                End If
                If (Hexval And B01000000) = B01000000 Then
                    mon_cap_precharge_Label.Text = "Precharge (1)"
                    mon_cap_precharge_Label.BackColor = Color.PaleGreen
                    If msk_mon_cap_precharge_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_cap_precharge_Label.Text = "No Precharge (0)"
                    mon_cap_precharge_Label.BackColor = Color.LightGray
                End If
                If (Hexval And B00100000) = B00100000 Then
                    mon_shunting_Label.Text = "Shunting (1)"
                    mon_shunting_Label.BackColor = Color.PaleGreen
                    If msk_mon_shunting_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_shunting_Label.Text = "Not Shunting (0)"
                    mon_shunting_Label.BackColor = Color.LightGray
                End If
                If (Hexval And B00010000) = B00010000 Then
                    mon_balancing_Label.Text = "Balancing (1)"
                    mon_balancing_Label.BackColor = Color.PaleGreen
                    If msk_mon_balancing_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_balancing_Label.Text = "Not Balancing (0)"
                    mon_balancing_Label.BackColor = Color.LightGray
                End If
                If (Hexval And B00001000) = B00001000 Then  ' power fail was set, now power returned also set
                    LabelPowerReturned.Text = "Power RTNed (1)"
                    LabelPowerReturned.BackColor = Color.PaleGreen
                    If CheckMPowerReturned.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    LabelPowerReturned.Text = "PWR RTNed (0)"
                    LabelPowerReturned.BackColor = Color.LightGray
                End If

                ' Power-failed is shown in LightCoral as a fault, unlike the other high-byte bits,
                ' which use PaleGreen.
                If (Hexval And B00000100) = B00000100 Then
                    LabelPowerFailed.Text = "Power Failed (1)"
                    LabelPowerFailed.BackColor = Color.LightCoral
                    If CheckMPowerFailed.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    LabelPowerFailed.Text = "Power Failed (0)"
                    LabelPowerFailed.BackColor = Color.LightGray
                End If
                If (Hexval And B00000010) = B00000010 Then
                    mon_esr_meas_active_Label.Text = "ESR M. Active (1)"
                    mon_esr_meas_active_Label.BackColor = Color.PaleGreen
                    If msk_mon_esr_meas_active_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_esr_meas_active_Label.Text = "ESR M. Not Active (0)"
                    mon_esr_meas_active_Label.BackColor = Color.LightGray
                End If
                If (Hexval And B00000001) = B00000001 Then
                    mon_cap_meas_active_Label.Text = "Cap. M. Active (1)"
                    mon_cap_meas_active_Label.BackColor = Color.PaleGreen
                    If msk_mon_cap_meas_active_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_cap_meas_active_Label.Text = "Cap M. Not Active (0)"
                    mon_cap_meas_active_Label.BackColor = Color.LightGray
                End If


                ' second two digits
                MonRegReadOK = Mid$(MonStatusRead, 3, 2)
                ' The low byte comes from characters 3–4. The measurement bits are tested in a
                ' fixed order, and each later one overwrites LabelMeasuring, so active beats
                ' pending, and pending beats failed or done.
                Hexval = Convert.ToByte(MonRegReadOK, 16)

                If (Hexval And B10000000) = B10000000 Then
                    mon_disable_charger_Label.Text = "Charger Disabled (1)"
                    mon_disable_charger_Label.BackColor = Color.PaleGreen
                    If msk_mon_disable_charger_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_disable_charger_Label.Text = "Charger Enabled (0)"
                    mon_disable_charger_Label.BackColor = Color.LightGray
                End If
                If (Hexval And B01000000) = B01000000 Then
                    mon_boost_shutdown_Label.Text = "Boost Shutdown (1)"
                    mon_boost_shutdown_Label.BackColor = Color.PaleGreen
                    If msk_boost_shutdown_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_boost_shutdown_Label.Text = "Boost Not Shutdown (0)"
                    mon_boost_shutdown_Label.BackColor = Color.LightGray
                End If

                ' Measurement failed. LabelMeasuring shows the failure, then the Read Selected
                ' handler is invoked directly and the control register text is checked against the
                ' write box.
                If (Hexval And B00100000) = B00100000 Then
                    mon_meas_failed_Label.Text = "Meas. Failed (1)"
                    mon_meas_failed_Label.BackColor = Color.LightCoral
                    LabelMeasuring.Visible = True
                    LabelMeasuring.BackColor = Color.LightCoral
                    LabelMeasuring.Text = "CAP/ESR Meas. Failed"
                    esrdone = True
                    ' PaleGoldenrod marks the read box while the handler runs. It is reset to
                    ' LightGray only when the resync below happens.
                    CntlRegRead.BackColor = Color.PaleGoldenrod
                    ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs)
                    ' The comparison runs only if the read-back text does not start with "N", "X"
                    ' or nothing. Otherwise the byte conversions would fail on a non-hex string.
                    If (Mid(CntlRegRead.Text, 1, 1) <> "N" And Mid(CntlRegRead.Text, 1, 1) <> "" And Mid(CntlRegRead.Text, 1, 1) <> "X") Then
                        cntlregwrite_int = Convert.ToByte(Mid(CntlRegWrite.Text, 3, 2), 16)
                        cntlregread_int = Convert.ToByte(Mid(CntlRegRead.Text, 3, 2), 16)
                        ' Compares bit 2 (value 4) of the low bytes (characters 3–4) of the write
                        ' and read boxes. If they differ, the write box takes the read value and
                        ' the buttons are rebuilt from it. Example: write "0004" and read "0000"
                        ' differ, so the write box becomes "0000".
                        If (cntlregwrite_int And B00000100) <> (cntlregread_int And B00000100) Then
                            CntlRegWrite.Text = CntlRegRead.Text
                            UpdateCntlRegButtons()
                            CntlRegWrite.BackColor = Color.LightGray
                            CntlRegRead.BackColor = Color.LightGray
                        End If
                    End If

                    'send SMBAlert
                    If msk_mon_meas_failed_CheckBox.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    mon_meas_failed_Label.Text = "CAP Failed (0)"
                    mon_meas_failed_Label.BackColor = Color.LightGray
                End If

                If (Hexval And B00010000) = B00010000 Then
                    LabelESRDone.Text = "ESR Done (1)"
                    LabelESRDone.BackColor = Color.PaleGreen
                    If CheckMESRDone.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    LabelESRDone.Text = "ESR Done (0)"
                    LabelESRDone.BackColor = Color.LightGray
                End If

                If (Hexval And B00001000) = B00001000 Then
                    LabelCAPDone.Text = "CAP Done (1)"
                    LabelCAPDone.BackColor = Color.PaleGreen
                    ' "Meas Done" is shown only when neither the active bit (1) nor the failed bit
                    ' (32) is set. Example: a low byte of 0x28 (failed plus done) keeps the
                    ' failure text, and 0x09 (done plus active) gives way to "In Process" below.
                    If ((Hexval And B00000001) <> B00000001) And ((Hexval And B00100000) <> B00100000) Then 'Added Nov 9 2010
                        LabelMeasuring.Visible = True
                        LabelMeasuring.BackColor = Color.PaleGreen
                        LabelMeasuring.Text = "Meas Done"
                    End If

                    esrdone = True
                    If CheckMCAPDone.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    LabelCAPDone.Text = "CAP Done (0)"
                    LabelCAPDone.BackColor = Color.LightGray
                End If

                ' Pending overwrites any failed or done text on LabelMeasuring, and is itself
                ' overwritten if the active bit is also set.
                If (Hexval And B00000100) = B00000100 Then
                    LabelPending.Text = "Pending Meas (1)"
                    LabelPending.BackColor = Color.LightCoral
                    LabelMeasuring.Visible = True
                    LabelMeasuring.BackColor = Color.LightCoral
                    LabelMeasuring.Text = "Pending"
                    esrdone = True
                    If CheckMPending.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If
                Else
                    LabelPending.Text = "Pending Meas (0)"
                    LabelPending.BackColor = Color.LightGray
                End If

                ' Bit 1 of the low byte is tested but leaves every label as it is.
                If (Hexval And B00000010) = B00000010 Then
                    ' leave screens
                End If

                ' Active measurement. "In Process" is shown, and at the start of a run the current
                ' capacitance readings are saved as the starting values.
                If (Hexval And B00000001) = B00000001 Then
                    LabelActive.Text = "Active Meas (1)"
                    LabelActive.BackColor = Color.PaleGreen
                    LabelMeasuring.Visible = True
                    LabelMeasuring.BackColor = Color.PaleGreen
                    LabelMeasuring.Text = "In Process"
                    ' The snapshot is taken once per run, guarded by NewCapMeasRunning. If MCAP1
                    ' holds no usable number, the start values are zeroed and the flags stay
                    ' False, so the snapshot is tried again on the next call.
                    If NewCapMeasRunning = False Then
                        If (Mid(MCAP1.Text, 1, 1) <> "N" And Mid(MCAP1.Text, 1, 1) <> "" And Mid(MCAP1.Text, 1, 1) <> "X") And MCAP1.Text <> EMPTY_TEXT Then
                            StartCAP1Meas = Convert.ToDouble(MCAP1.Text)
                            StartCAP2Meas = Convert.ToDouble(MCAP2.Text)
                            StartCAP3Meas = Convert.ToDouble(MCAP3.Text)
                            StartCAP4Meas = Convert.ToDouble(MCAP4.Text)
                            NewCapMeasRunning = True
                            NewESRMeasRunning = True
                        Else
                            StartCAP1Meas = 0
                            StartCAP2Meas = 0
                            StartCAP3Meas = 0
                            StartCAP4Meas = 0
                        End If
                    End If
                    esrdone = True
                    If CheckMActive.BackColor = Color.PaleGreen Then
                        SMBALERTMonitor = True
                    End If

                Else
                    LabelActive.Text = "Active Meas (0)"
                    LabelActive.BackColor = Color.LightGray
                End If
                ' Reached when none of the failed, done, pending or active bits was set. The
                ' indicator is hidden and cleared so no earlier state stays on screen.
                If esrdone = False Then
                    LabelMeasuring.Visible = False
                    LabelMeasuring.Text = EMPTY_TEXT
                End If
            Else
                ' An unusable status word leaves every bit label as it was; only the raw display
                ' and the measuring indicator change.
                MonStatRead.Text = NA_TEXT
                LabelMeasuring.Visible = False
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Decodes AlarmRegRead in the same way as the monitor status. Every set bit shows LightCoral
    ''' and every clear bit shows LightGray. Alarm bits here do not change SMBALERTMonitor.
    ''' </summary>
    Private Sub SetAlarmStatus()

        Dim AlarmRegReadOK As String = ""
        Dim Hexval As Byte
        Try
            ' Same check as the monitor word: the decode goes ahead only if none of the first four
            ' characters is "N", "X" or missing.
            Dim i As Integer = 1
            Do While (i < 5)
                AlarmRegReadOK = Mid(AlarmRegRead, i, 1)
                If (AlarmRegReadOK = "N" Or AlarmRegReadOK = "" Or AlarmRegReadOK = "X") Then Exit Do
                i += 1
            Loop
            If (AlarmRegReadOK <> "N" And AlarmRegReadOK <> "" And AlarmRegReadOK <> "X") Then
                AlarmRead.Text = AlarmRegRead

                'first two digits
                AlarmRegReadOK = Mid$(AlarmRegRead, 1, 2)
                ' High byte (characters 1–2), from bit 7 (ESR high) down to bit 0 (die temperature
                ' cold).
                Hexval = Convert.ToByte(AlarmRegReadOK, 16)
                If (Hexval And B10000000) = B10000000 Then
                    LabelESRHi.Text = "ESR High (1)"
                    LabelESRHi.BackColor = Color.LightCoral
                Else
                    LabelESRHi.Text = "ESR High (0)"
                    LabelESRHi.BackColor = Color.LightGray
                End If
                If (Hexval And B01000000) = B01000000 Then
                    LabelCAPLo.Text = "Capacitance Low (1)"
                    LabelCAPLo.BackColor = Color.LightCoral
                Else
                    LabelCAPLo.Text = "Capacitance Low (0)"
                    LabelCAPLo.BackColor = Color.LightGray
                End If

                If (Hexval And B00100000) = B00100000 Then
                    LabelCAPOV.Text = "CAP OV (1)"
                    LabelCAPOV.BackColor = Color.LightCoral
                Else
                    LabelCAPOV.Text = "CAP OV (0)"
                    LabelCAPOV.BackColor = Color.LightGray
                End If
                If (Hexval And B00010000) = B00010000 Then
                    LabelCAPUV.Text = "CAP UV (1)"
                    LabelCAPUV.BackColor = Color.LightCoral
                Else
                    LabelCAPUV.Text = "CAP UV (0)"
                    LabelCAPUV.BackColor = Color.LightGray
                End If
                If (Hexval And B00001000) = B00001000 Then
                    LabelIINOC.Text = "Input OC (1)"
                    LabelIINOC.BackColor = Color.LightCoral
                Else
                    LabelIINOC.Text = "Input OC (0)"
                    LabelIINOC.BackColor = Color.LightGray
                End If
                If (Hexval And B00000100) = B00000100 Then
                    LabelICUC.Text = "Chrg UC (1)"
                    LabelICUC.BackColor = Color.LightCoral
                Else
                    LabelICUC.Text = "Chrg UC (0)"
                    LabelICUC.BackColor = Color.LightGray
                End If

                If (Hexval And B00000010) = B00000010 Then
                    LabelDTHot.Text = "Die Temp Hot (1)"
                    LabelDTHot.BackColor = Color.LightCoral
                Else
                    LabelDTHot.Text = "Die Temp Hot (0)"
                    LabelDTHot.BackColor = Color.LightGray
                End If
                If (Hexval And B00000001) = B00000001 Then
                    LabelDTCold.Text = "Die Temp Cold (1)"
                    LabelDTCold.BackColor = Color.LightCoral
                Else
                    LabelDTCold.Text = "Die Temp Cold (0)"
                    LabelDTCold.BackColor = Color.LightGray
                End If

                'second two digits
                AlarmRegReadOK = Mid$(AlarmRegRead, 3, 2)
                ' Low byte (characters 3–4), from bit 7 (VOUT over-voltage) down to bit 0 (GPI
                ' under-voltage).
                Hexval = Convert.ToByte(AlarmRegReadOK, 16)

                If (Hexval And B10000000) = B10000000 Then
                    LabelVOUTOV.Text = "VOUT OV (1)"
                    LabelVOUTOV.BackColor = Color.LightCoral
                Else
                    LabelVOUTOV.Text = "VOUT OV (0)"
                    LabelVOUTOV.BackColor = Color.LightGray
                End If
                If (Hexval And B01000000) = B01000000 Then
                    LabelVOUTUV.Text = "VOUT UV (1)"
                    LabelVOUTUV.BackColor = Color.LightCoral
                Else
                    LabelVOUTUV.Text = "VOUT UV (0)"
                    LabelVOUTUV.BackColor = Color.LightGray
                End If

                If (Hexval And B00100000) = B00100000 Then
                    LabelVCAPOV.Text = "VCAP OV (1)"
                    LabelVCAPOV.BackColor = Color.LightCoral
                Else
                    LabelVCAPOV.Text = "VCAP OV (0)"
                    LabelVCAPOV.BackColor = Color.LightGray
                End If
                If (Hexval And B00010000) = B00010000 Then
                    LabelVCAPUV.Text = "VCAP UV (1)"
                    LabelVCAPUV.BackColor = Color.LightCoral
                Else
                    LabelVCAPUV.Text = "VCAP UV (0)"
                    LabelVCAPUV.BackColor = Color.LightGray
                End If
                If (Hexval And B00001000) = B00001000 Then
                    LabelVINOV.Text = "VIN OV (1)"
                    LabelVINOV.BackColor = Color.LightCoral
                Else
                    LabelVINOV.Text = "VIN OV (0)"
                    LabelVINOV.BackColor = Color.LightGray
                End If

                If (Hexval And B00000100) = B00000100 Then
                    LabelVINUV.Text = "VIN UV (1)"
                    LabelVINUV.BackColor = Color.LightCoral
                Else
                    LabelVINUV.Text = "VIN UV (0)"
                    LabelVINUV.BackColor = Color.LightGray
                End If

                If (Hexval And B00000010) = B00000010 Then
                    LabelGPIOV.Text = "GPI OV (1)"
                    LabelGPIOV.BackColor = Color.LightCoral
                Else
                    LabelGPIOV.Text = "GPI OV (0)"
                    LabelGPIOV.BackColor = Color.LightGray
                End If
                If (Hexval And B00000001) = B00000001 Then
                    LabelGPIUV.Text = "GPI UV (1)"
                    LabelGPIUV.BackColor = Color.LightCoral
                Else
                    LabelGPIUV.Text = "GPI UV (0)"
                    LabelGPIUV.BackColor = Color.LightGray
                End If
            Else
                ' As with the monitor word, the individual alarm labels keep their previous state
                ' when the word is unusable.
                AlarmRead.Text = NA_TEXT
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub


    ''' <summary>
    ''' Converts a feedback DAC voltage to a 4-bit code with 0.0375 V steps above 0.6375 V. The box
    ''' is rewritten with the rounded voltage, VCAPFB and the scaled VCAP box are updated, and the
    ''' code is written and read back.
    ''' </summary>
    Private Sub VCAPFB_DAC_TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPFB_DAC_TextBox.KeyDown
        Dim vcapfb_int, maxVoltage As Double
        Dim minVoltage As Double = 0.6
        maxVoltage = 1.21
        Dim parseVoltage As Double

        Try
            If (e.KeyCode = Keys.Enter) And InitDone Then
                If Double.TryParse(VCAPFB_DAC_TextBox.Text, parseVoltage) Then
                    ' Entries slightly below the minimum, within TEXTBOX_ENDPOINT_SNAP times its
                    ' size, are pulled up to it instead of being rejected.
                    If (parseVoltage >= (minVoltage - (Math.Abs(minVoltage)) * TEXTBOX_ENDPOINT_SNAP)) And (parseVoltage < minVoltage) Then
                        parseVoltage = minVoltage
                    End If
                    ' Entries slightly above the maximum, within the same fraction, are pulled
                    ' down to it.
                    If (parseVoltage <= (maxVoltage + (maxVoltage * TEXTBOX_ENDPOINT_SNAP))) And (parseVoltage > maxVoltage) Then
                        parseVoltage = maxVoltage
                    End If
                    If parseVoltage >= minVoltage And parseVoltage <= maxVoltage Then
                        WriteBusy = True
                        ' Code arithmetic: subtract the 0.6375 V base, then clamp at zero so
                        ' inputs between 0.6 and 0.6375 give code 0.
                        vcapfb_int = Convert.ToDouble(VCAPFB_DAC_TextBox.Text) - 0.6375
                        If vcapfb_int < 0 Then vcapfb_int = 0
                        ' Rounds to the nearest step; Math.Round's default breaks exact halves
                        ' toward the even code. Example: 1.0 gives (1.0 − 0.6375) / 0.0375 = 9.67,
                        ' so code 10. The accepted range tops out at code 15 (1.21 gives 15.27,
                        ' which rounds to 15).
                        vcapfb_int = Math.Round((vcapfb_int / 0.0375), 0)
                        ' Rebuilds the voltage from the code, so code 10 shows 1.0125 rather than
                        ' the typed 1.0.
                        parseVoltage = (vcapfb_int * 0.0375) + 0.6375
                        VCAPFB_DAC_TextBox.Text = Format(parseVoltage, "0.0000")
                        VCAPFB = parseVoltage
                        parseVoltage = VCAPMult * parseVoltage
                        VCAPFB_TextBox.Text = Format(parseVoltage, MIN_VOLTAGE_FORMAT)
                        ' Codes 0–15 are one hex digit, so the "000" prefix makes a four-character
                        ' register value, for example "000A".
                        VCAPFB_DAC_Write_TextBox.Text = "000" & Hex(vcapfb_int)
                        WriteRegisterTextBox(LTC3351_VCAPFB_DAC, VCAPFB_DAC_Write_TextBox)
                        ReadRegisterTextBox(LTC3351_VCAPFB_DAC, VCAPFB_DAC_Read_TextBox)
                        WriteBusy = False
                        ' Runs after VCAPFB holds the new rounded value.
                        CalculateITST()
                    Else
                        MessageBox.Show("Please enter a number between 0.6375 and 1.2", "Warning", MessageBoxButtons.OK)
                        VCAPFB_DAC_TextBox.Text = Format(1.2, "0.0000")
                        VCAPFB_TextBox.Text = Format(VCAPMult * 1.2, MIN_VOLTAGE_FORMAT)
                    End If
                Else
                    ' Text that does not parse resets both boxes to the 1.2 V setting without
                    ' writing the register.
                    VCAPFB_DAC_TextBox.Text = Format(1.2, "0.0000")
                    VCAPFB_TextBox.Text = Format(VCAPMult * 1.2, MIN_VOLTAGE_FORMAT)
                End If
            End If

        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Leaving the box commits the entry by passing a made-up Enter key to the KeyDown handler.
    ''' Before InitDone that handler does nothing.
    ''' </summary>
    Private Sub VCAPFB_DAC_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPFB_DAC_TextBox.LostFocus
        Try

            VCAPFB_DAC_TextBox_KeyDown(VCAPFB_DAC_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Takes the scaled VCAP voltage, divides it by VCAPMult to get the feedback voltage, then uses
    ''' the same 4-bit code arithmetic as the DAC box. Both boxes and VCAPFB are updated from the
    ''' rounded code.
    ''' </summary>
    Private Sub VCAPFB_TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPFB_TextBox.KeyDown
        Dim vcapfb_int, minVoltage, maxVoltage As Double
        Dim parseVoltage As Double
        Try
            If (e.KeyCode = Keys.Enter) And InitDone Then
                If Double.TryParse(VCAPFB_TextBox.Text, parseVoltage) Then
                    ' Stops on a zero multiplier, since the division below needs it to turn the
                    ' entry into a feedback voltage.
                    If VCAPMult = 0 Then
                        MessageBox.Show("VCAP Resistor FB network incorrect. Please select the Resistor Change button and fix.", "Warning", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    ' Limits are rounded to three decimals for the warning text.
                    maxVoltage = Math.Round(VCAPMult * 1.2, 3)
                    minVoltage = Math.Round(VCAPMult * 0.6375, 3)
                    ' Input is accepted from 0 up to 5 V above maxVoltage. Values that map outside the
                    ' DAC range are clamped to code 0 or 15 rather than rejected. minVoltage and
                    ' maxVoltage are used only in the message.
                    If (parseVoltage >= 0) And (parseVoltage <= maxVoltage + 5) Then
                        WriteBusy = True
                        ' Example with VCAPMult of 4: 4.5 V gives 1.125 V, then (1.125 − 0.6375) /
                        ' 0.0375 = 13, code 13, written as "000D".
                        parseVoltage = parseVoltage / VCAPMult
                        vcapfb_int = parseVoltage - 0.6375
                        vcapfb_int = Math.Round((vcapfb_int / 0.0375), 0)
                        ' Unlike the DAC box, the range check here is loose, so out-of-range codes
                        ' are clamped both ways to fit the 4-bit field.
                        If vcapfb_int < 0 Then
                            vcapfb_int = 0
                        ElseIf vcapfb_int > 15 Then
                            vcapfb_int = 15
                        End If
                        parseVoltage = (vcapfb_int * 0.0375) + 0.6375
                        VCAPFB_DAC_TextBox.Text = Format(parseVoltage, "0.0000")
                        VCAPFB = parseVoltage
                        parseVoltage = VCAPMult * parseVoltage
                        VCAPFB_TextBox.Text = Format(parseVoltage, MIN_VOLTAGE_FORMAT)
                        ' The clamp keeps the code at one hex digit, so the value is always four
                        ' characters.
                        VCAPFB_DAC_Write_TextBox.Text = "000" & Hex(vcapfb_int)
                        WriteRegisterTextBox(LTC3351_VCAPFB_DAC, VCAPFB_DAC_Write_TextBox)
                        ReadRegisterTextBox(LTC3351_VCAPFB_DAC, VCAPFB_DAC_Read_TextBox)
                        WriteBusy = False
                        CalculateITST()
                    Else
                        MessageBox.Show("Please enter a number between " & minVoltage & "V and " & maxVoltage & "V", "Warning", MessageBoxButtons.OK)
                        VCAPFB_DAC_TextBox.Text = Format(1.2, "0.0000")
                        VCAPFB_TextBox.Text = Format(VCAPMult * 1.2, MIN_VOLTAGE_FORMAT)
                    End If
                Else
                    VCAPFB_DAC_TextBox.Text = Format(1.2, "0.0000")
                    VCAPFB_TextBox.Text = Format(VCAPMult * 1.2, MIN_VOLTAGE_FORMAT)
                End If
            End If

        Catch ex As Exception
            Handle_Exception(ex)

        End Try

    End Sub

    Private Sub VCAPFB_TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPFB_TextBox.LostFocus

        Try

            VCAPFB_TextBox_KeyDown(VCAPFB_TextBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Converts a signed shunt voltage to a 16-bit two's-complement code with 0.0001828 V per
    ''' count. It shows the rounded voltage, stores it in VSHUNT, and writes the code as four hex
    ''' characters before reading it back.
    ''' </summary>
    Private Sub VSHUNTBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VSHUNTBox.KeyDown
        Dim int_val, maxVoltage As Double
        Dim minVoltage As Double = -6.0127
        maxVoltage = 6.0127
        Dim parseVoltage As Double

        Try
            If (e.KeyCode = Keys.Enter) And InitDone Then
                If Double.TryParse(VSHUNTBox.Text, parseVoltage) Then
                    ' Same endpoint snapping as the feedback box, here around ±6.0127.
                    If (parseVoltage >= (minVoltage - (Math.Abs(minVoltage)) * TEXTBOX_ENDPOINT_SNAP)) And (parseVoltage < minVoltage) Then
                        parseVoltage = minVoltage
                    End If
                    If (parseVoltage <= (maxVoltage + (maxVoltage * TEXTBOX_ENDPOINT_SNAP))) And (parseVoltage > maxVoltage) Then
                        parseVoltage = maxVoltage
                    End If
                    If parseVoltage >= minVoltage And parseVoltage <= maxVoltage Then
                        WriteBusy = True
                        int_val = parseVoltage
                        ' Example: 1.0 / 0.0001828 = 5470.46, which rounds to 5470, shown as
                        ' 0.9999 and written as "155E".
                        int_val = Math.Round(int_val / 0.0001828, 0)
                        ' Limits the count to a signed 16-bit range. ±6.0127 would give about
                        ' ±32892, so the largest entries settle at 32767 (5.9898 V) or −32768
                        ' (−5.9900 V).
                        int_val = Math.Max(-32768.0, Math.Min(32767.0, int_val))
                        parseVoltage = int_val
                        ' Negative counts are moved into 0–65535 as two's complement. Example:
                        ' −5470 becomes 60066, written as "EAA2", while the shown voltage stays
                        ' negative because it was copied before this step.
                        If int_val < 0 Then
                            int_val = 65536 + int_val
                        End If
                        parseVoltage = parseVoltage * 0.0001828
                        VSHUNT = parseVoltage
                        VSHUNTBox.Text = Format(parseVoltage, "0.0000")
                        ' Pads the hex text to four characters according to the size of the value,
                        ' since Hex adds no leading zeros.
                        If int_val > 4095 Then '4095 = &Hfff
                            VSHUNTWriteBox.Text = Hex(int_val)
                        ElseIf int_val > 255 Then '255 = &Hff
                            VSHUNTWriteBox.Text = "0" & Hex(int_val)
                        ElseIf int_val > 15 Then '15 = &H0f
                            VSHUNTWriteBox.Text = "00" & Hex(int_val)
                        Else
                            VSHUNTWriteBox.Text = "000" & Hex(int_val)
                        End If
                        ' The register is written from the write box and then read back into the
                        ' read box.
                        WriteRegisterTextBox(LTC3351_VSHUNT_REG, VSHUNTWriteBox)
                        ReadRegisterTextBox(LTC3351_VSHUNT_REG, VSHUNTReadBox)
                        WriteBusy = False
                    Else
                        MessageBox.Show("Please enter a number between 0 and 6.0127 or 0 to disable", "Warning", MessageBoxButtons.OK)
                        ' An out-of-range number puts the VSHUNTdef default back into the box
                        ' without writing the register; text that does not parse does the same
                        ' below.
                        VSHUNTBox.Text = Format(VSHUNTdef, "0.0000")
                    End If
                Else
                    VSHUNTBox.Text = Format(VSHUNTdef, "0.0000")
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub
    ''' <summary>
    ''' As with the other boxes, focus loss commits the entry through the Enter path of the KeyDown
    ''' handler.
    ''' </summary>
    Private Sub VSHUNTBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VSHUNTBox.LostFocus
        Try
            VSHUNTBox_KeyDown(VSHUNTBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
End Class
