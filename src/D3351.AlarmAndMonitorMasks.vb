' Turns the form's alarm-mask and monitor-mask check boxes and two capacitor threshold text boxes
' into 16-bit hex register values shown in write text boxes. Each check-box handler runs only once
' InitDone is set. It logs the call, shows the box's state as "1" or "0", rebuilds the matching
' register text and marks the box PaleGoldenrod as pending. When CheckUpdateEN is checked it then
' runs WriteStopButton_Click directly. The C alarm register is shown bitwise inverted, the M alarm
' register is not, and each threshold box holds a signed voltage stored as a two's-complement
' count of 0.0001828 per step.
Imports TellaLix
Imports System.Math

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The C alarm handlers in this file differ only in the box they handle; this one drives bit
    ''' &amp;H4 of CAlarmWrite through UpdateC_AlarmReg.
    ''' </summary>
    Private Sub CheckCVINUV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCVINUV.CheckedChanged
        ' Any change made to the box before InitDone is set is ignored here, so no logging,
        ' register rebuild or write happens.
        If InitDone Then
            Try
                ' The method name is pulled from the reflected signature, so the log entry names
                ' this handler.
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                ' The caption mirrors the bit value: "1" when the mask bit is set, "0" when clear.
                If CheckCVINUV.Checked = True Then CheckCVINUV.Text = "1" Else CheckCVINUV.Text = "0"
                UpdateC_AlarmReg()

                CheckCVINUV.BackColor = Color.PaleGoldenrod
                ' This uses And, which does not short-circuit, and it requires the box to be
                ' checked. So only setting a bit triggers an immediate write; clearing one just
                ' updates CAlarmWrite and leaves the box highlighted.
                If CheckUpdateEN.Checked And CheckCVINUV.Checked = True Then
                    ' The click handler is called directly with the button as sender, so the write
                    ' runs the same path as a real button press.
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the CVINUV handler, for C alarm bit &amp;H2.
    ''' </summary>
    Private Sub CheckCGPMonOV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCGPMonOV.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckCGPMonOV.Checked = True Then CheckCGPMonOV.Text = "1" Else CheckCGPMonOV.Text = "0"
                UpdateC_AlarmReg()

                CheckCGPMonOV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCGPMonOV.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the CVINUV handler, for C alarm bit &amp;H1.
    ''' </summary>
    Private Sub CheckCGPMonUV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCGPMonUV.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckCGPMonUV.Checked = True Then CheckCGPMonUV.Text = "1" Else CheckCGPMonUV.Text = "0"
                UpdateC_AlarmReg()

                CheckCGPMonUV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCGPMonUV.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the CVINUV handler, for C alarm bit &amp;H2000 via CheckCCapOV.
    ''' </summary>
    Private Sub CheckCCAPOV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCCapOV.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckCCapOV.Checked = True Then CheckCCapOV.Text = "1" Else CheckCCapOV.Text = "0"
                UpdateC_AlarmReg()

                CheckCCapOV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCCapOV.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the CVINUV handler, for C alarm bit &amp;H1000.
    ''' </summary>
    Private Sub CheckCCAPUV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCCAPUV.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckCCAPUV.Checked = True Then CheckCCAPUV.Text = "1" Else CheckCCAPUV.Text = "0"
                UpdateC_AlarmReg()

                CheckCCAPUV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCCAPUV.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reports whether the given M alarm box's bit has the same value in MAlarmRead and
    ''' MAlarmWrite. A box whose name matches none of the sixteen leaves the mask at 0, so the
    ''' result is False.
    ''' </summary>
    Private Function UpdateM_AlarmReg(ByRef checkbox As CheckBox) As Boolean
        ' The write text is rebuilt from the check boxes first, so the comparison reflects their
        ' current state.
        UpdateM_AlarmReg()
        Dim MAlarmMask As Integer
        ' Both texts are parsed as base-16 UInt16 with no Try here. Empty text, non-hex text or
        ' anything above FFFF throws to the caller.
        Dim MALarmReadVal As Integer = Convert.ToUInt16(MAlarmRead.Text, 16)
        Dim MAlarmWriteVal As Integer = Convert.ToUInt16(MAlarmWrite.Text, 16)
        Dim retval As Boolean
        If checkbox.Name = CheckMESRHi.Name Then MAlarmMask = &H8000 'Was 23 bits, was converting to 8 bits, change to ushort (not negative?)
        If checkbox.Name = CheckMCAPLo.Name Then MAlarmMask = &H4000
        If checkbox.Name = CheckMCAPOV.Name Then MAlarmMask = &H2000
        If checkbox.Name = CheckMCAPUV.Name Then MAlarmMask = &H1000
        If checkbox.Name = CheckMICUC.Name Then MAlarmMask = &H400
        If checkbox.Name = CheckMIINOC.Name Then MAlarmMask = &H800
        If checkbox.Name = CheckMDTHot.Name Then MAlarmMask = &H200
        If checkbox.Name = CheckMDTCold.Name Then MAlarmMask = &H100
        If checkbox.Name = CheckMVOUTOV.Name Then MAlarmMask = &H80
        If checkbox.Name = CheckMVOUTUV.Name Then MAlarmMask = &H40
        If checkbox.Name = CheckMVCAPOV.Name Then MAlarmMask = &H20
        If checkbox.Name = CheckMVCAPUV.Name Then MAlarmMask = &H10
        If checkbox.Name = CheckMVINOV.Name Then MAlarmMask = &H8
        If checkbox.Name = CheckMVINUV.Name Then MAlarmMask = &H4
        If checkbox.Name = CheckMGPMonOV.Name Then MAlarmMask = &H2
        If checkbox.Name = CheckMGPMonUV.Name Then MAlarmMask = &H1
        ' Not(read Xor write) sets a bit where both sides agree. Example: read "0005", write
        ' "0004". For &H4 both bits are 1, so the result is True; for &H1 read has 1 and write has
        ' 0, so the result is False.
        retval = CBool((Not (MALarmReadVal Xor MAlarmWriteVal)) And MAlarmMask)
        Return retval
    End Function

    ''' <summary>
    ''' Builds MAlarmWrite from the M alarm boxes and highlights both register boxes when the
    ''' written value differs from the read one.
    ''' </summary>
    Private Sub UpdateM_AlarmReg()
        Dim val As Integer = 0
        Try
            ' Each box owns a distinct bit, so adding is the same as OR-ing. The largest sum,
            ' 65535, fits the Integer.
            If CheckMESRHi.Checked = True Then val = val + &H8000
            If CheckMCAPLo.Checked = True Then val = val + &H4000
            If CheckMCAPOV.Checked = True Then val = val + &H2000
            If CheckMCAPUV.Checked = True Then val = val + &H1000
            If CheckMICUC.Checked = True Then val = val + &H400
            If CheckMIINOC.Checked = True Then val = val + &H800
            If CheckMDTHot.Checked = True Then val = val + &H200
            If CheckMDTCold.Checked = True Then val = val + &H100
            If CheckMVOUTOV.Checked = True Then val = val + &H80
            If CheckMVOUTUV.Checked = True Then val = val + &H40
            If CheckMVCAPOV.Checked = True Then val = val + &H20
            If CheckMVCAPUV.Checked = True Then val = val + &H10
            If CheckMVINOV.Checked = True Then val = val + &H8
            If CheckMVINUV.Checked = True Then val = val + &H4
            If CheckMGPMonOV.Checked = True Then val = val + &H2
            If CheckMGPMonUV.Checked = True Then val = val + &H1
            Dim MalarmString As String
            ' Hex gives no leading zeros, so this pads to four digits. Example: only MVINUV and
            ' MGPMonUV checked gives 5, which is "000" & "5" = "0005".
            If val > 4095 Then
                MalarmString = Hex(val)
            ElseIf val > 255 Then
                MalarmString = "0" & Hex(val)
            ElseIf val > 15 Then
                MalarmString = "00" & Hex(val)
            Else
                MalarmString = "000" & Hex(val)
            End If
            MAlarmWrite.Text = MalarmString
            ' This is a string comparison, so the boxes match only if MAlarmRead holds the same
            ' uppercase four-digit form that Hex produces here.
            If MAlarmWrite.Text <> MAlarmRead.Text Then
                MAlarmWrite.BackColor = Color.PaleGoldenrod
                MAlarmRead.BackColor = Color.PaleGoldenrod
            Else
                MAlarmWrite.BackColor = Color.LightGray
                MAlarmRead.BackColor = Color.LightGray
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds CAlarmWrite from the C alarm boxes, storing each checked bit as 0 in the register.
    ''' </summary>
    Private Sub UpdateC_AlarmReg()
        Dim val As UInt16 = 0
        Try
            ' The bits are distinct, so the sum never exceeds 65535 and the UInt16 additions
            ' cannot overflow.
            If CheckCESRHi.Checked = True Then val = val + CType(&H8000, UInt16)
            If CheckCCAPLo.Checked = True Then val = val + CType(&H4000, UInt16)
            If CheckCCapOV.Checked = True Then val = val + CType(&H2000, UInt16)
            If CheckCCAPUV.Checked = True Then val = val + CType(&H1000, UInt16)
            If CheckCIINOC.Checked = True Then val = val + CType(&H800, UInt16)
            If CheckCICUC.Checked = True Then val = val + CType(&H400, UInt16)
            If CheckCDTHot.Checked = True Then val = val + CType(&H200, UInt16)
            If CheckCDTCold.Checked = True Then val = val + CType(&H100, UInt16)
            If CheckCVOUTOV.Checked = True Then val = val + CType(&H80, UInt16)
            If CheckCVOUTUV.Checked = True Then val = val + CType(&H40, UInt16)
            If CheckCVCAPOV.Checked = True Then val = val + CType(&H20, UInt16)
            If CheckCVCAPUV.Checked = True Then val = val + CType(&H10, UInt16)
            If CheckCVINOV.Checked = True Then val = val + CType(&H8, UInt16)
            If CheckCVINUV.Checked = True Then val = val + CType(&H4, UInt16)
            If CheckCGPMonOV.Checked = True Then val = val + CType(&H2, UInt16)
            If CheckCGPMonUV.Checked = True Then val = val + CType(&H1, UInt16)


            ' Inverting all 16 bits means a checked box clears its bit. Example: only CVINUV
            ' checked gives 4, then Not gives &HFFFB; no boxes checked gives &HFFFF.
            val = Not val
            ' The "X4" format already pads to four uppercase digits, so no manual padding is
            ' needed for this register.
            Dim CAlarmString As String = val.ToString("X4")
            ' Unlike the M register, this is always marked pending; it is never compared with a
            ' read value.
            CAlarmWrite.BackColor = Color.PaleGoldenrod

            CAlarmWrite.Text = CAlarmString

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The M monitor handlers call UpdateM_MonitorReg with no argument. Unlike the C alarm
    ''' handlers, they write on every change when CheckUpdateEN is checked, whether the box was set
    ''' or cleared.
    ''' </summary>
    Private Sub CheckMPowerReturned_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPowerReturned.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckMPowerReturned.Checked = True Then CheckMPowerReturned.Text = "1" Else CheckMPowerReturned.Text = "0"
                UpdateM_MonitorReg()

                CheckMPowerReturned.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the power-returned handler, for CheckMPowerFailed.
    ''' </summary>
    Private Sub CheckMPowerFailed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPowerFailed.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckMPowerFailed.Checked = True Then CheckMPowerFailed.Text = "1" Else CheckMPowerFailed.Text = "0"
                UpdateM_MonitorReg()

                CheckMPowerFailed.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the power-returned handler, for msk_mon_meas_failed_CheckBox.
    ''' </summary>
    Private Sub msk_mon_meas_failed_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msk_mon_meas_failed_CheckBox.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If msk_mon_meas_failed_CheckBox.Checked = True Then msk_mon_meas_failed_CheckBox.Text = "1" Else msk_mon_meas_failed_CheckBox.Text = "0"
                UpdateM_MonitorReg()

                msk_mon_meas_failed_CheckBox.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the power-returned handler, for CheckMESRDone.
    ''' </summary>
    Private Sub CheckMESRDone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMESRDone.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckMESRDone.Checked = True Then CheckMESRDone.Text = "1" Else CheckMESRDone.Text = "0"
                UpdateM_MonitorReg()

                CheckMESRDone.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the power-returned handler, for CheckMCAPDone.
    ''' </summary>
    Private Sub CheckMCAPDone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMCAPDone.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckMCAPDone.Checked = True Then CheckMCAPDone.Text = "1" Else CheckMCAPDone.Text = "0"
                UpdateM_MonitorReg()

                CheckMCAPDone.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the power-returned handler, for CheckMPending.
    ''' </summary>
    Private Sub CheckPending_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPending.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckMPending.Checked = True Then CheckMPending.Text = "1" Else CheckMPending.Text = "0"
                UpdateM_MonitorReg()

                CheckMPending.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the power-returned handler, for CheckMActive.
    ''' </summary>
    Private Sub CheckMActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMActive.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                If CheckMActive.Checked = True Then CheckMActive.Text = "1" Else CheckMActive.Text = "0"
                UpdateM_MonitorReg()

                CheckMActive.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One handler serves eight monitor-mask boxes, so it works on the sender rather than a named
    ''' control.
    ''' </summary>
    Private Sub msk_mon_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles msk_mon_cap_precharge_CheckBox.CheckedChanged, msk_mon_esr_meas_active_CheckBox.CheckedChanged, msk_mon_disable_charger_CheckBox.CheckedChanged, msk_mon_cap_meas_active_CheckBox.CheckedChanged, msk_mon_balancing_CheckBox.CheckedChanged, msk_mon_shunting_CheckBox.CheckedChanged, msk_mon_reset_CheckBox.CheckedChanged, msk_boost_shutdown_CheckBox.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString()), CStr(False))
                ' A sender that is not a CheckBox throws InvalidCastException, which goes to
                ' Handle_Exception.
                Dim cb As CheckBox = CType(sender, CheckBox)
                If cb.Checked = True Then cb.Text = "1" Else cb.Text = "0"
                ' When UpdateM_MonitorReg(sender) returns True, the color shows the box state:
                ' green when set, coral when clear. When it returns False, the box is marked
                ' PaleGoldenrod as pending.
                If UpdateM_MonitorReg(sender) Then
                    If cb.Checked Then cb.BackColor = Color.PaleGreen Else cb.BackColor = Color.LightCoral
                Else
                    cb.BackColor = Color.PaleGoldenrod
                End If

                If CheckUpdateEN.Checked = True Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' On Enter, converts the CAPUV voltage typed by the user into a 16-bit register count for
    ''' CAPUVWriteBox and rewrites the text as the value that count represents.
    ''' </summary>
    Private Sub CAPUVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPUVBox.KeyDown
        Dim val As Double
        Dim val_int As Double
        ' These are the allowed input limits; the stored count can only reach -32768 to 32767
        ' steps, so the far ends get clamped further below.
        Dim d_min As Double = -6.0127
        Dim d_max As Double = 6.0127

        Try
            ' And does not short-circuit, but both tests are plain reads, so other keys or a call
            ' before InitDone do nothing.
            If e.KeyCode = Keys.Enter And InitDone = True Then
                ' TryParse follows the current culture's number format.
                If Double.TryParse(CAPUVBox.Text, val) Then
                    ' A value just outside a limit, within a TEXTBOX_ENDPOINT_SNAP fraction of
                    ' that limit's magnitude, is pulled to the limit instead of being rejected.
                    If (val >= (d_min - (Math.Abs(d_min) * TEXTBOX_ENDPOINT_SNAP))) And (val < d_min) Then  'snap to min endpoint
                        val = d_min
                    End If
                    If (val <= (d_max + (d_max * TEXTBOX_ENDPOINT_SNAP))) And (val > d_max) Then 'snap to max endpoint
                        val = d_max
                    End If
                    If ((val >= d_min) And (val <= d_max)) Then
                        val_int = val
                        ' Each count is 0.0001828 V. Math.Round uses round-half-to-even. Example:
                        ' 1.0 / 0.0001828 = 5470.46, which rounds to 5470.
                        val_int = Math.Round((val_int / 0.0001828), 0)
                        ' 6.0127 V would be 32892 counts, so the top end clamps to 32767 (shown as
                        ' "5.9898") and -6.0127 clamps to -32768 (shown as "-5.9900").
                        val_int = Math.Max(-32768.0, Math.Min(32767.0, val_int))
                        ' The signed count is copied before the wrap below, so the displayed
                        ' voltage keeps its sign.
                        val = val_int
                        ' Negative counts become their 16-bit two's-complement form. Example:
                        ' -5470 becomes 60066, which is "EAA2".
                        If (val_int < 0) Then val_int = 65536 + val_int
                        val = val * 0.0001828

                        CAPUVBox.Text = Format(val, "0.0000")
                        Dim hex_string As String
                        ' Pads the hex to four digits. Example: 5470 is "155E" and needs no
                        ' padding; 20 is "14", which becomes "0014".
                        If (val_int > 4095) Then
                            hex_string = Hex(val_int)
                        ElseIf (val_int > 255) Then
                            hex_string = "0" & Hex(val_int)
                        ElseIf (val_int > 15) Then
                            hex_string = "00" & Hex(val_int)
                        Else
                            hex_string = "000" & Hex(val_int)
                        End If
                        CAPUVWriteBox.Text = hex_string
                    Else
                        ' An out-of-range value resets only the text; CAPUVWriteBox keeps its
                        ' previous hex.
                        MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                        CAPUVBox.Text = "0.0000"
                    End If
                    ' The box is highlighted when its text differs from the CAPUV value formatted
                    ' the same way, so an entry that rounds back to CAPUV shows white.
                    If CAPUVBox.Text <> Format(CAPUV, "0.0000") Then
                        CAPUVBox.BackColor = Color.PaleGoldenrod
                    Else
                        CAPUVBox.BackColor = Color.White
                    End If
                Else
                    ' Text that does not parse is replaced with "0.0000" silently, and the
                    ' highlight and write box are left unchanged.
                    CAPUVBox.Text = "0.0000"
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' KeyDown still checks InitDone, so a focus loss before setup finishes changes nothing.
    ''' </summary>
    Private Sub CAPUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAPUVBox.LostFocus
        Try
            'force module to update values with the CAPUVBox_KeyDown code
            CAPUVBox_KeyDown(CAPUVBox, New KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same conversion as CAPUVBox_KeyDown, except that it writes CAPOVWriteBox and compares
    ''' against CAPOV.
    ''' </summary>
    Private Sub CAPOVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPOVBox.KeyDown
        Dim val As Double
        Dim val_int As Double
        Dim d_min As Double = -6.0127
        Dim d_max As Double = 6.0127

        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(CAPOVBox.Text, val) Then
                    If (val >= (d_min - (Math.Abs(d_min) * TEXTBOX_ENDPOINT_SNAP))) And (val < d_min) Then  'snap to min endpoint
                        val = d_min
                    End If
                    If (val <= (d_max + (d_max * TEXTBOX_ENDPOINT_SNAP))) And (val > d_max) Then 'snap to max endpoint
                        val = d_max
                    End If
                    If ((val >= d_min) And (val <= d_max)) Then
                        val_int = val
                        ' Uses the same 0.0001828 V per count as CAPUV. Example: 2.5 / 0.0001828 =
                        ' 13676.15, which rounds to 13676, written as "356C" and shown as
                        ' "2.5000".
                        val_int = Math.Round((val_int / 0.0001828), 0)
                        val_int = Math.Max(-32768.0, Math.Min(32767.0, val_int))
                        val = val_int
                        If (val_int < 0) Then val_int = 65536 + val_int
                        val = val * 0.0001828

                        CAPOVBox.Text = Format(val, "0.0000")
                        Dim hex_string As String
                        If (val_int > 4095) Then
                            hex_string = Hex(val_int)
                        ElseIf (val_int > 255) Then
                            hex_string = "0" & Hex(val_int)
                        ElseIf (val_int > 15) Then
                            hex_string = "00" & Hex(val_int)
                        Else
                            hex_string = "000" & Hex(val_int)
                        End If
                        CAPOVWriteBox.Text = hex_string
                    Else
                        MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                        CAPOVBox.Text = "0.0000"
                    End If
                    ' The pending highlight is judged against CAPOV, not CAPUV.
                    If CAPOVBox.Text <> Format(CAPOV, "0.0000") Then
                        CAPOVBox.BackColor = Color.PaleGoldenrod
                    Else
                        CAPOVBox.BackColor = Color.White
                    End If
                Else
                    CAPOVBox.Text = "0.0000"
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the box commits the entry as Enter would, including the range warning for an
    ''' out-of-range value.
    ''' </summary>
    Private Sub CAPOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAPOVBox.LostFocus
        Try
            'force module to update values with the CAPOVBox_KeyDown code
            CAPOVBox_KeyDown(CAPOVBox, New KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
End Class
