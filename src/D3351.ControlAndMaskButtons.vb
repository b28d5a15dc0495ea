' Keeps the control, alarm-mask and monitor-mask checkboxes in step with hex register text boxes
' and with the device. Toggling a control checkbox writes the control register, waits, reads it
' back and redraws the control buttons from the value read. The mask groups work the other way
' round: a routine rebuilds a four-digit hex write string from the checkboxes and colors the write
' and read fields when the two differ. The Update...Buttons routines decode hex text back into
' checkbox states, with the first two hex digits as the high byte and the next two as the low byte
' of a 16-bit value. InitDone gates every event handler here, WriteBusy is raised around a control
' write, and ClearCAlarmColors is set whenever a checked box is cleared.
Imports System.Threading

Imports LTC_USB_Interface
Imports LTC_USB_Interface.Common
Imports LTC_USB_Interface.Common_SMBus

Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors.DateTimeAdv

Partial Public Class D3351
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One handler serves the seven control-register checkboxes, so any of them triggers the same
    ''' full write-and-read-back cycle rather than a per-bit update.
    ''' </summary>
    Private Sub Ctl_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCAPScale.CheckedChanged, Hot_Swap_Disable_CheckBox.CheckedChanged, Measure_Method_CheckBox.CheckedChanged, Charger_Disable_CheckBox.CheckedChanged, Boost_Disable_CheckBox.CheckedChanged, Shunt_Disable_CheckBox.CheckedChanged, Force_ITST_CheckBox.CheckedChanged

        ' While InitDone is False, for example while the form is being filled in, changes to
        ' Checked are ignored and nothing is written to the device.
        If InitDone Then

            ' The logged name comes from reflection on the running method, so the log entry always
            ' names this shared handler, whichever checkbox fired it.
            Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod().ToString), CStr(False))

            ' WriteBusy is held True for the whole write, wait and read-back. It is cleared after
            ' the Try block, so it also returns to False when the exception path runs.
            WriteBusy = True

            Try

                ' Update_CntlReg is called before the write so that CntlRegWrite holds the value
                ' that WriteRegisterTextBox sends to LTC3351_CTL_REG.
                Update_CntlReg()
                WriteRegisterTextBox(LTC3351_CTL_REG, CntlRegWrite)
                ' This blocks the handler's thread for half a second between the write and the
                ' read-back, so the read reflects the register after the write.
                Thread.Sleep(500)
                ' The read-back reuses the Read Selected button's click logic, which fills
                ' CntlRegRead with the value read.
                ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs)
                ' Copying the read text into the write field makes the next edit start from what
                ' the device actually holds, not from what was requested.
                CntlRegWrite.Text = CntlRegRead.Text
                ' Buttons are redrawn only when the read text starts with a character other than
                ' "N" or "X" and is not empty. Mid returns an empty string for empty text, so an
                ' empty read also skips the redraw.
                If (Mid(CntlRegRead.Text, 1, 1) <> "N") And (Mid(CntlRegRead.Text, 1, 1) <> "") And (Mid(CntlRegRead.Text, 1, 1) <> "X") Then
                    UpdateCntlRegButtons()
                End If
                ' Both fields go back to the neutral gray because write and read now hold the same
                ' text.
                CntlRegWrite.BackColor = Color.LightGray
                CntlRegRead.BackColor = Color.LightGray

            Catch ex As Exception

                ' Failures in the write, the read or the redraw are routed to Handle_Exception
                ' instead of leaving the event, and WriteBusy is still reset below.
                Handle_Exception(ex)

            End Try

            WriteBusy = False

        End If

    End Sub
    ''' <summary>
    ''' Redraws the alarm checkboxes from a byte value using three outcomes per bit. A set bit gives
    ''' checked and PaleGreen. A clear bit on a box that was checked unchecks it, keeps it PaleGreen
    ''' and raises ClearCAlarmColors. A clear bit on an unchecked box turns it LightCoral.
    ''' </summary>
    Private Sub UpdateCAlarmButtons()

        Try

            Dim Regval As Byte

            Regval = &H0

            ' Example: with bit &H40 clear and CheckCCAPLo checked, the middle branch runs, the
            ' box becomes unchecked but stays PaleGreen, and ClearCAlarmColors becomes True. This
            ' routine only ever sets that flag True and never resets it.
            If ((Regval And &H40) = &H40) Then
                Me.CheckCCAPLo.Checked = True
                Me.CheckCCAPLo.BackColor = Color.PaleGreen
            ElseIf Me.CheckCCAPLo.Checked = True Then
                Me.CheckCCAPLo.Checked = False
                Me.CheckCCAPLo.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCCAPLo.BackColor = Color.LightCoral
            End If

            ' The same three-way rule repeats for each box below, each testing a single bit of the
            ' current Regval.
            If ((Regval And &H80) = &H80) Then
                Me.CheckCESRHi.Checked = True
                Me.CheckCESRHi.BackColor = Color.PaleGreen
            ElseIf Me.CheckCESRHi.Checked = True Then
                Me.CheckCESRHi.Checked = False
                Me.CheckCESRHi.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCESRHi.BackColor = Color.LightCoral
            End If

            If ((Regval And &H2) = &H2) Then
                Me.CheckCDTHot.Checked = True
                Me.CheckCDTHot.BackColor = Color.PaleGreen
            ElseIf Me.CheckCDTHot.Checked = True Then
                Me.CheckCDTHot.Checked = False
                Me.CheckCDTHot.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCDTHot.BackColor = Color.LightCoral
            End If

            If ((Regval And &H1) = &H1) Then
                Me.CheckCDTCold.Checked = True
                Me.CheckCDTCold.BackColor = Color.PaleGreen
            ElseIf Me.CheckCDTCold.Checked = True Then
                Me.CheckCDTCold.Checked = False
                Me.CheckCDTCold.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCDTCold.BackColor = Color.LightCoral
            End If

            If ((Regval And &H4) = &H4) Then
                Me.CheckCICUC.Checked = True
                Me.CheckCICUC.BackColor = Color.PaleGreen
            ElseIf Me.CheckCICUC.Checked = True Then
                Me.CheckCICUC.Checked = False
                Me.CheckCICUC.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCICUC.BackColor = Color.LightCoral
            End If

            If ((Regval And &H8) = &H8) Then
                Me.CheckCIINOC.Checked = True
                Me.CheckCIINOC.BackColor = Color.PaleGreen
            ElseIf Me.CheckCIINOC.Checked = True Then
                Me.CheckCIINOC.Checked = False
                Me.CheckCIINOC.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCIINOC.BackColor = Color.LightCoral
            End If

            If ((Regval And &H80) = &H80) Then
                Me.CheckCVOUTOV.Checked = True
                Me.CheckCVOUTOV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCVOUTOV.Checked = True Then
                Me.CheckCVOUTOV.Checked = False
                Me.CheckCVOUTOV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCVOUTOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H40) = &H40) Then
                Me.CheckCVOUTUV.Checked = True
                Me.CheckCVOUTUV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCVOUTUV.Checked = True Then
                Me.CheckCVOUTUV.Checked = False
                Me.CheckCVOUTUV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCVOUTUV.BackColor = Color.LightCoral
            End If

            ' Regval is reloaded here, and the second group of boxes tests its bits against this
            ' value rather than the first one.
            Regval = &H0

            If ((Regval And &H20) = &H20) Then
                Me.CheckCVCAPOV.Checked = True
                Me.CheckCVCAPOV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCVCAPOV.Checked = True Then
                Me.CheckCVCAPOV.Checked = False
                Me.CheckCVCAPOV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCVCAPOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H10) = &H10) Then
                Me.CheckCVCAPUV.Checked = True
                Me.CheckCVCAPUV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCVCAPUV.Checked = True Then
                Me.CheckCVCAPUV.Checked = False
                Me.CheckCVCAPUV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCVCAPUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H8) = &H8) Then
                Me.CheckCVINOV.Checked = True
                Me.CheckCVINOV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCVINOV.Checked = True Then
                Me.CheckCVINOV.Checked = False
                Me.CheckCVINOV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCVINOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H4) = &H4) Then
                Me.CheckCVINUV.Checked = True
                Me.CheckCVINUV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCVINUV.Checked = True Then
                Me.CheckCVINUV.Checked = False
                Me.CheckCVINUV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCVINUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H2) = &H2) Then
                Me.CheckCGPMonOV.Checked = True
                Me.CheckCGPMonOV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCGPMonOV.Checked = True Then
                Me.CheckCGPMonOV.Checked = False
                Me.CheckCGPMonOV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCGPMonOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H1) = &H1) Then
                Me.CheckCGPMonUV.Checked = True
                Me.CheckCGPMonUV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCGPMonUV.Checked = True Then
                Me.CheckCGPMonUV.Checked = False
                Me.CheckCGPMonUV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCGPMonUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H20) = &H20) Then
                Me.CheckCCapOV.Checked = True
                Me.CheckCCapOV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCCapOV.Checked = True Then
                Me.CheckCCapOV.Checked = False
                Me.CheckCCapOV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCCapOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H10) = &H10) Then
                Me.CheckCCAPUV.Checked = True
                Me.CheckCCAPUV.BackColor = Color.PaleGreen
            ElseIf Me.CheckCCAPUV.Checked = True Then
                Me.CheckCCAPUV.Checked = False
                Me.CheckCCAPUV.BackColor = Color.PaleGreen
                ClearCAlarmColors = True
            Else
                Me.CheckCCAPUV.BackColor = Color.LightCoral
            End If

        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Decodes MAlarmWrite into the M alarm-mask checkboxes. The first two hex digits drive eight
    ''' boxes and the next two drive eight more, with two plain states: set means checked and
    ''' PaleGreen, clear means unchecked and LightCoral.
    ''' </summary>
    Private Sub UpdateMAlarmButtons()

        Try

            Dim Regval As Byte

            ' Example: text "C001" gives a high byte of &HC0, which checks CheckMESRHi (&H80) and
            ' CheckMCAPLo (&H40) and clears the other six in this group. Text that is not hex
            ' throws, and the error goes to Handle_Exception.
            Regval = Convert.ToByte(Mid(MAlarmWrite.Text, 1, 2), 16)
            ' Changing Checked raises CheckedChanged, so once InitDone is set the handlers below
            ' for CheckMESRHi, CheckMCAPLo and CheckMDTHot also run for every box whose state
            ' actually changes.
            If ((Regval And &H80) = &H80) Then
                Me.CheckMESRHi.Checked = True
                Me.CheckMESRHi.BackColor = Color.PaleGreen
            Else
                Me.CheckMESRHi.Checked = False
                Me.CheckMESRHi.BackColor = Color.LightCoral
            End If

            If ((Regval And &H40) = &H40) Then
                Me.CheckMCAPLo.Checked = True
                Me.CheckMCAPLo.BackColor = Color.PaleGreen
            Else
                Me.CheckMCAPLo.Checked = False
                Me.CheckMCAPLo.BackColor = Color.LightCoral
            End If

            If ((Regval And &H20) = &H20) Then
                Me.CheckMCAPOV.Checked = True
                Me.CheckMCAPOV.BackColor = Color.PaleGreen
            Else
                Me.CheckMCAPOV.Checked = False
                Me.CheckMCAPOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H10) = &H10) Then
                Me.CheckMCAPUV.Checked = True
                Me.CheckMCAPUV.BackColor = Color.PaleGreen
            Else
                Me.CheckMCAPUV.Checked = False
                Me.CheckMCAPUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H8) = &H8) Then
                Me.CheckMIINOC.Checked = True
                Me.CheckMIINOC.BackColor = Color.PaleGreen
            Else
                Me.CheckMIINOC.Checked = False
                Me.CheckMIINOC.BackColor = Color.LightCoral
            End If

            If ((Regval And &H4) = &H4) Then
                Me.CheckMICUC.Checked = True
                Me.CheckMICUC.BackColor = Color.PaleGreen
            Else
                Me.CheckMICUC.Checked = False
                Me.CheckMICUC.BackColor = Color.LightCoral
            End If

            If ((Regval And &H2) = &H2) Then
                Me.CheckMDTHot.Checked = True
                Me.CheckMDTHot.BackColor = Color.PaleGreen
            Else
                Me.CheckMDTHot.Checked = False
                Me.CheckMDTHot.BackColor = Color.LightCoral
            End If

            If ((Regval And &H1) = &H1) Then
                Me.CheckMDTCold.Checked = True
                Me.CheckMDTCold.BackColor = Color.PaleGreen
            Else
                Me.CheckMDTCold.Checked = False
                Me.CheckMDTCold.BackColor = Color.LightCoral
            End If

            ' The low byte comes from the third and fourth characters. If the text is only two
            ' characters long, Mid returns an empty string and the conversion throws, leaving the
            ' high-byte boxes already updated and the low-byte boxes as they were.
            Regval = Convert.ToByte(Mid(MAlarmWrite.Text, 3, 2), 16)
            If ((Regval And &H80) = &H80) Then
                Me.CheckMVOUTOV.Checked = True
                Me.CheckMVOUTOV.BackColor = Color.PaleGreen
            Else
                Me.CheckMVOUTOV.Checked = False
                Me.CheckMVOUTOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H40) = &H40) Then
                Me.CheckMVOUTUV.Checked = True
                Me.CheckMVOUTUV.BackColor = Color.PaleGreen
            Else
                Me.CheckMVOUTUV.Checked = False
                Me.CheckMVOUTUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H20) = &H20) Then
                Me.CheckMVCAPOV.Checked = True
                Me.CheckMVCAPOV.BackColor = Color.PaleGreen
            Else
                Me.CheckMVCAPOV.Checked = False
                Me.CheckMVCAPOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H10) = &H10) Then
                Me.CheckMVCAPUV.Checked = True
                Me.CheckMVCAPUV.BackColor = Color.PaleGreen
            Else
                Me.CheckMVCAPUV.Checked = False
                Me.CheckMVCAPUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H8) = &H8) Then
                Me.CheckMVINOV.Checked = True
                Me.CheckMVINOV.BackColor = Color.PaleGreen
            Else
                Me.CheckMVINOV.Checked = False
                Me.CheckMVINOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H4) = &H4) Then
                Me.CheckMVINUV.Checked = True
                Me.CheckMVINUV.BackColor = Color.PaleGreen
            Else
                Me.CheckMVINUV.Checked = False
                Me.CheckMVINUV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H2) = &H2) Then
                Me.CheckMGPMonOV.Checked = True
                Me.CheckMGPMonOV.BackColor = Color.PaleGreen
            Else
                Me.CheckMGPMonOV.Checked = False
                Me.CheckMGPMonOV.BackColor = Color.LightCoral
            End If

            If ((Regval And &H1) = &H1) Then
                Me.CheckMGPMonUV.Checked = True
                Me.CheckMGPMonUV.BackColor = Color.PaleGreen
            Else
                Me.CheckMGPMonUV.Checked = False
                Me.CheckMGPMonUV.BackColor = Color.LightCoral
            End If

        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Decodes MMonWrite into the sixteen monitor-mask checkboxes. The bit layout must match
    ''' UpdateM_MonitorReg: high-byte bit &amp;H80 here is &amp;H8000 there, and low-byte bit
    ''' &amp;H1 is &amp;H1.
    ''' </summary>
    Private Sub UpdateMMonButtons()

        Try

            Dim Regval As Byte

            ' Example: "8001" sets &H80 in the high byte, which checks msk_mon_reset_CheckBox. It
            ' also sets &H01 in the low byte, which checks CheckMActive. Every other box is
            ' unchecked and turned LightCoral.
            Regval = Convert.ToByte(Mid(MMonWrite.Text, 1, 2), 16)

            If ((Regval And &H80) = &H80) Then
                msk_mon_reset_CheckBox.Checked = True
                msk_mon_reset_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_reset_CheckBox.Checked = False
                msk_mon_reset_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H40) = &H40) Then
                msk_mon_cap_precharge_CheckBox.Checked = True
                msk_mon_cap_precharge_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_cap_precharge_CheckBox.Checked = False
                msk_mon_cap_precharge_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H20) = &H20) Then
                msk_mon_shunting_CheckBox.Checked = True
                msk_mon_shunting_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_shunting_CheckBox.Checked = False
                msk_mon_shunting_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H10) = &H10) Then
                msk_mon_balancing_CheckBox.Checked = True
                msk_mon_balancing_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_balancing_CheckBox.Checked = False
                msk_mon_balancing_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H8) = &H8) Then
                CheckMPowerReturned.Checked = True
                CheckMPowerReturned.BackColor = Color.PaleGreen
            Else
                CheckMPowerReturned.Checked = False
                CheckMPowerReturned.BackColor = Color.LightCoral
            End If

            If ((Regval And &H4) = &H4) Then
                CheckMPowerFailed.Checked = True
                CheckMPowerFailed.BackColor = Color.PaleGreen
            Else
                CheckMPowerFailed.Checked = False
                CheckMPowerFailed.BackColor = Color.LightCoral
            End If

            If ((Regval And &H2) = &H2) Then
                msk_mon_esr_meas_active_CheckBox.Checked = True
                msk_mon_esr_meas_active_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_esr_meas_active_CheckBox.Checked = False
                msk_mon_esr_meas_active_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H1) = &H1) Then
                msk_mon_cap_meas_active_CheckBox.Checked = True
                msk_mon_cap_meas_active_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_cap_meas_active_CheckBox.Checked = False
                msk_mon_cap_meas_active_CheckBox.BackColor = Color.LightCoral
            End If

            ' The second pair of hex digits is the low byte. A write text shorter than four
            ' characters makes this conversion throw, after the high-byte boxes have already been
            ' set.
            Regval = Convert.ToByte(Mid(MMonWrite.Text, 3, 2), 16)
            If ((Regval And &H80) = &H80) Then
                msk_mon_disable_charger_CheckBox.Checked = True
                msk_mon_disable_charger_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_disable_charger_CheckBox.Checked = False
                msk_mon_disable_charger_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H40) = &H40) Then
                msk_boost_shutdown_CheckBox.Checked = True
                msk_boost_shutdown_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_boost_shutdown_CheckBox.Checked = False
                msk_boost_shutdown_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H20) = &H20) Then
                msk_mon_meas_failed_CheckBox.Checked = True
                msk_mon_meas_failed_CheckBox.BackColor = Color.PaleGreen
            Else
                msk_mon_meas_failed_CheckBox.Checked = False
                msk_mon_meas_failed_CheckBox.BackColor = Color.LightCoral
            End If

            If ((Regval And &H10) = &H10) Then
                CheckMESRDone.Checked = True
                CheckMESRDone.BackColor = Color.PaleGreen
            Else
                CheckMESRDone.Checked = False
                CheckMESRDone.BackColor = Color.LightCoral
            End If

            If ((Regval And &H8) = &H8) Then
                CheckMCAPDone.Checked = True
                CheckMCAPDone.BackColor = Color.PaleGreen
            Else
                CheckMCAPDone.Checked = False
                CheckMCAPDone.BackColor = Color.LightCoral
            End If

            If ((Regval And &H4) = &H4) Then
                CheckMPending.Checked = True
                CheckMPending.BackColor = Color.PaleGreen
            Else
                CheckMPending.Checked = False
                CheckMPending.BackColor = Color.LightCoral
            End If

            If ((Regval And &H2) = &H2) Then
                CheckMScheduled.Checked = True
                CheckMScheduled.BackColor = Color.PaleGreen
            Else
                CheckMScheduled.Checked = False
                CheckMScheduled.BackColor = Color.LightCoral
            End If

            If ((Regval And &H1) = &H1) Then
                CheckMActive.Checked = True
                CheckMActive.BackColor = Color.PaleGreen
            Else
                CheckMActive.Checked = False
                CheckMActive.BackColor = Color.LightCoral
            End If


        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Reports whether the bit belonging to the given checkbox has the same value in the read text
    ''' and in the freshly rebuilt write text. True means that bit is in sync with the device.
    ''' </summary>
    Private Function UpdateM_MonitorReg(ByRef checkbox As CheckBox) As Boolean

        ' The bitmask stays 0 when the checkbox name matches none of the sixteen below, and the
        ' function then returns False.
        Dim bitmask As Integer
        ' The parameterless overload is called first so that MMonWrite already reflects the box
        ' that just changed before it is parsed.
        UpdateM_MonitorReg()

        ' Both fields are parsed as 16-bit hex. This function has no Try block, so empty or
        ' non-hex read text such as a leading "N" or "X" throws to the caller.
        Dim originalBits As Integer = Convert.ToUInt16(MMonRead.Text, 16)
        Dim updatedBits As Integer = Convert.ToUInt16(MMonWrite.Text, 16)

        ' Matching is by control Name, and each mask equals the bit that UpdateM_MonitorReg adds
        ' for the same box.
        If checkbox.Name = msk_mon_reset_CheckBox.Name Then
            bitmask = &H8000
        End If

        If checkbox.Name = msk_mon_cap_precharge_CheckBox.Name Then
            bitmask = &H4000
        End If

        If checkbox.Name = msk_mon_shunting_CheckBox.Name Then
            bitmask = &H2000
        End If

        If checkbox.Name = msk_mon_balancing_CheckBox.Name Then
            bitmask = &H1000
        End If

        If checkbox.Name = CheckMPowerReturned.Name Then
            bitmask = &H800
        End If

        If checkbox.Name = CheckMPowerFailed.Name Then
            bitmask = &H400
        End If

        If checkbox.Name = msk_mon_esr_meas_active_CheckBox.Name Then
            bitmask = &H200
        End If

        If checkbox.Name = msk_mon_cap_meas_active_CheckBox.Name Then
            bitmask = &H100
        End If

        If checkbox.Name = msk_mon_disable_charger_CheckBox.Name Then
            bitmask = &H80
        End If

        If checkbox.Name = msk_boost_shutdown_CheckBox.Name Then
            bitmask = &H40
        End If

        If checkbox.Name = msk_mon_meas_failed_CheckBox.Name Then
            bitmask = &H20
        End If

        If checkbox.Name = CheckMESRDone.Name Then
            bitmask = &H10
        End If

        If checkbox.Name = CheckMCAPDone.Name Then
            bitmask = &H8
        End If

        If checkbox.Name = CheckMPending.Name Then
            bitmask = &H4
        End If

        If checkbox.Name = CheckMScheduled.Name Then
            bitmask = &H2
        End If

        If checkbox.Name = CheckMActive.Name Then
            bitmask = &H1
        End If

        ' Not(read Xor write) has a 1 wherever the two values agree. Example: read "0000", write
        ' "0100" and the cap-measure-active box give a Xor of &H100, the inverse clears &H100, the
        ' And with mask &H100 gives 0, and the result is False because the bit differs.
        UpdateM_MonitorReg = ((Not (originalBits Xor updatedBits) And bitmask) <> &H0)

    End Function
    ''' <summary>
    ''' Rebuilds MMonWrite from the sixteen monitor-mask checkboxes and marks both fields
    ''' PaleGoldenrod when the new write text differs from the read text.
    ''' </summary>
    Private Sub UpdateM_MonitorReg()

        ' Each box adds a distinct power of two, so the sum equals a bitwise Or and can never
        ' carry into another bit. For example, reset plus active gives &H8001.
        Dim Reg_val As Integer = 0

        Try

            If msk_mon_reset_CheckBox.Checked = True Then Reg_val += &H8000
            If msk_mon_cap_precharge_CheckBox.Checked = True Then Reg_val += &H4000
            If msk_mon_shunting_CheckBox.Checked = True Then Reg_val += &H2000
            If msk_mon_balancing_CheckBox.Checked = True Then Reg_val += &H1000
            If CheckMPowerReturned.Checked = True Then Reg_val += &H800
            If CheckMPowerFailed.Checked = True Then Reg_val += &H400
            If msk_mon_esr_meas_active_CheckBox.Checked = True Then Reg_val += &H200
            If msk_mon_cap_meas_active_CheckBox.Checked = True Then Reg_val += &H100
            If msk_mon_disable_charger_CheckBox.Checked = True Then Reg_val += &H80
            If msk_boost_shutdown_CheckBox.Checked = True Then Reg_val += &H40
            If msk_mon_meas_failed_CheckBox.Checked = True Then Reg_val += &H20
            If CheckMESRDone.Checked = True Then Reg_val += &H10
            If CheckMCAPDone.Checked = True Then Reg_val += &H8
            If CheckMPending.Checked = True Then Reg_val += &H4
            If CheckMScheduled.Checked = True Then Reg_val += &H2
            If CheckMActive.Checked = True Then Reg_val += &H1

            ' "X4" always yields four uppercase, zero-padded digits, so &H8001 becomes "8001" and
            ' &H10 becomes "0010".
            Dim Str As String = Reg_val.ToString("X4")
            MMonWrite.Text = Str

            ' The comparison is text against text, so a read value written in a different form,
            ' such as lowercase or without padding, counts as different even if the number is the
            ' same.
            If (MMonWrite.Text <> MMonRead.Text) Then
                MMonWrite.BackColor = Color.PaleGoldenrod
                MMonRead.BackColor = Color.PaleGoldenrod
            Else
                MMonWrite.BackColor = Color.LightGray
                MMonRead.BackColor = Color.LightGray
            End If

        Catch ex As Exception

            Handle_Exception(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Shows the bit value as the checkbox caption, then colors the box by whether UpdateM_AlarmReg
    ''' reports the change as matching (green or coral) or pending (goldenrod). When auto-update is
    ''' enabled, it sends the write at once.
    ''' </summary>
    Private Sub CheckMCAPLo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMCAPLo.CheckedChanged

        If InitDone Then

            Try

                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod().ToString), CStr(False))

                ' The box is taken from sender, so this body does not depend on which control it
                ' is wired to.
                Dim cb As CheckBox = CType(sender, CheckBox)

                ' The caption shows the bit value directly, "1" when checked and "0" when clear.
                If cb.Checked Then
                    cb.Text = "1"
                Else
                    cb.Text = "0"
                End If

                ' A True result gives the settled colors, PaleGreen or LightCoral. A False result
                ' gives PaleGoldenrod, the same color UpdateM_MonitorReg uses when write and read
                ' differ.
                If UpdateM_AlarmReg(cb) Then
                    If cb.Checked Then
                        cb.BackColor = Color.PaleGreen
                    Else
                        cb.BackColor = Color.LightCoral
                    End If
                Else
                    cb.BackColor = Color.PaleGoldenrod
                End If

                ' With CheckUpdateEN checked, each toggle runs the Write/Stop button's click logic
                ' straight away. With it unchecked, the change only waits in the write field.
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New System.EventArgs)
                End If

            Catch ex As Exception

                ' Errors from the register update or the immediate write are passed to
                ' Handle_Exception, and the checkbox keeps whatever caption and color it had
                ' reached.
                Handle_Exception(ex)

            End Try

        End If

    End Sub
    ''' <summary>
    ''' Handles CheckMESRHi with the same steps as the CheckMCAPLo handler: log, caption "1" or "0",
    ''' color from UpdateM_AlarmReg, then an optional immediate write.
    ''' </summary>
    Private Sub CheckMESRHi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMESRHi.CheckedChanged

        If InitDone Then

            Try

                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod().ToString), CStr(False))

                Dim cb As CheckBox = CType(sender, CheckBox)

                If cb.Checked Then
                    cb.Text = "1"
                Else
                    cb.Text = "0"
                End If

                ' The checkbox is passed to UpdateM_AlarmReg, and that result alone decides
                ' between the settled colors and PaleGoldenrod.
                If UpdateM_AlarmReg(cb) Then
                    If cb.Checked Then
                        cb.BackColor = Color.PaleGreen
                    Else
                        cb.BackColor = Color.LightCoral
                    End If
                Else
                    cb.BackColor = Color.PaleGoldenrod
                End If

                ' An immediate write fires only when CheckUpdateEN is checked.
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New System.EventArgs)
                End If

            Catch ex As Exception

                Handle_Exception(ex)

            End Try

        End If

    End Sub
    ''' <summary>
    ''' Handles CheckMDTHot in the same way as the two handlers above. When UpdateMAlarmButtons
    ''' changes this box while InitDone is set, this handler also runs and can trigger a write.
    ''' </summary>
    Private Sub CheckMDTHot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMDTHot.CheckedChanged

        If InitDone Then

            Try

                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod().ToString), CStr(False))

                Dim cb As CheckBox = CType(sender, CheckBox)

                If cb.Checked Then
                    cb.Text = "1"
                Else
                    cb.Text = "0"
                End If

                ' PaleGoldenrod marks the box as differing from the device until a write and a
                ' read bring them back in line.
                If UpdateM_AlarmReg(cb) Then
                    If cb.Checked Then
                        cb.BackColor = Color.PaleGreen
                    Else
                        cb.BackColor = Color.LightCoral
                    End If
                Else
                    cb.BackColor = Color.PaleGoldenrod
                End If

                ' Only when CheckUpdateEN is checked is the Write/Stop action invoked from here.
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New System.EventArgs)
                End If

            Catch ex As Exception

                Handle_Exception(ex)

            End Try

        End If

    End Sub

End Class
