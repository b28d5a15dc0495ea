' Turns capacitance, ESR and cell voltage readings for the D3351 form from hex strings into scaled
' text-box values, and handles the check box that restarts a measurement. Each Set routine first
' scans the first four characters of its raw string. It treats N, X or a short string as not
' available and blanks or marks its outputs. SetVCAP1 to SetVCAP3 fill MCAP1 and its siblings, and
' CheckStartCAPESR copies those voltages into the StartCAPnMeas fields. SetMeasCap later needs
' both those snapshots and the cell count that SetNumCaps puts in NumCap. The other helpers reset
' alarm colors, poll the alert bit and open a web search.
Imports System.Threading
Imports LTC3351

Partial Public Class D3351
    Inherits Form

#Region "Subroutines"

#Region "Form Helper Programs"

    ''' <summary>
    ''' Changes each unchecked alarm checkbox from PaleGreen to LightCoral. Checked boxes and boxes
    ''' of any other color are left alone.
    ''' </summary>
    Private Sub ResetCAlarmColors()
        Try
            If Not CheckCCAPLo.Checked Then
                If CheckCCAPLo.BackColor = Color.PaleGreen Then CheckCCAPLo.BackColor = Color.LightCoral
            End If
            If Not CheckCESRHi.Checked Then
                If CheckCESRHi.BackColor = Color.PaleGreen Then CheckCESRHi.BackColor = Color.LightCoral
            End If
            If Not CheckCDTHot.Checked Then
                If CheckCDTHot.BackColor = Color.PaleGreen Then CheckCDTHot.BackColor = Color.LightCoral
            End If
            If Not CheckCDTCold.Checked Then
                If CheckCDTCold.BackColor = Color.PaleGreen Then CheckCDTCold.BackColor = Color.LightCoral
            End If
            If Not CheckCICUC.Checked Then
                If CheckCICUC.BackColor = Color.PaleGreen Then CheckCICUC.BackColor = Color.LightCoral
            End If
            If Not CheckCIINOC.Checked Then
                If CheckCIINOC.BackColor = Color.PaleGreen Then CheckCIINOC.BackColor = Color.LightCoral
            End If
            If Not CheckCVOUTOV.Checked Then
                If CheckCVOUTOV.BackColor = Color.PaleGreen Then CheckCVOUTOV.BackColor = Color.LightCoral
            End If
            If Not CheckCVOUTUV.Checked Then
                If CheckCVOUTUV.BackColor = Color.PaleGreen Then CheckCVOUTUV.BackColor = Color.LightCoral
            End If
            If Not CheckCVCAPOV.Checked Then
                If CheckCVCAPOV.BackColor = Color.PaleGreen Then CheckCVCAPOV.BackColor = Color.LightCoral
            End If
            If Not CheckCVCAPUV.Checked Then
                If CheckCVCAPUV.BackColor = Color.PaleGreen Then CheckCVCAPUV.BackColor = Color.LightCoral
            End If
            If Not CheckCVINOV.Checked Then
                If CheckCVINOV.BackColor = Color.PaleGreen Then CheckCVINOV.BackColor = Color.LightCoral
            End If
            If Not CheckCVINUV.Checked Then
                If CheckCVINUV.BackColor = Color.PaleGreen Then CheckCVINUV.BackColor = Color.LightCoral
            End If
            If Not CheckCGPMonOV.Checked Then
                If CheckCGPMonOV.BackColor = Color.PaleGreen Then CheckCGPMonOV.BackColor = Color.LightCoral
            End If
            If Not CheckCGPMonUV.Checked Then
                If CheckCGPMonUV.BackColor = Color.PaleGreen Then CheckCGPMonUV.BackColor = Color.LightCoral
            End If
            If Not CheckCCapOV.Checked Then
                If CheckCCapOV.BackColor = Color.PaleGreen Then CheckCCapOV.BackColor = Color.LightCoral
            End If
            If Not CheckCCAPUV.Checked Then
                If CheckCCAPUV.BackColor = Color.PaleGreen Then CheckCCAPUV.BackColor = Color.LightCoral
            End If

            ' If any check above throws, this assignment is skipped and ClearCAlarmColors stays
            ' set.
            ClearCAlarmColors = False

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a search page for the part in the default browser through ShellExecuteA, with the open
    ''' verb and a normal window.
    ''' </summary>
    Private Sub cmdQSView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQSView.Click
        Try
            Dim hwnd As Integer = 0
            Dim lpVerb As String = "open"
            Dim lpFile As String = "http://www.chipvendor.example/search/searchResults.do?siteSearch=Search&siteCriteria=LTC3351"
            Dim lpParameters As String = CStr(0)
            Dim lpDirectory As String = CStr(0)
            Dim nShowCmd As Integer = 1 ' SW_SHOWNORMAL

            Dim I As Integer = ShellExecuteA(hwnd, lpVerb, lpFile, lpParameters, lpDirectory, nShowCmd)
            ' ShellExecute returns a value above 32 on success, so 32 or less means the launch
            ' failed and the user gets a message box.
            If (I <= 32) Then
                MsgBox("Error accessing Chip Vendor Website")
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Polls the alert state over the DC590B link. LabelAlarm turns salmon when bit 3 of the first
    ''' returned byte is set and green otherwise. With the Linduino flag set, no query is sent and
    ''' the label turns gray.
    ''' </summary>
    Private Sub ReadSMBAlert()
        Try
            'Get Alarm Reg and display if the SMBAlert is detected
            If Not Linduino Then
                ' The query is sent between MX and MI. If the hex parse below throws, MI is
                ' skipped and the exception goes to Handle_Exception.
                DC590B.FTDIsend("MX")
                DC590B.FTDIsend("sSC1Rp")
                DC590B.FTDIreceive(2) 'just need first two chars from received string
                ' Example: a reply starting with "0A" parses to 10, and 10 And 8 is 8, so the
                ' alert text is shown. "07" gives 0 and the no-alert text.
                Dim D As Byte = Convert.ToByte(Strings.Left(DC590B.strReadBuffer, 2), 16) 'convert 1st byte from hex to byte.
                DC590B.FTDIsend("MI")
                'update LabelAlarm if bit indicates an Alarm.
                If (D And 8) Then
                    LabelAlarm.Text = "SMBALERT Detected"
                    LabelAlarm.BackColor = Color.Salmon
                Else
                    LabelAlarm.Text = "No SMBALERT Detected"
                    LabelAlarm.BackColor = Color.LightGreen
                End If
            Else
                LabelAlarm.Text = "Unavailable w/ Linduino"
                LabelAlarm.BackColor = Color.LightGray
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Derives the cell count from the low two bits of the byte in characters 3 and 4 of
    ''' NumCapsRead, so a shown count is always 1 to 4.
    ''' </summary>
    Private Sub SetNumCaps()
        Try
            Dim numcapstr As String = ""
            Dim numcaps As Byte

            ' Stops at the first of the first four characters that is N, X or empty. Mid returns
            ' an empty string past the end, so a string shorter than four characters also counts
            ' as not available.
            For i As Integer = 1 To 4
                numcapstr = Mid(NumCapsRead, i, 1)
                If (numcapstr = "N") Or (numcapstr = "") Or (numcapstr = "X") Then
                    'already set to a not available state
                    Exit For
                End If
            Next

            If Not numcapstr = "N" And Not numcapstr = "" And Not numcapstr = "X" Then
                ' For "0007", the hex 07 gives 7, And 3 keeps 3, and adding one shows 4. "0002"
                ' shows 3.
                numcapstr = Mid(NumCapsRead, 3, 2)
                numcaps = Convert.ToByte(numcapstr, 16)
                numcaps = numcaps And 3
                numcaps += 1
                NumCap.Text = numcaps
            Else
                NumCap.Text = NA_TEXT
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

#End Region

#Region "Read Write Operations"

    ''' <summary>
    ''' Snapshots the current cell voltages as the start point of a new capacitance and ESR
    ''' measurement. It then writes the control register, blanks the old results and reads
    ''' everything back.
    ''' </summary>
    Private Sub CheckStartCAPESR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckStartCAPESR.CheckedChanged
        ' Events raised while the form is still initializing are ignored.
        If (Not InitDone) Then Exit Sub

        Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(Reflection.MethodBase.GetCurrentMethod.ToString), False)

        ' WriteBusy stays raised for the whole write and read-back. It is lowered at the end even
        ' after an exception, because the catch does not leave the method.
        WriteBusy = True
        Dim ex As Exception

        Try

            If Not (Mid(MCAP1.Text, 1, 1) = "N") And Not (Mid(MCAP1.Text, 1, 1) = "") And Not (Mid(MCAP1.Text, 1, 1) = "X") And Not (MCAP1.Text = EMPTY_TEXT) Then
                If CheckStartCAPESR.Checked Then
                    StartCAP1Meas = Convert.ToDouble(MCAP1.Text)
                    StartCAP2Meas = Convert.ToDouble(MCAP2.Text)
                    StartCAP3Meas = Convert.ToDouble(MCAP3.Text)
                    StartCAP4Meas = Convert.ToDouble(MCAP4.Text)
                    NewCapMeasRunning = True
                    NewESRMeasRunning = True
                End If
            Else
                ' Zero start values make SetMeasCap show not available, because it requires
                ' StartCAP1Meas to be nonzero.
                StartCAP1Meas = 0
                StartCAP2Meas = 0
                StartCAP3Meas = 0
                StartCAP4Meas = 0
            End If

            'clear cap and esr fields in case they are invalid
            Update_CntlReg()
            ' Update_CntlReg runs first so that CntlRegWrite holds the updated value when it is
            ' written.
            WriteRegisterTextBox(LTC3351_CTL_REG, CntlRegWrite)
            clear_cap_esr()


            ' The half-second pause sits between the register write and the read-back.
            Thread.Sleep(500)

            'issue read selected to get a current status which should slow down re-starting the measurement process
            ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs)
            ' Copying the read value into the write box makes the next write start from the value
            ' just read rather than from edited text.
            CntlRegWrite.Text = CntlRegRead.Text

            If Not (Mid(CntlRegRead.Text, 1, 1) = "N") And Not (Mid(CntlRegRead.Text, 1, 1) = "") And Not (Mid(CntlRegRead.Text, 1, 1) = "X") Then
                UpdateCntlRegButtons()
            End If

            CntlRegWrite.BackColor = Color.LightGray
            CntlRegRead.BackColor = Color.LightGray

        Catch ex
            Handle_Exception(ex)
        End Try

        WriteBusy = False
        ' Unchecking raises CheckedChanged again, so the handler runs a second time with Checked
        ' false. That pass keeps the snapshot when MCAP1 is valid but repeats the register write,
        ' clear and read-back.
        CheckStartCAPESR.Checked = False
    End Sub

    ''' <summary>
    ''' Computes the total stack capacitance from the sample count in MeasCapRead. It uses either
    ''' the divider resistors on cell 1 or the sum of the start voltages, then splits the total per
    ''' cell by the cell voltage readings.
    ''' </summary>
    Private Sub SetMeasCap()
        Try

            Dim ZCAP As Double
            Dim temp_d As Double
            Dim RZCAP As Double
            Dim IZCAP As Double
            Dim DZCAP As Double
            Dim EZCAP As Double
            Dim ZI As Double
            Dim ZCAPTot As Double
            Dim NumSamples As Integer
            Dim T As Double
            Dim temp_str As String = ""

            Dim Index As Integer
            ' This is the same four-character scan as in SetNumCaps.
            For Index = 1 To 4
                temp_str = Mid(MeasCapRead, Index, 1)
                If (temp_str = "N") Or (temp_str = "") Or (temp_str = "X") Then
                    'already set to a not available state
                    Exit For
                End If
            Next

            ' Besides the character scan, a zero StartCAP1Meas means no start snapshot exists, so
            ' the totals are shown as not available.
            If Not (temp_str = "N") And Not (temp_str = "") And Not (temp_str = "X") And Not (StartCAP1Meas = 0) Then

                temp_str = MeasCapRead

                Dim ri As Double = 0
                Dim g_bal As Double = 0
                Dim rsns As Double = 0
                Dim r_prime As Double
                Dim r_parallel As Double

                If (RloCAP1 > 0 And RupCAP1 > 0) Then
                    ' With dividers, ZI scales the cell 1 start voltage by (RloCAP1 + RupCAP1) /
                    ' RloCAP1. For RloCAP1 100, RupCAP1 300 and a start of 2.5, ZI is 10 and
                    ' r_prime is 0.4.
                    ZI = StartCAP1Meas * (RloCAP1 + RupCAP1) / RloCAP1
                    ' ri, rsns and g_bal are reciprocals of the two divider sums times 1000 and of
                    ' RBal. r_parallel is the reciprocal of their sum, further combined in
                    ' parallel with REXT when REXT is positive.
                    ri = 1 / ((RloCAP1 + RupCAP1) * 1000)
                    rsns = 1 / ((RloVCAP + RupVCAP) * 1000)
                    r_prime = (RloCAP1 + RupCAP1) * 0.1 / RloCAP1
                    If RBal > 0 Then
                        g_bal = 1 / RBal
                        r_parallel = 1 / (ri + rsns + g_bal)
                    Else
                        r_parallel = 1 / (ri + rsns)
                    End If
                    If REXT > 0 Then r_parallel = 1 / (1 / r_parallel + 1 / REXT)
                ElseIf CInt(NumCap.Text) = 1 Then
                    ZI = StartCAP1Meas
                    r_prime = 0.1
                ElseIf CInt(NumCap.Text) = 2 Then
                    ZI = StartCAP1Meas + StartCAP2Meas
                    r_prime = 0.1
                ElseIf CInt(NumCap.Text) = 3 Then
                    ZI = StartCAP1Meas + StartCAP2Meas + StartCAP3Meas
                    r_prime = 0.1
                ElseIf CInt(NumCap.Text) = 4 Then
                    ZI = StartCAP1Meas + StartCAP2Meas + StartCAP3Meas + StartCAP4Meas
                    r_prime = 0.1
                Else
                    ' A cell count outside 1 to 4 leaves the method here, so neither the total nor
                    ' the per-cell boxes are updated.
                    ZI = 0
                    r_prime = 0
                    Exit Sub
                End If
                ' At or below the threshold the current terms are zero. With ZI 10 and r_prime 0.4
                ' the threshold is 1.8, so the terms are summed.
                If ZI > (r_prime * 2) + 1 Then


                    If RloCAP1 > 0 And RupCAP1 > 0 Then
                        IZCAP = (ZI - r_prime) / (RloVCAP + RupVCAP)
                        RZCAP = (ZI - r_prime) / (RloCAP1 + RupCAP1)
                    Else
                        RZCAP = 0
                    End If
                    If RBal > 0 Then
                        DZCAP = (ZI - r_prime) * 1000 / RBal
                    Else
                        DZCAP = 0
                    End If
                    If REXT > 0 Then
                        EZCAP = (ZI - r_prime) * 1000 / REXT
                    Else
                        EZCAP = 0
                    End If
                    ZCAPTot = IZCAP + RZCAP + DZCAP + EZCAP
                Else
                    ZCAPTot = 0
                End If
                ' The RITST term is added even when ZI is below the threshold.
                If RITST > 0 Then
                    ZCAPTot = ZCAPTot + (1197 / RITST)
                End If

                CAPRead.Text = MeasCapRead
                ' MeasCapRead is parsed as a plain hex count, while the cell voltages go through
                ' ConvertTwosCompliment.
                NumSamples = Convert.ToInt32(MeasCapRead, 16)
                T = Convert.ToDouble(RT)
                If RloCAP1 > 0 And RupCAP1 > 0 And ZI > ((r_prime * 2) + 1) Then
                    ' For the 100 and 300 example with ZI 10, 0.2 / 10 × 4 is 0.08 and temp_d is
                    ' -ln(0.92), about 0.083. This formula is used only when dividers exist and ZI
                    ' clears the same threshold.
                    temp_d = -Math.Log(1 - 0.2 / ZI * (1 + RupCAP1 / RloCAP1))
                    ZCAP = NumSamples * ZSCAPLSB * T * 1000 / (temp_d * r_parallel)
                Else
                    ' Without that path the summed terms are used instead. If ZCAPTot is zero,
                    ' ZCAP keeps its default of 0.
                    If ZCAPTot > 0 Then ZCAP = NumSamples * ZSCAPLSB * T * ZCAPTot / 0.2
                End If
                ' A LightCoral CheckCAPScale selects scaled mode, which multiplies by 10 and
                ' switches the units label before formatting.
                If CheckCAPScale.BackColor = Color.LightCoral Then
                    Set_Cap_Units(True)
                    ZCAP = ZCAP * 10
                    If ZCAP >= 1000 Then
                        MCAP.Text = Format(ZCAP, "0")
                    Else
                        MCAP.Text = Format(ZCAP, "0.0")
                    End If
                Else
                    Set_Cap_Units(False)
                    If ZCAP >= 10 Then
                        MCAP.Text = Format(ZCAP, "0.00")
                    Else
                        MCAP.Text = Format(ZCAP, MIN_VOLTAGE_FORMAT)
                    End If
                End If
            Else
                CAPRead.Text = NA_TEXT
                MCAP.Text = EMPTY_TEXT
            End If

            ' cap_m0 holds the total including the factor of 10 in scaled mode, and it is 0 when
            ' the total was not available.
            Dim cap_m0 As Double = ZCAP
            Dim num_caps_int As Integer = CInt(NumCap.Text)
            Dim cell_m0_array() As String = {CAP_M0_VC1, CAP_M0_VC2, CAP_M0_VC3, CAP_M0_VC4}

            For i As Integer = 0 To 3
                SetDetail(cap_m0_hex_textbox_array(i), cap_m0_textbox_array(i), num_caps_int >= i + 1, cell_m0_array(i), 0.0001828, "0.0000")
            Next

            ' Sums the signed raw voltages of the present cells only, so absent cells do not enter
            ' the ratio.
            Dim total_cells As Integer = 0
            For i As Integer = 0 To num_caps_int - 1
                total_cells += ConvertTwosCompliment(cell_m0_array(i))
            Next

            For i As Integer = 0 To 3
                If num_caps_int >= i + 1 Then
                    ' Each cell gets the total times the summed voltage over its own voltage. For
                    ' a total of 10 with raw cells 1000, 1000 and 2000, the sum is 4000 and the
                    ' cells show 40, 40 and 20.
                    ZCAP = cap_m0 * total_cells / ConvertTwosCompliment(cell_m0_array(i))
                    If CheckCAPScale.BackColor = Color.LightCoral Then
                        If ZCAP >= 1000 Then
                            cap_textbox_array(i).Text = Format(ZCAP, "0")
                        Else
                            cap_textbox_array(i).Text = Format(ZCAP, "0.0")
                        End If
                    Else
                        If ZCAP >= 10 Then
                            cap_textbox_array(i).Text = Format(ZCAP, "0.00")
                        Else
                            cap_textbox_array(i).Text = Format(ZCAP, MIN_VOLTAGE_FORMAT)
                        End If
                    End If
                Else
                    cap_textbox_array(i).Text = EMPTY_TEXT
                End If
            Next

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stack ESR from the sample count in MeasESRRead. It then shows per-cell raw
    ''' voltages and currents, and a per-cell ESR from calc_cell_esr.
    ''' </summary>
    Private Sub SetMeasESR()
        Try
            Dim ESRVal As Double
            Dim RSNSRatio As Double
            Dim NumSamples As Integer
            Dim RSNS As Double

            Dim temp_str As String = ""
            Dim Index As Integer
            Dim next_esr_i As Double
            For Index = 1 To 4
                temp_str = Mid(MeasESRRead, Index, 1)
                If (temp_str = "N") Or (temp_str = "") Or (temp_str = "X") Then
                    'already set to a not available state
                    Exit For
                End If
            Next

            If Not (temp_str = "N") And Not (temp_str = "") And Not (temp_str = "X") Then

                temp_str = MeasESRRead
                ESRRead.Text = MeasESRRead
                ' The result is divided by RloCAP1 / (RloCAP1 + RupCAP1). With 100 and 300 the
                ' ratio is 0.25, so the value is multiplied by 4; without dividers it is
                ' unchanged.
                If (RloCAP1 > 0 And RupCAP1 > 0) Then
                    RSNSRatio = (RloCAP1 / (RloCAP1 + RupCAP1))
                Else
                    RSNSRatio = 1
                End If
                NumSamples = Convert.ToInt32(MeasESRRead, 16)
                RSNS = Convert.ToDouble(RSNSC)
                ' Example: a count of 200 with RSNSC 2 gives 400 / ESRDivider before the ratio
                ' correction.
                ESRVal = (NumSamples * RSNS) / ESRDivider
                ESRVal = ESRVal / RSNSRatio
                MESR.Text = Format(ESRVal, "0.0")
            Else
                ESRRead.Text = NA_TEXT
                MESR.Text = EMPTY_TEXT
            End If

            Dim num_caps_int As Integer = CInt(NumCap.Text)
            Dim cell_m0_array() As String = {ESR_M0_VC1, ESR_M0_VC2, ESR_M0_VC3, ESR_M0_VC4}
            Dim cell_m1_array() As String = {ESR_M1_VC1, ESR_M1_VC2, ESR_M1_VC3, ESR_M1_VC4}
            Dim cell_m2_array() As String = {ESR_M2_VC1, ESR_M2_VC2, ESR_M2_VC3, ESR_M2_VC4}
            Dim cell_m3_array() As String = {ESR_M3_VC1, ESR_M3_VC2, ESR_M3_VC3, ESR_M3_VC4}

            next_esr_i = 0
            ' next_esr_i stays 0 when RSNSC is zero. It is the scale for the three measured
            ' current readings below.
            If Not RSNSC = 0 Then next_esr_i = 0.0019549999999999997 / Convert.ToDouble(RSNSC)

            ' NEXT_ESR_I is scaled by ESR_I_OVERRIDE_SCALE divided by RSNSC / 1000, unlike the
            ' measured currents, which use next_esr_i.
            SetDetail(next_esr_i_hex_TextBox, next_esr_i_TextBox, num_caps_int >= 1, Me.NEXT_ESR_I, (ESR_I_OVERRIDE_SCALE / (RSNSC / 1000)), "0.0000")

            For i As Integer = 0 To 3
                ' All four voltage samples of each cell share the 0.0001828 scale that SetVCAP1
                ' uses for cell voltages.
                SetDetail(esr_m0_hex_textbox_array(i), esr_m0_textbox_array(i), num_caps_int >= i + 1, cell_m0_array(i), 0.0001828, "0.0000")
                SetDetail(esr_m1_hex_textbox_array(i), esr_m1_textbox_array(i), num_caps_int >= i + 1, cell_m1_array(i), 0.0001828, "0.0000")
                SetDetail(esr_m2_hex_textbox_array(i), esr_m2_textbox_array(i), num_caps_int >= i + 1, cell_m2_array(i), 0.0001828, "0.0000")
                SetDetail(esr_m3_hex_textbox_array(i), esr_m3_textbox_array(i), num_caps_int >= i + 1, cell_m3_array(i), 0.0001828, "0.0000")
            Next

            SetDetail(esr_m1_i_hex_TextBox, esr_m1_i_TextBox, num_caps_int >= 1, ESR_M1_I, next_esr_i, "0.0000")
            SetDetail(esr_m2_i_hex_TextBox, esr_m2_i_TextBox, num_caps_int >= 1, ESR_M2_I, next_esr_i, "0.0000")
            SetDetail(esr_m3_i_hex_TextBox, esr_m3_i_TextBox, num_caps_int >= 1, ESR_M3_I, next_esr_i, "0.0000")

            ' The per-cell ESR is always computed but written only for cells up to the count; the
            ' others get EMPTY_TEXT.
            For i As Integer = 0 To 3
                Dim esr As Double = calc_cell_esr(i + 1, num_caps_int, ConvertTwosCompliment(ESR_M1_I), ConvertTwosCompliment(ESR_M2_I), ConvertTwosCompliment(ESR_M3_I), _
                                                  ConvertTwosCompliment(cell_m1_array(i)), ConvertTwosCompliment(cell_m2_array(i)), ConvertTwosCompliment(cell_m3_array(i)), RSNSC)
                If num_caps_int >= i + 1 Then
                    esr_textbox_array(i).Text = esr.ToString(MIN_VOLTAGE_FORMAT)
                Else
                    esr_textbox_array(i).Text = EMPTY_TEXT
                End If
            Next

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Returns a per-cell ESR from three current samples and three voltage samples of one cell,
    ''' scaled by rsns over ESRDivider. It returns 0 when the current difference is zero or a step
    ''' throws.
    ''' </summary>
    Private Function calc_cell_esr(ByVal cell As Integer, ByVal num_caps As Integer, ByVal m1_i As Integer, ByVal m2_i As Integer, ByVal m3_i As Integer, ByVal m1_v As Integer, ByVal m2_v As Integer, ByVal m3_v As Integer, ByVal rsns As Double) As Double
        Try

            ' These equations are based on equations in the LTC3351 Datasheet without adjusting out the rsns component.  If the
            ' LTC3351 Datasheet is revised with these equations, please update based on the datasheet.

            'If the command is run before the conversion is complete, do not run the calculations.
            Dim cell_index As Integer = cell - 1

            'Determine if there is a positive load step
            Dim load_delta_v As Integer = (m2_v - m1_v)
            ' A fall in voltage between samples 1 and 2 is clamped to zero, so only a rise adds
            ' compensation.
            Dim l_delta_v_c As Integer = Math.Max(0, load_delta_v) 'calculate the load delta v compensation term
            ' Example with four cells and a rise of 60: cell 1 takes 60 × 5 \ 6, which is 50, and
            ' cell 4 takes 60 × 2 \ 6, which is 20. Integer division truncates.
            Dim l_delta_v_s As Integer = l_delta_v_c * (num_caps - cell_index + 1) \ (num_caps + 2) 'scale the delta adjustment as appropriate based on the # caps and cell position
            Dim cell_v As Integer = (m2_v + l_delta_v_s) - m3_v
            ' This is m1_i + m2_i - 2*m3_i. When the result is 0 the function
            ' returns 0 instead of dividing.
            Dim cell_i As Integer = (m1_i) + (m2_i) - (2 * m3_i)
            If cell_i = 0 Then Return 0

            ' This is integer arithmetic: cell_v 100 and cell_i 400 give 1184000 \ 400, which is
            ' 2960. A cell_v above about 181,000 overflows Integer, the exception goes to
            ' Handle_Exception, and 0 is returned.
            Dim cell_esr As Integer = 11840 * cell_v \ cell_i
            ' The integer result is multiplied by rsns and divided by ESRDivider to give the
            ' displayed value.
            Dim cell_esr_s As Double = (CDbl(rsns) * cell_esr / ESRDivider)


            Return cell_esr_s
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
        Return 0
    End Function


    ''' <summary>
    ''' Blanks every total, hex and scaled field that SetMeasCap and SetMeasESR fill, so old values
    ''' are not shown while a new measurement starts. CheckStartCAPESR calls it right after the
    ''' control register write.
    ''' </summary>
    Private Sub clear_cap_esr()

        Try

            MCAP.Text = EMPTY_TEXT
            CAPRead.Text = EMPTY_TEXT
            MESR.Text = EMPTY_TEXT
            ESRRead.Text = EMPTY_TEXT

            next_esr_i_TextBox.Text = EMPTY_TEXT
            next_esr_i_hex_TextBox.Text = EMPTY_TEXT

            For i As Integer = 0 To 3
                cap_m0_hex_textbox_array(i).Text = EMPTY_TEXT
                cap_textbox_array(i).Text = EMPTY_TEXT
                esr_m0_hex_textbox_array(i).Text = EMPTY_TEXT
                esr_m0_textbox_array(i).Text = EMPTY_TEXT
                esr_m1_hex_textbox_array(i).Text = EMPTY_TEXT
                esr_m1_textbox_array(i).Text = EMPTY_TEXT
                esr_m2_hex_textbox_array(i).Text = EMPTY_TEXT
                esr_m2_textbox_array(i).Text = EMPTY_TEXT
                esr_m3_hex_textbox_array(i).Text = EMPTY_TEXT
                esr_m3_textbox_array(i).Text = EMPTY_TEXT
                esr_textbox_array(i).Text = EMPTY_TEXT
            Next

            esr_m1_i_hex_TextBox.Text = EMPTY_TEXT
            esr_m1_i_TextBox.Text = EMPTY_TEXT
            esr_m2_i_hex_TextBox.Text = EMPTY_TEXT
            esr_m2_i_TextBox.Text = EMPTY_TEXT
            esr_m3_i_hex_TextBox.Text = EMPTY_TEXT
            esr_m3_i_TextBox.Text = EMPTY_TEXT


        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Converts MeasVCAP1Read with ConvertTwosCompliment and multiplies by 0.0001828, so a raw 8192
    ''' shows about 1.4975. The MCAP1 text is what CheckStartCAPESR later reads as the cell 1 start
    ''' voltage and validity gate.
    ''' </summary>
    Private Sub SetVCAP1()
        Dim MVCAP1ival As Integer
        Dim MCAP1val As Double
        Dim temp_str As String = ""

        Try

            Dim Index As Integer
            For Index = 1 To 4
                temp_str = Mid(MeasVCAP1Read, Index, 1)
                If (temp_str = "N") Or (temp_str = "") Or (temp_str = "X") Then
                    'already set to a not available state
                    Exit For
                End If
            Next

            If Not (temp_str = "N") And Not (temp_str = "") And Not (temp_str = "X") Then

                MVCAP1ival = ConvertTwosCompliment(MeasVCAP1Read)
                CAP1READ.Text = MeasVCAP1Read
                MCAP1val = MVCAP1ival * 0.0001828
                MCAP1.Text = Format(MCAP1val, MIN_VOLTAGE_FORMAT)
            Else
                CAP1READ.Text = NA_TEXT
                MCAP1.Text = EMPTY_TEXT
            End If


        Catch ex As Exception
            Handle_Exception(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Uses the same conversion as SetVCAP1, for cell 2. Its MCAP2 text also feeds the start
    ''' snapshot.
    ''' </summary>
    Private Sub SetVCAP2()
        Dim MVCAP2ival As Integer
        Dim MCAP2val As Double
        Dim temp_str As String = ""

        Try

            Dim Index As Integer
            For Index = 1 To 4
                temp_str = Mid(MeasVCAP2Read, Index, 1)
                If (temp_str = "N") Or (temp_str = "") Or (temp_str = "X") Then
                    'already set to a not available state
                    Exit For
                End If
            Next

            If Not (temp_str = "N") And Not (temp_str = "") And Not (temp_str = "X") Then

                MVCAP2ival = ConvertTwosCompliment(MeasVCAP2Read)
                CAP2READ.Text = MeasVCAP2Read
                MCAP2val = MVCAP2ival * 0.0001828
                MCAP2.Text = Format(MCAP2val, MIN_VOLTAGE_FORMAT)
            Else
                CAP2READ.Text = NA_TEXT
                MCAP2.Text = EMPTY_TEXT
            End If


        Catch ex As Exception
            Handle_Exception(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Uses the same conversion for cell 3. Its MCAP3 text is read into StartCAP3Meas when a
    ''' measurement starts.
    ''' </summary>
    Private Sub SetVCAP3()
        Dim MVCAP3ival As Integer
        Dim MCAP3val As Double
        Dim temp_str As String = ""

        Try

            Dim Index As Integer
            For Index = 1 To 4
                temp_str = Mid(MeasVCAP3Read, Index, 1)
                If (temp_str = "N") Or (temp_str = "") Or (temp_str = "X") Then
                    'already set to a not available state
                    Exit For
                End If
            Next

            If Not (temp_str = "N") And Not (temp_str = "") And Not (temp_str = "X") Then

                MVCAP3ival = ConvertTwosCompliment(MeasVCAP3Read)
                CAP3READ.Text = MeasVCAP3Read
                MCAP3val = MVCAP3ival * 0.0001828
                MCAP3.Text = Format(MCAP3val, MIN_VOLTAGE_FORMAT)
            Else
                CAP3READ.Text = NA_TEXT
                MCAP3.Text = EMPTY_TEXT
            End If


        Catch ex As Exception
            Handle_Exception(ex)
        End Try


    End Sub

#End Region

#End Region


End Class
