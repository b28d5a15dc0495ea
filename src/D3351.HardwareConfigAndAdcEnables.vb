' Turns the resistor values typed into the form into stored fields and into the derived voltages,
' currents and frequencies shown in display boxes, and keeps two banks of ADC enable check boxes
' in step with hex write and read words. Apply first range-checks the VCAP divider, then parses
' each box, computes the multipliers and displays, and resets the box colours last; Restore
' Defaults loads default text and then runs Apply, while Cancel writes the stored fields back into
' the boxes. CalculateITST sums test currents from the same shared fields. In each enable bank, a
' check box change calls that bank's update routine and colours the box by whether its bit in the
' write word matches the read word; Update_ADC_Enab_Chg_Buttons goes the other way, setting the
' Chg boxes from the write word. Neither CheckedChanged handler does anything until InitDone is
' set.
Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every resistor box into its field and refreshes the derived display boxes. The VCAP
    ''' range check runs first because it can put the stored values back into the VCAP boxes, which
    ''' are read right after it. Any exception jumps straight to Handle_Exception, so fields
    ''' assigned before the failure keep their new values while later fields, displays and colours
    ''' stay as they were.
    ''' </summary>
    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        Try

            'This subroutine calculates variables based on the values of the resistors used in the board

            'Verify that the values entered for the resistors put the DC/DC regulation within the range of the regulator
            Call errorcheckresrange2()

            'Assign variable values here to these boxes, as there are no other boxes which affect these
            RupVCAP = Convert.ToDouble(RupVCAPval.Text)
            RloVCAP = Convert.ToDouble(RloVCAPval.Text)

            ' These tests compare text, not numbers. Under the default binary comparison "-1"
            ' sorts below "0" and "OPEN" sorts above "99999999", so both fall into the Else
            ' branch, which shows OPEN and stores -1.
            If (RupCAP1val.Text > "0") And (RupCAP1val.Text < "99999999") Then
                RupCAP1 = Convert.ToDouble(RupCAP1val.Text)
            Else
                RupCAP1val.Text = "OPEN"
                ' -1 is the OPEN marker. CalculateITST treats -1 and 0 as absent, while Cancel and
                ' RestoreResistorColors treat any value at or below zero as absent.
                RupCAP1 = -1
            End If
            If (RloCAP1val.Text > "0") And (RloCAP1val.Text < "99999999") Then
                RloCAP1 = Convert.ToDouble(RloCAP1val.Text)
            Else
                RloCAP1val.Text = "OPEN"
                RloCAP1 = -1
            End If
            RITST = Convert.ToDouble(RITSTval.Text)
            ' Same OPEN rule for REXT. An OPEN REXT makes CalculateITST report zero external
            ' current.
            If (REXTval.Text > "0") And (REXTval.Text < "99999999") Then
                REXT = Convert.ToDouble(REXTval.Text)
            Else
                REXTval.Text = "OPEN"
                REXT = -1
            End If
            ' Same OPEN rule for RBal. An OPEN RBal gives zero balance current in CalculateITST.
            If (RBalval.Text > "0") And (RBalval.Text < "99999999") Then
                RBal = Convert.ToDouble(RBalval.Text)
            Else
                RBalval.Text = "OPEN"
                RBal = -1
            End If
            ' RSNSC, RSNSI and RT are divisors below. A typed 0 produces an infinite result rather
            ' than an exception, because Double division does not throw.
            RSNSC = Convert.ToDouble(RSNSCval.Text)
            RSNSI = Convert.ToDouble(RSNSIval.Text)
            RT = Convert.ToDouble(RTVal.Text)

            'Assign variables here ONLY for the sensitivity of the resistor
            RupVCAPtrnc = Convert.ToDouble(RupVCAPtol.Text)
            RloVCAPtrnc = Convert.ToDouble(RloVCAPtol.Text)

            'Calculate Step up or Step down regulator gains here
            VPFIMult = (RupVPFI / RloVPFI) + 1
            VCAPMult = (RupVCAP / RloVCAP) + 1
            VOUTMult = (RupVOUT / RloVOUT) + 1

            'Set maximum VCAP value
            VCAPMaxBox.Text = Format((1.2 * VCAPMult), MIN_VOLTAGE_FORMAT)
            ' VCAPCurrent is parsed back from the formatted box, so it holds the value as rounded
            ' by MIN_VOLTAGE_FORMAT, not the raw product.
            VCAPCurrent = Convert.ToDouble(VCAPMaxBox.Text)
            ' The CAP1 voltage is shown only when both CAP1 resistors are fitted. CAP1Mult is
            ' total over lower resistance, so equal values give 2 and a 4.8 VCAP maximum shows
            ' 2.4. With either resistor OPEN, CAP1Mult falls back to 1 and the box shows a label
            ' instead of a voltage.
            If (RupCAP1 <> -1) And (RloCAP1 <> -1) Then
                CAP1Mult = ((RloCAP1 + RupCAP1) / RloCAP1)
                CAP1VDBox.Text = Format(1.2 * VCAPMult / CAP1Mult, MIN_VOLTAGE_FORMAT)
            Else
                CAP1Mult = 1
                CAP1VDBox.Text = "CAP1"
            End If

            'Set Resistor sensitivity here

            RupVCAPsens.Text = Math.Round(((RupVCAP)) / (RupVCAP + RloVCAP) * RupVCAPtrnc, 2)
            RloVCAPsens.Text = Math.Round(((RupVCAP)) / (RupVCAP + RloVCAP) * RloVCAPtrnc, 2)


            ' Each sense current is 32 divided by its resistor, so RSNSC 6 gives 5.33 and RSNSC 5
            ' gives 6.4. IBoost uses SNSBRef in place of 32.
            ICHRGval.Text = Math.Round(32 / RSNSC, 2)
            IBoostval.Text = Math.Round((SNSBRef) / RSNSC, 2)
            IINval.Text = Math.Round(32 / RSNSI, 2)

            ' With RT 100 this shows 535.0; the result is rounded to one decimal.
            FOSCVal.Text = Math.Round(53500 / RT, 1)

            ' Passes a synthetic Enter key to the feedback DAC box's KeyDown handler. This takes
            ' the same path as a user pressing Enter there, and it happens only after the
            ' multipliers above are updated.
            Call VCAPFB_DAC_TextBox_KeyDown(VCAPFB_DAC_TextBox, New KeyEventArgs(Keys.Enter))

            ' The sum is recomputed from the fields rather than read back from the rounded boxes,
            ' so it can differ in the last digit from adding the two displayed values. In the 3/1
            ' example it shows 1.5.
            SenssumVCAP.Text = Math.Round(((RupVCAP)) / (RupVCAP + RloVCAP) * RupVCAPtrnc + ((RupVCAP)) / (RupVCAP + RloVCAP) * RloVCAPtrnc, 2)

            ' This runs last so the highlights are cleared only after every value has been parsed
            ' and displayed. The RITST colour depends on the CAP1 fields set above.
            Call RestoreResistorColors()

        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Discards unapplied edits by writing the stored fields back into the boxes, turning the
    ''' numbers into text by implicit conversion. Any optional resistor at or below zero is shown as
    ''' OPEN, matching the -1 that Apply stores. Nothing is recomputed or recoloured here.
    ''' </summary>
    Private Sub cmdRCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRCancel.Click
        Try
            RupVCAPval.Text = RupVCAP
            RloVCAPval.Text = RloVCAP
            If RupCAP1 <= 0 Then
                RupCAP1val.Text = "OPEN"
            Else
                RupCAP1val.Text = RupCAP1
            End If

            If RloCAP1 <= 0 Then
                RloCAP1val.Text = "OPEN"
            Else
                RloCAP1val.Text = RloCAP1
            End If

            RITSTval.Text = RITST
            If REXT <= 0 Then
                REXTval.Text = "OPEN"
            Else
                REXTval.Text = REXT
            End If
            If RBal <= 0 Then
                RBalval.Text = "OPEN"
            Else
                RBalval.Text = RBal
            End If
            RSNSCval.Text = RSNSC
            RSNSIval.Text = RSNSI
            RTVal.Text = RT

            RupVCAPtol.Text = RupVCAPtrnc
            RloVCAPtol.Text = RloVCAPtrnc

        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Loads default text into every resistor box and then runs Apply, so the fields and displays
    ''' follow the defaults. The "-1" placed in the CAP1, REXT and RBal boxes fails Apply's text
    ''' test and becomes OPEN with a stored -1. The VCAP range check also runs on the default pair.
    ''' </summary>
    Private Sub RestoreRdefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreRdefaults.Click
        Try
            RupVCAPval.Text = RupVCAPdef
            RloVCAPval.Text = RloVCAPdef

            RupVCAPtol.Text = 1
            RloVCAPtol.Text = 1

            RupCAP1val.Text = "-1"
            RloCAP1val.Text = "-1"

            RupVCAPtol.Text = 1
            RloVCAPtol.Text = 1

            RITSTval.Text = RITSTdef

            REXTval.Text = -1
            RBalval.Text = -1

            ' Any configuration other than the one string tested here gets RSNSC 6 and the _A
            ' defaults; that string gets RSNSC 5 and the _B defaults.
            If (Board_Config <> "DC2464A-B") Then
                RSNSCval.Text = 6
                RSNSIval.Text = RSNSIdef_A
                RTVal.Text = RTdef_A
            Else
                RSNSCval.Text = 5
                RSNSIval.Text = RSNSIdef_B
                RTVal.Text = RTdef_B
            End If
            ' If Apply fails, the default text stays in the boxes while the fields keep whatever
            ' Apply had set before the failure.
            Call cmdApply_Click(cmdApply, New System.EventArgs())

        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Derives each test current from the shared fields set by Apply (VCAPMult, RITST, the divider
    ''' and CAP1 resistors, REXT, RBal) and shows each current and their sum. The currents
    ''' themselves are local and are not kept.
    ''' </summary>
    Private Sub CalculateITST()

        Dim IEXT As Double
        Dim IVCAP As Double
        Dim IBAL As Double
        Dim ICAP1 As Double
        Dim ITST As Double
        Dim ITestTotal As Double

        Try
            'The current determines the calibration of the chip, 
            'first calculate the current from the feedback loop,
            'then from the external current source

            If VCAPFB = 0 Then
                ' VCAPFB is not a local, so replacing a zero with VCAPFBdef persists for every
                ' later reader of VCAPFB.
                VCAPFB = VCAPFBdef
            End If
            ' Both -1 (OPEN) and 0 skip the division. For example, VCAPMult 4, VCAPFB 1.2 and REXT
            ' 4800 give 4.8 × 1000 / 4800 = 1.0.
            If (REXT <> -1) And (REXT <> 0) Then
                IEXT = (VCAPMult * VCAPFB * 1000) / REXT
                IEXTval.Text = Math.Round(IEXT, 1)
            Else
                IEXTval.Text = "0"
                IEXT = 0
            End If
            ' RBal follows the same skip rule and scaling as REXT, but is shown to two decimals.
            If (RBal <> -1) And (RBal <> 0) Then
                IBAL = (VCAPMult * VCAPFB * 1000) / RBal
                IBalval.Text = Math.Round(IBAL, 2)
            Else
                IBalval.Text = "0"
                IBAL = 0
            End If
            ' For example, RITST 12000 gives 0.1, shown to four decimals because RITST is above
            ' 1000, and RITST 600 gives 2 with two decimals. A zero RITST gives Infinity rather
            ' than an exception.
            ITST = 1200 / RITST
            If RITST > 1000 Then
                ITSTval.Text = Math.Round(ITST, 4)
            Else
                ITSTval.Text = Math.Round(ITST, 2)
            End If
            ' Divides the divider's top voltage by its total resistance. For example, 4.8 over
            ' 3000 + 1000 gives 0.0012.
            IVCAP = (VCAPMult * VCAPFB) / (RloVCAP + RupVCAP)
            ' ICAP1 is computed only when both CAP1 resistors are fitted.
            If (RloCAP1 > 0) And (RupCAP1 > 0) Then
                ' Any value at or below zero counts as not fitted, the same rule Cancel uses when
                ' it shows OPEN.
                ICAP1 = (VCAPMult * VCAPFB) / (RloCAP1 + RupCAP1)
            Else
                ICAP1 = 0
            End If
            ' Larger totals get fewer decimals: above 1000 none, above 100 one, above 10 two,
            ' otherwise three. For example, 150.456 shows as 150.5 and 7.12345 as 7.123.
            ITestTotal = IBAL + ICAP1 + IEXT + IVCAP + ITST

            If ITestTotal > 1000 Then
                ITestTotalval.Text = Math.Round(ITestTotal, 0)
            ElseIf ITestTotal > 100 Then
                ITestTotalval.Text = Math.Round(ITestTotal, 1)
            ElseIf ITestTotal > 10 Then
                ITestTotalval.Text = Math.Round(ITestTotal, 2)
            Else
                ITestTotalval.Text = Math.Round(ITestTotal, 3)
            End If

        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Scales the divider gain typed in the boxes by 1.105 and warns outside 1.2 to 100. For
    ''' example, 3 over 1 gives 4 × 1.105 = 4.42, which passes, and 0 over 1 gives 1.105, which
    ''' warns. Or evaluates both sides. A parse failure is caught here, so Apply still runs and then
    ''' fails on the same text.
    ''' </summary>
    Private Sub errorcheckresrange2()
        Try
            'Check to see that the voltage values determined by the resistors selected 
            'put the buck/boost within the operating range of the regulator
            If ((1 + CDbl(RupVCAPval.Text) / CDbl(RloVCAPval.Text)) * 1.105 < 1.2) Or ((1 + CDbl(RupVCAPval.Text) / CDbl(RloVCAPval.Text)) * 1.105 > 100) Then
                ' A zero lower resistor makes the ratio infinite, which exceeds 100 and lands
                ' here. Reverting the boxes to the stored fields means Apply reads the old values
                ' back, so a rejected pair never reaches the fields.
                MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator VCAP", "Warning", MessageBoxButtons.OK)
                RupVCAPval.Text = RupVCAP
                RloVCAPval.Text = RloVCAP
            End If
        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sets every resistor, tolerance and sense box back to white. The exception is RITSTval, which
    ''' turns gray whenever both CAP1 resistors hold positive values.
    ''' </summary>
    Private Sub RestoreResistorColors()
        Try
            RupVCAPval.BackColor = Color.White
            RupCAP1val.BackColor = Color.White
            RupVCAPtol.BackColor = Color.White
            RupCAP1tol.BackColor = Color.White
            RloVCAPval.BackColor = Color.White
            RloCAP1val.BackColor = Color.White
            RloVCAPtol.BackColor = Color.White
            RloCAP1tol.BackColor = Color.White

            RTVal.BackColor = Color.White
            REXTval.BackColor = Color.White
            RBalval.BackColor = Color.White
            RSNSIval.BackColor = Color.White
            RSNSCval.BackColor = Color.White
            If RupCAP1 > 0 And RloCAP1 > 0 Then
                RITSTval.BackColor = Color.LightGray
            Else
                RITSTval.BackColor = Color.White
            End If
        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the eleven Chg enable boxes. Setting Checked from code, as
    ''' Update_ADC_Enab_Chg_Buttons does, also raises this handler for each box whose state actually
    ''' changes.
    ''' </summary>
    Private Sub ADC_Enab_Chg_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ichrg_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        DieTemp_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        GPImon_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Iin_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vin_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap1_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap2_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap3_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap4_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap_Chg_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vout_Chg_Enab_CheckBox.CheckedChanged
        ' Changes made while InitDone is False are ignored entirely: there is no log entry, no
        ' text change and no colour change.
        If InitDone = False Then Exit Sub

        Try
            Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod().ToString), False)

            ' The box text mirrors its bit, "1" or "0", independent of whether the register
            ' matches.
            Dim temp_check_box As CheckBox = CType(sender, CheckBox)

            If temp_check_box.Checked = True Then
                temp_check_box.Text = "1"
            Else
                temp_check_box.Text = "0"
            End If
            ' Green or coral means the written bit equals the read bit; goldenrod means they
            ' differ. A hex parse failure inside the call lands in the Catch after the text has
            ' changed but before any colour is set.
            If Update_ADC_Enab_Chg(sender) = True Then
                If temp_check_box.Checked = True Then
                    temp_check_box.BackColor = Color.PaleGreen
                Else
                    temp_check_box.BackColor = Color.LightCoral
                End If
            Else
                temp_check_box.BackColor = Color.PaleGoldenrod
            End If
        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the Chg write word and reports whether the given box's bit agrees between the write
    ''' and read words. There is no Try here, so parse errors propagate to the calling handler's
    ''' Catch.
    ''' </summary>
    Private Function Update_ADC_Enab_Chg(ByRef checkbox As CheckBox) As Boolean

        ' This must run first, or the comparison would use the write word from before the current
        ' change.
        Call Update_ADC_Enab_Chg()

        Dim temp_int As Integer
        Dim chg_read As Integer
        Dim chg_write As Integer

        chg_read = Convert.ToUInt16(ADC_Enable_Vin_Read_TextBox.Text, 16)
        chg_write = Convert.ToUInt16(ADC_Enable_Vin_Write_TextBox.Text, 16)

        ' These masks are the same ones the word builder and Update_ADC_Enab_Chg_Buttons use. A
        ' box matching none of them leaves temp_int at 0, and the result is False.
        If (checkbox.Name = Vcap_Chg_Enab_CheckBox.Name) Then temp_int = &H40
        If (checkbox.Name = Ichrg_Chg_Enab_CheckBox.Name) Then temp_int = &H2
        If (checkbox.Name = Vcap4_Chg_Enab_CheckBox.Name) Then temp_int = &H800
        If (checkbox.Name = Vcap3_Chg_Enab_CheckBox.Name) Then temp_int = &H400
        If (checkbox.Name = Vcap2_Chg_Enab_CheckBox.Name) Then temp_int = &H200
        If (checkbox.Name = Vcap1_Chg_Enab_CheckBox.Name) Then temp_int = &H100
        If (checkbox.Name = Vin_Chg_Enab_CheckBox.Name) Then temp_int = &H80
        If (checkbox.Name = Iin_Chg_Enab_CheckBox.Name) Then temp_int = &H10
        If (checkbox.Name = Vout_Chg_Enab_CheckBox.Name) Then temp_int = &H20
        If (checkbox.Name = GPImon_Chg_Enab_CheckBox.Name) Then temp_int = &H8
        If (checkbox.Name = DieTemp_Chg_Enab_CheckBox.Name) Then temp_int = &H4

        ' Not (read Xor write) has a 1 wherever the two words agree, and the mask keeps only this
        ' box's bit. With read and write both 0040 and mask &H40, the Xor is 0, Not gives all
        ' ones, and the result is &H40, which is True. With write 0000, the Xor is &H40, Not
        ' clears that bit, and the result is 0, which is False.
        Update_ADC_Enab_Chg = CBool((Not (chg_read Xor chg_write)) And temp_int)

    End Function

    ''' <summary>
    ''' Each mask is a distinct bit, so the additions act as OR. For example, Vcap plus Vin gives
    ''' &amp;H40 + &amp;H80 = &amp;HC0, written as "00C0". Bits 0 and 1 of the low nibble, plus
    ''' every bit above &amp;H800, stay clear.
    ''' </summary>
    Private Sub Update_ADC_Enab_Chg()

        Dim temp As Integer = 0

        Try
            If Vcap_Chg_Enab_CheckBox.Checked Then temp += &H40
            If Ichrg_Chg_Enab_CheckBox.Checked Then temp += &H2
            If Vcap4_Chg_Enab_CheckBox.Checked Then temp += &H800
            If Vcap3_Chg_Enab_CheckBox.Checked Then temp += &H400
            If Vcap2_Chg_Enab_CheckBox.Checked Then temp += &H200
            If Vcap1_Chg_Enab_CheckBox.Checked Then temp += &H100
            If Vin_Chg_Enab_CheckBox.Checked Then temp += &H80
            If Iin_Chg_Enab_CheckBox.Checked Then temp += &H10
            If Vout_Chg_Enab_CheckBox.Checked Then temp += &H20
            If GPImon_Chg_Enab_CheckBox.Checked Then temp += &H8
            If DieTemp_Chg_Enab_CheckBox.Checked Then temp += &H4

            Dim temp_string As String
            temp_string = temp.ToString("X4")
            ADC_Enable_Vin_Write_TextBox.Text = temp_string

            ' The comparison is on text, not on parsed numbers.
            If ADC_Enable_Vin_Write_TextBox.Text <> ADC_Enable_Vin_Read_TextBox.Text Then
                ADC_Enable_Vin_Write_TextBox.BackColor = Color.PaleGoldenrod
            Else
                ADC_Enable_Vin_Write_TextBox.BackColor = Color.LightGray
            End If

        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the write word into the Chg check boxes, reading only its first four characters as
    ''' hex. Text that is not hex throws before any box changes and goes to the Catch.
    ''' </summary>
    Private Sub Update_ADC_Enab_Chg_Buttons()
        Dim temp As UInt16
        Try
            ' The word is captured once into temp, so write-box rewrites triggered by the
            ' CheckedChanged events below do not change which bits this method applies.
            temp = Convert.ToUInt16(Mid(ADC_Enable_Vin_Write_TextBox.Text, 1, 4), 16)
            ' When Checked actually changes, the handler runs immediately after InitDone and
            ' colours the box by read/write agreement. The BackColor set next then overrides that
            ' colour.
            If (temp And &H2) = &H2 Then
                Ichrg_Chg_Enab_CheckBox.Checked = True
                Ichrg_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Ichrg_Chg_Enab_CheckBox.Text = "1"
            Else
                Ichrg_Chg_Enab_CheckBox.Checked = False
                Ichrg_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Ichrg_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H4) = &H4 Then
                DieTemp_Chg_Enab_CheckBox.Checked = True
                DieTemp_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                DieTemp_Chg_Enab_CheckBox.Text = "1"
            Else
                DieTemp_Chg_Enab_CheckBox.Checked = False
                DieTemp_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                DieTemp_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H8) = &H8 Then
                GPImon_Chg_Enab_CheckBox.Checked = True
                GPImon_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                GPImon_Chg_Enab_CheckBox.Text = "1"
            Else
                GPImon_Chg_Enab_CheckBox.Checked = False
                GPImon_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                GPImon_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H10) = &H10 Then
                Iin_Chg_Enab_CheckBox.Checked = True
                Iin_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Iin_Chg_Enab_CheckBox.Text = "1"
            Else
                Iin_Chg_Enab_CheckBox.Checked = False
                Iin_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Iin_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H20) = &H20 Then
                Vout_Chg_Enab_CheckBox.Checked = True
                Vout_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vout_Chg_Enab_CheckBox.Text = "1"
            Else
                Vout_Chg_Enab_CheckBox.Checked = False
                Vout_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vout_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H40) = &H40 Then
                Vcap_Chg_Enab_CheckBox.Checked = True
                Vcap_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap_Chg_Enab_CheckBox.Text = "1"
            Else
                Vcap_Chg_Enab_CheckBox.Checked = False
                Vcap_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H80) = &H80 Then
                Vin_Chg_Enab_CheckBox.Checked = True
                Vin_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vin_Chg_Enab_CheckBox.Text = "1"
            Else
                Vin_Chg_Enab_CheckBox.Checked = False
                Vin_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vin_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H100) = &H100 Then
                Vcap1_Chg_Enab_CheckBox.Checked = True
                Vcap1_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap1_Chg_Enab_CheckBox.Text = "1"
            Else
                Vcap1_Chg_Enab_CheckBox.Checked = False
                Vcap1_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap1_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H200) = &H200 Then
                Vcap2_Chg_Enab_CheckBox.Checked = True
                Vcap2_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap2_Chg_Enab_CheckBox.Text = "1"
            Else
                Vcap2_Chg_Enab_CheckBox.Checked = False
                Vcap2_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap2_Chg_Enab_CheckBox.Text = "0"
            End If
            If (temp And &H400) = &H400 Then
                Vcap3_Chg_Enab_CheckBox.Checked = True
                Vcap3_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap3_Chg_Enab_CheckBox.Text = "1"
            Else
                Vcap3_Chg_Enab_CheckBox.Checked = False
                Vcap3_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap3_Chg_Enab_CheckBox.Text = "0"

            End If
            If (temp And &H800) = &H800 Then
                Vcap4_Chg_Enab_CheckBox.Checked = True
                Vcap4_Chg_Enab_CheckBox.BackColor = Color.PaleGreen
                Vcap4_Chg_Enab_CheckBox.Text = "1"
            Else
                Vcap4_Chg_Enab_CheckBox.Checked = False
                Vcap4_Chg_Enab_CheckBox.BackColor = Color.LightCoral
                Vcap4_Chg_Enab_CheckBox.Text = "0"
            End If

        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the eleven Bup enable boxes. It uses the same guard, text and colour rules as the
    ''' Chg handler, but tests against the Bup read and write words.
    ''' </summary>
    Private Sub ADC_Enab_Bup_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ichrg_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        DieTemp_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        GPImon_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Iin_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vin_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap1_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap2_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap3_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap4_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vcap_Bup_Enab_CheckBox.CheckedChanged,
                                                                                                                        Vout_Bup_Enab_CheckBox.CheckedChanged
        ' As in the Chg bank, changes made before InitDone is set are ignored.
        If InitDone = False Then Exit Sub

        Try
            Event_Log.Add(Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod().ToString), False)

            Dim temp_check_box As CheckBox = CType(sender, CheckBox)

            If temp_check_box.Checked = True Then
                temp_check_box.Text = "1"
            Else
                temp_check_box.Text = "0"
            End If
            ' Green or coral means the Bup write and read bits agree; goldenrod means they differ.
            If Update_ADC_Enab_Bup(sender) = True Then
                If temp_check_box.Checked = True Then
                    temp_check_box.BackColor = Color.PaleGreen
                Else
                    temp_check_box.BackColor = Color.LightCoral
                End If
            Else
                temp_check_box.BackColor = Color.PaleGoldenrod
            End If
        Catch ex As Exception
            Call Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same per-box bit masks and agreement test as the Chg version, applied to the Bup
    ''' read and write boxes. Parse errors propagate to the handler's Catch.
    ''' </summary>
    Private Function Update_ADC_Enab_Bup(ByRef checkbox As CheckBox) As Boolean

        ' The parameterless overload runs before the write box is read, so the comparison sees
        ' whatever that call leaves there.
        Call Update_ADC_Enab_Bup()

        Dim temp_int As Integer
        Dim bup_read As Integer
        Dim bup_write As Integer

        bup_read = Convert.ToUInt16(ADC_Enable_Bup_Read_TextBox.Text, 16)
        bup_write = Convert.ToUInt16(ADC_Enable_Bup_Write_TextBox.Text, 16)

        If (checkbox.Name = Vcap_Bup_Enab_CheckBox.Name) Then temp_int = &H40
        If (checkbox.Name = Ichrg_Bup_Enab_CheckBox.Name) Then temp_int = &H2
        If (checkbox.Name = Vcap4_Bup_Enab_CheckBox.Name) Then temp_int = &H800
        If (checkbox.Name = Vcap3_Bup_Enab_CheckBox.Name) Then temp_int = &H400
        If (checkbox.Name = Vcap2_Bup_Enab_CheckBox.Name) Then temp_int = &H200
        If (checkbox.Name = Vcap1_Bup_Enab_CheckBox.Name) Then temp_int = &H100
        If (checkbox.Name = Vin_Bup_Enab_CheckBox.Name) Then temp_int = &H80
        If (checkbox.Name = Iin_Bup_Enab_CheckBox.Name) Then temp_int = &H10
        If (checkbox.Name = Vout_Bup_Enab_CheckBox.Name) Then temp_int = &H20
        If (checkbox.Name = GPImon_Bup_Enab_CheckBox.Name) Then temp_int = &H8
        If (checkbox.Name = DieTemp_Bup_Enab_CheckBox.Name) Then temp_int = &H4

        ' The result is True only when this box's bit is the same in both words. For example, read
        ' 0100 and write 0000 with the Vcap1 mask &H100 give False.
        Update_ADC_Enab_Bup = CBool((Not (bup_read Xor bup_write)) And temp_int)

    End Function

End Class
