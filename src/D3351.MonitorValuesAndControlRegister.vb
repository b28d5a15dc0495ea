' Decodes hex register readings stored in shared string fields into displayed raw and scaled
' values, and turns a status word into labelled indicators. It also keeps the control-register
' checkboxes and a four-hex-digit write box in step in both directions. Each Set routine first
' checks up to four characters for N, X or end of string before converting, so a failed read shows
' placeholder text instead of throwing. Update_CntlReg builds the register from the checkboxes,
' and UpdateCntlRegButtons does the reverse. UpdateCntlRegButtons raises DecodingCntlReg so the
' CheckCAPStop and CheckGPIEn handlers only relabel and do not rebuild the register or start a
' write.
Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while UpdateCntlRegButtons copies the write box into the checkboxes; the two
    ''' CheckedChanged handlers test it so that decoding does not feed back into Update_CntlReg or
    ''' WriteStopButton_Click.
    ''' </summary>
    Private DecodingCntlReg As Boolean

    ''' <summary>
    ''' Shows MeasVCAP4Read both as raw text and scaled at 0.0001828 per count; for example, a
    ''' converted value of 1000 becomes 0.1828 before MIN_VOLTAGE_FORMAT is applied.
    ''' </summary>
    Private Sub SetVCAP4()

        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim TempStr As String = ""

        Try

            ' Mid returns an empty string past the end of the text, so a reading shorter than four
            ' characters stops here with "" just as it would on an N or X; after a full pass
            ' TempStr holds the fourth character.
            For i = 1 To 4
                TempStr = Mid(MeasVCAP4Read, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            ' Re-tests the character that ended the scan: only a pass through all four without a
            ' marker reaches the conversion. Characters beyond the fourth are never checked.
            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                IntegerVal = ConvertTwosCompliment(MeasVCAP4Read)
                CAP4READ.Text = MeasVCAP4Read
                DoubleVal = IntegerVal * 0.0001828
                MCAP4.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)

            Else
                ' Replacing both boxes on a bad read keeps a value from an earlier poll from
                ' staying on screen as if it were current.
                CAP4READ.Text = NA_TEXT
                MCAP4.Text = EMPTY_TEXT
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same decode as SetVCAP4, with the same 0.0001828 scale, applied to MeasGPIRead.
    ''' </summary>
    Private Sub SetGPI()

        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(MeasGPIRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                IntegerVal = ConvertTwosCompliment(MeasGPIRead)
                GPMonREAD.Text = MeasGPIRead
                DoubleVal = IntegerVal * 0.0001828
                MGPMon.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)
            Else
                GPMonREAD.Text = NA_TEXT
                MGPMon.Text = EMPTY_TEXT
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Scales by VINVOUTLSB, the same factor SetVOUT uses, so a change to that constant moves both
    ''' readings.
    ''' </summary>
    Private Sub SetVIN()

        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(MeasVINRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                IntegerVal = ConvertTwosCompliment(MeasVINRead)
                VINREAD.Text = MeasVINRead
                ' Signed count times the LSB factor; a negative count from ConvertTwosCompliment
                ' gives a negative displayed value.
                DoubleVal = IntegerVal * VINVOUTLSB
                MVIN.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)
            Else
                VINREAD.Text = NA_TEXT
                MVIN.Text = EMPTY_TEXT
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same validation and two's-complement decode, scaled by VCAPLSB.
    ''' </summary>
    Private Sub SetVCAP()

        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(MeasVCAPRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then

                IntegerVal = ConvertTwosCompliment(MeasVCAPRead)
                VCAPREAD.Text = MeasVCAPRead
                DoubleVal = IntegerVal * VCAPLSB
                MVCAP.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)

            Else
                VCAPREAD.Text = NA_TEXT
                MVCAP.Text = EMPTY_TEXT
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Decodes MeasVOUTRead with the VINVOUTLSB factor shared with SetVIN.
    ''' </summary>
    Private Sub SetVOUT()

        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(MeasVOUTRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                IntegerVal = ConvertTwosCompliment(MeasVOUTRead)
                VOUTREAD.Text = MeasVOUTRead
                DoubleVal = IntegerVal * VINVOUTLSB
                MVOUT.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)
            Else
                VOUTREAD.Text = NA_TEXT
                MVOUT.Text = EMPTY_TEXT
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Current is count × 1.955 mA / RSNSI; for example, a count of 1000 with RSNSI of 0.01 gives
    ''' 1.955 / 0.01 = 195.5. IntegerVal is a Double here, unlike the other Set routines.
    ''' </summary>
    Private Sub SetIIN()
        Dim IntegerVal As Double
        Dim DoubleVal As Double
        Dim DoubleVal2 As Double
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(MeasIINRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                IntegerVal = ConvertTwosCompliment(MeasIINRead)
                IINREAD.Text = MeasIINRead
                ' Any exception from converting RSNSI is caught below, and the raw box has already
                ' been updated by then.
                DoubleVal2 = Convert.ToDouble(RSNSI)
                ' A zero or negative sense value shows "/0" instead of dividing, while the raw
                ' reading stays visible.
                If DoubleVal2 > 0 Then
                    DoubleVal = 1.955 / 1000 ' Amps/LSB
                    DoubleVal = (DoubleVal * IntegerVal) / DoubleVal2
                    MIIN.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)
                Else
                    MIIN.Text = "/0"
                End If
            Else
                IINREAD.Text = NA_TEXT
                MIIN.Text = EMPTY_TEXT
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same current formula as SetIIN, but it divides by RSNSC, so the two readings can use
    ''' different sense values.
    ''' </summary>
    Private Sub SetICHRG()

        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim DoubleVal2 As Double
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(MeasICHRGRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                IntegerVal = ConvertTwosCompliment(MeasICHRGRead)
                ICHRGREAD.Text = MeasICHRGRead
                DoubleVal2 = Convert.ToDouble(RSNSC)
                If DoubleVal2 > 0 Then
                    DoubleVal = 1.955 / 1000 ' Amps/LSB
                    DoubleVal = (DoubleVal * IntegerVal) / DoubleVal2
                    MICHRG.Text = Format(DoubleVal, MIN_VOLTAGE_FORMAT)
                Else
                    MICHRG.Text = "/0"
                End If
            Else
                ICHRGREAD.Text = NA_TEXT
                MICHRG.Text = EMPTY_TEXT
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other Set routines, this one reads the hex as an unsigned number and applies a
    ''' slope and an offset: temperature = DieTempLSB × count − DieTempOffset, shown to one decimal
    ''' place.
    ''' </summary>
    Private Sub SetDTemp()
        Dim IntegerVal As Integer
        Dim DoubleVal As Double
        Dim TempStr As String = ""
        Try

            For i = 1 To 4
                TempStr = Mid(MeasDTempRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                TempStr = MeasDTempRead
                DTempREAD.Text = MeasDTempRead
                ' Base-16 Int32 parsing of a four-digit string gives 0 to 65535, so no sign
                ' handling applies to this reading.
                IntegerVal = Convert.ToInt32(MeasDTempRead, 16) 'convert hex txt to int
                DoubleVal = DieTempLSB * IntegerVal ' (deg C/LSB * Bits
                DoubleVal -= DieTempOffset
                MDTemp.Text = Format(DoubleVal, "0.0")
            Else
                DTempREAD.Text = NA_TEXT
                MDTemp.Text = EMPTY_TEXT
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


    'SMBUS MENU ITEM
    Private Sub cmdSMBUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMBUS.Click
        ' WriteBusy stays True for the whole exchange and is cleared outside the Try block, so a
        ' failed send or receive still releases it.
        WriteBusy = True
        Try


            ' Sends a fixed command string to the DC590B link and then reads a reply; the reply is
            ' not examined here.
            DC590B.FTDIsend("sS19Rp")
            DC590B.FTDIreceive(2)
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

        WriteBusy = False
    End Sub


    ''' <summary>
    ''' Builds the register by adding the mask of each ticked box. The masks must be distinct single
    ''' bits, because two masks sharing a bit would carry into a higher bit. For example, masks of 1
    ''' and 4 both ticked give 5, stored as "0005".
    ''' </summary>
    Private Sub Update_CntlReg()

        Dim CntlRegValue As Integer = 0

        Try
            If CheckStartCAPESR.Checked Then
                CntlRegValue += strt_capesr
            End If
            If CheckGPIEn.Checked Then
                CntlRegValue += GPI_en
            End If
            If CheckCAPStop.Checked Then
                CntlRegValue += cap_meas_stop
            End If
            If CheckCAPScale.Checked Then
                CntlRegValue += cap_scale_small
            End If
            If Shunt_Disable_CheckBox.Checked Then
                CntlRegValue += ctl_disable_shunt
            End If
            If Hot_Swap_Disable_CheckBox.Checked Then
                CntlRegValue += ctl_hotswap_disable
            End If
            If Boost_Disable_CheckBox.Checked Then
                CntlRegValue += ctl_force_boost_off
            End If
            If Charger_Disable_CheckBox.Checked Then
                CntlRegValue += ctl_force_charger_off
            End If
            If Force_ITST_CheckBox.Checked Then
                CntlRegValue += ctl_force_itst_on
            End If
            If Measure_Method_CheckBox.Checked Then
                CntlRegValue += ctl_meas_method
            End If
            If Balancer_Disable_CheckBox.Checked Then
                CntlRegValue += ctl_disable_balancer
            End If


            ' The fixed four-digit width matters because UpdateCntlRegButtons and the CheckCAPStop
            ' handler read the box by character position.
            Dim CntlRegString As String = CntlRegValue.ToString("X4")   'forces to be 4 hex digits with leading zeros
            ' Only stores the new value and recolours both boxes; nothing is sent to the device
            ' from this routine.
            CntlRegWrite.BackColor = Color.PaleGoldenrod
            CntlRegWrite.Text = CntlRegString 'store value in boxes.
            CntlRegRead.BackColor = Color.PaleGoldenrod
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Decodes the write box, not a device read, back into checkbox states, colours and captions.
    ''' Bits absent from the value untick their boxes, so the screen always matches the four hex
    ''' digits.
    ''' </summary>
    Private Sub UpdateCntlRegButtons()

        Dim CntlRegValue As UInt16

        Try
            ' A non-hex or empty box throws here, before DecodingCntlReg is raised; the flag is
            ' still cleared after the Try block.
            CntlRegValue = Convert.ToUInt16(Mid$(CntlRegWrite.Text, 1, 4), 16) 'get base 10 value from hex string
            DecodingCntlReg = True
            ' Setting Checked raises CheckedChanged when the value actually changes. Once InitDone
            ' is set, the CheckCAPStop and CheckGPIEn handlers therefore run from inside this
            ' routine, but only update their box text while DecodingCntlReg is set.
            If (CntlRegValue And strt_capesr) = strt_capesr Then
                ' Checked is set before BackColor, so any handler raised by the change runs first.
                ' The handlers return before their own recolouring while decoding, which lets the
                ' colours chosen here stand.
                CheckStartCAPESR.Checked = True
                CheckStartCAPESR.BackColor = Color.PaleGreen
            Else
                CheckStartCAPESR.Checked = False
                CheckStartCAPESR.BackColor = Color.LightCoral
            End If
            ' Setting this box can raise CheckGPIEn_CheckedChanged, which only updates the ON/OFF
            ' caption because DecodingCntlReg is True.
            If (CntlRegValue And GPI_en) = GPI_en Then
                CheckGPIEn.Checked = True
                CheckGPIEn.BackColor = Color.PaleGreen
            Else
                CheckGPIEn.Checked = False
                CheckGPIEn.BackColor = Color.LightCoral
            End If
            ' In this box, set bit means red and clear bit means green, the reverse of the two
            ' boxes above.
            If (CntlRegValue And cap_meas_stop) = cap_meas_stop Then
                CheckCAPStop.Checked = True
                CheckCAPStop.BackColor = Color.LightCoral
                ' A set stop bit clears both measurement-running flags, but a clear bit does not
                ' set them again.
                NewCapMeasRunning = False
                NewESRMeasRunning = False
            Else
                CheckCAPStop.Checked = False
                CheckCAPStop.BackColor = Color.PaleGreen
            End If
            ' The caption names the scale directly: set bit is SMALL, clear bit is LARGE.
            If (CntlRegValue And cap_scale_small) = cap_scale_small Then
                CheckCAPScale.Checked = True
                CheckCAPScale.BackColor = Color.LightCoral
                CheckCAPScale.Text = "SMALL"
            Else
                CheckCAPScale.Checked = False
                CheckCAPScale.BackColor = Color.PaleGreen
                CheckCAPScale.Text = "LARGE"
            End If
            ' The disable bits share one pattern: set shows DISABLED in coral, and clear shows
            ' ENABLED in green.
            If (CntlRegValue And ctl_disable_shunt) = ctl_disable_shunt Then
                Shunt_Disable_CheckBox.Checked = True
                Shunt_Disable_CheckBox.BackColor = Color.LightCoral
                Shunt_Disable_CheckBox.Text = "DISABLED"
            Else
                Shunt_Disable_CheckBox.Checked = False
                Shunt_Disable_CheckBox.BackColor = Color.PaleGreen
                Shunt_Disable_CheckBox.Text = "ENABLED"
            End If
            If (CntlRegValue And ctl_hotswap_disable) = ctl_hotswap_disable Then
                Hot_Swap_Disable_CheckBox.Checked = True
                Hot_Swap_Disable_CheckBox.BackColor = Color.LightCoral
                Hot_Swap_Disable_CheckBox.Text = "DISABLED"
            Else
                Hot_Swap_Disable_CheckBox.Checked = False
                Hot_Swap_Disable_CheckBox.BackColor = Color.PaleGreen
                Hot_Swap_Disable_CheckBox.Text = "ENABLED"
            End If
            If (CntlRegValue And ctl_force_boost_off) = ctl_force_boost_off Then
                Boost_Disable_CheckBox.Checked = True
                Boost_Disable_CheckBox.BackColor = Color.LightCoral
                Boost_Disable_CheckBox.Text = "DISABLED"
            Else
                Boost_Disable_CheckBox.Checked = False
                Boost_Disable_CheckBox.BackColor = Color.PaleGreen
                Boost_Disable_CheckBox.Text = "ENABLED"
            End If

            If (CntlRegValue And ctl_force_charger_off) = ctl_force_charger_off Then
                Charger_Disable_CheckBox.Checked = True
                Charger_Disable_CheckBox.BackColor = Color.LightCoral
                Charger_Disable_CheckBox.Text = "DISABLED"
            Else
                Charger_Disable_CheckBox.Checked = False
                Charger_Disable_CheckBox.BackColor = Color.PaleGreen
                Charger_Disable_CheckBox.Text = "ENABLED"
            End If

            ' A set bit here shows ON in coral, and a clear bit shows NOT ON in green.
            If (CntlRegValue And ctl_force_itst_on) = ctl_force_itst_on Then
                Force_ITST_CheckBox.Checked = True
                Force_ITST_CheckBox.BackColor = Color.LightCoral
                Force_ITST_CheckBox.Text = "ON"
            Else
                Force_ITST_CheckBox.Checked = False
                Force_ITST_CheckBox.BackColor = Color.PaleGreen
                Force_ITST_CheckBox.Text = "NOT ON"
            End If

            ' This bit is the reverse of the disable boxes: set is DEFAULT in green, and clear is
            ' ALTERNATE in coral.
            If (CntlRegValue And ctl_meas_method) = ctl_meas_method Then
                Measure_Method_CheckBox.Checked = True
                Measure_Method_CheckBox.BackColor = Color.PaleGreen
                Measure_Method_CheckBox.Text = "DEFAULT"
            Else
                Measure_Method_CheckBox.Checked = False
                Measure_Method_CheckBox.BackColor = Color.LightCoral
                Measure_Method_CheckBox.Text = "ALTERNATE"
            End If

            If (CntlRegValue And ctl_disable_balancer) = ctl_disable_balancer Then
                Balancer_Disable_CheckBox.Checked = True
                Balancer_Disable_CheckBox.BackColor = Color.LightCoral
                Balancer_Disable_CheckBox.Text = "DISABLED"
            Else
                Balancer_Disable_CheckBox.Checked = False
                Balancer_Disable_CheckBox.BackColor = Color.PaleGreen
                Balancer_Disable_CheckBox.Text = "ENABLED"
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
        ' Cleared outside the Try block, so a parse error cannot leave the handlers stuck in
        ' decode-only mode.
        DecodingCntlReg = False

    End Sub


    ''' <summary>
    ''' Ignores changes before InitDone. It always updates the HI/LO caption, and only a user
    ''' change, not a decode, rebuilds the register and may write it.
    ''' </summary>
    Private Sub CheckCAPStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCAPStop.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), False)
                If CheckCAPStop.Checked = True Then
                    CheckCAPStop.Text = "HI"
                Else
                    CheckCAPStop.Text = "LO"
                End If
                If DecodingCntlReg Then Exit Try
                Update_CntlReg()
                CheckCAPStop.BackColor = Color.PaleGoldenrod
                Dim WriteCntlReg As Byte
                Dim ReadCntlReg As Byte
                ' Characters 3 and 4 of the four-digit box are the low byte, for example "05" from
                ' "0105", so this comparison only works if cap_meas_stop lies in bits 0 to 7.
                WriteCntlReg = Convert.ToByte(Mid(CntlRegWrite.Text, 3, 2), 16)  'get Control Registers
                ' The read box must also hold at least four hex digits, or the conversion throws
                ' and the write is skipped through Handle_Exception.
                ReadCntlReg = Convert.ToByte(Mid(CntlRegRead.Text, 3, 2), 16)
                ' Writes only when the stop bit just built differs from the one last read back, so
                ' re-ticking a box to a state the device already holds sends nothing.
                If (WriteCntlReg And cap_meas_stop) <> (ReadCntlReg And cap_meas_stop) Then
                    Call WriteStopButton_Click(WriteStopButton, New System.EventArgs())    'Simulate button click
                End If

            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Like the CAP stop handler, this one relabels on every change, but after a user change it
    ''' writes only when CheckUpdateEN is ticked; otherwise the new value waits in the write box.
    ''' </summary>
    Private Sub CheckGPIEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGPIEn.CheckedChanged
        If InitDone Then
            Try
                Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), False)
                If CheckGPIEn.Checked = True Then
                    CheckGPIEn.Text = "ON"
                Else
                    CheckGPIEn.Text = "OFF"
                End If
                If DecodingCntlReg Then Exit Try
                Update_CntlReg()
                CheckGPIEn.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked = True Then
                    Call WriteStopButton_Click(WriteStopButton, New System.EventArgs())    'Simulate button click
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Splits SysStatusRead into two bytes: characters 1–2 give bits 3, 1 and 0, and characters 3–4
    ''' give bits 7, 5, 4, 3, 2, 1 and 0. For example, "0981" gives 0x09, which means Vin good and
    ''' buck enabled, and 0x81, which means boost enabled and Buck (1).
    ''' </summary>
    Private Sub SetChrgStatus()
        Dim ChrgStatusReadbyte As Byte
        Dim TempStr As String = ""

        Try

            For i = 1 To 4
                TempStr = Mid(SysStatusRead, i, 1)
                If TempStr = "N" Or TempStr = "" Or TempStr = "X" Then
                    Exit For
                End If
            Next

            If TempStr <> "N" And TempStr <> "" And TempStr <> "X" Then
                ChrgStatRead.Text = SysStatusRead
                TempStr = Mid(SysStatusRead, 1, 2)
                ' Characters 1–2 are the high byte of the four-digit word, so bit 3 here is bit 11
                ' of the whole register.
                ChrgStatusReadbyte = Convert.ToByte(TempStr, 16)    'use upper and lower bytes
                If (ChrgStatusReadbyte And &H8) = &H8 Then                      'bit 3
                    chrg_status_vingd_Label.Text = "Vin Good (1)"
                    chrg_status_vingd_Label.BackColor = Color.PaleGreen
                Else
                    chrg_status_vingd_Label.Text = "Vin Not Good (0)"
                    chrg_status_vingd_Label.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H2) = &H2 Then                      'bit 1
                    chrg_status_chrg_ci_Label.Text = "CI Mode (1)"
                    chrg_status_chrg_ci_Label.BackColor = Color.PaleGreen
                Else
                    chrg_status_chrg_ci_Label.Text = "CI Mode (0)"
                    chrg_status_chrg_ci_Label.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H1) = &H1 Then                      'bit 0
                    chrg_status_buck_en_Label.Text = "Buck Enabled (1)"
                    chrg_status_buck_en_Label.BackColor = Color.PaleGreen
                Else
                    chrg_status_buck_en_Label.Text = "Buck Disabled (0)"
                    chrg_status_buck_en_Label.BackColor = Color.LightGray
                End If
                TempStr = Mid(SysStatusRead, 3, 2)
                ' Bits in the low byte that mark a limit or fault condition (input limit, UVLO,
                ' CV) show coral when set, while the others show green.
                ChrgStatusReadbyte = Convert.ToByte(TempStr, 16)    'use upper and lower bytes
                If (ChrgStatusReadbyte And &H80) = &H80 Then            'bit 7
                    chrg_status_boost_en_Label.Text = "Boost Enabled (1)"
                    chrg_status_boost_en_Label.BackColor = Color.PaleGreen
                Else
                    chrg_status_boost_en_Label.Text = "Boost Disabled (0)"
                    chrg_status_boost_en_Label.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H20) = &H20 Then            'bit 5
                    LabelCAPPG.Text = "CAP PGood (1)"
                    LabelCAPPG.BackColor = Color.PaleGreen
                Else
                    LabelCAPPG.Text = "CAP PGood (0)"
                    LabelCAPPG.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H10) = &H10 Then            'bit 4
                    LabelInputIlim.Text = "Input CL (1)"
                    LabelInputIlim.BackColor = Color.LightCoral
                Else
                    LabelInputIlim.Text = "Input CL (0)"
                    LabelInputIlim.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H8) = &H8 Then              ' bit3
                    LabelUVLO.Text = "UVLO (1)"
                    LabelUVLO.BackColor = Color.LightCoral
                Else
                    LabelUVLO.Text = "UVLO (0)"
                    LabelUVLO.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H4) = &H4 Then              'bit 2
                    LabelCV.Text = "CV Mode (1)"
                    LabelCV.BackColor = Color.LightCoral
                Else
                    LabelCV.Text = "CV Mode (0)"
                    LabelCV.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H2) = &H2 Then              ' bit 1
                    LabelBoostOn.Text = "Boost (1)"
                    LabelBoostOn.BackColor = Color.PaleGreen
                Else
                    LabelBoostOn.Text = "Boost (0)"
                    LabelBoostOn.BackColor = Color.LightGray
                End If
                If (ChrgStatusReadbyte And &H1) = &H1 Then             ' bit 0
                    LabelBuckOn.Text = "Buck (1)"
                    LabelBuckOn.BackColor = Color.PaleGreen
                Else
                    LabelBuckOn.Text = "Buck (0)"
                    LabelBuckOn.BackColor = Color.LightGray
                End If
            Else
                ' On a bad read only the raw box changes, and every indicator label keeps the
                ' state from the last good read.
                ChrgStatRead.Text = NA_TEXT
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

End Class
