' Converts threshold entries typed into the form's text boxes into 16-bit codes shown as four hex
' digits, then writes back the value that the rounded code really stands for. The entries are
' currents in A, sense voltages in mV, die temperatures in C, ESR in mOhms and capacitance in F or
' mF. Each KeyDown handler acts only on Enter once InitDone is set: it parses the text, snaps
' entries just past an endpoint, checks the range, scales by resistor values and an LSB factor,
' rounds, and fills the matching WriteBox. Each LostFocus handler replays its KeyDown with a
' synthetic Enter, so leaving a box commits the entry the same way. A box turns PaleGoldenrod when
' its shown text differs from the stored field (IINOC, ICHRGUC, DTempCold, DTempHot, ESRHi or
' CAPLo) and white when it matches. The two ICHRGUC boxes share one WriteBox and one stored value,
' so editing either one updates both.
Imports OBDEREN_Analog_System_Communication
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports System.Drawing.Color
Imports System.Math


Partial Public Class D3351
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Takes a current in A and turns it into a sense voltage across RSNSI. It rounds that voltage
    ''' to a signed 16-bit code in IINICHRGMult steps, then fills IINOCBox (mV), IINOCValBox (A) and
    ''' IINOCWriteBox (hex) from that one code.
    ''' </summary>
    Private Sub IINOCValBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles IINOCValBox.KeyDown
        Dim Val2 As Double
        Dim CodeInt As Double
        Dim ICHRGMax As Double
        Try
            'Check for value of RSI = 0.  If RSNSI = 0 don't allow conversion of DAC code values.

            If RSNSI = 0.0 Then
                ' The resistor test runs before the key test. With RSNSI at zero, every key press
                ' and every focus loss shows this warning and leaves all boxes unchanged.
                MessageBox.Show("RINSI resistor = 0. Please select Resistor Change button and fix.", "Warning", MessageBoxButtons.OK)
                Return
            End If

            ' Full-scale current for the present resistor; with RSNSI 10 it is 6.4977 A.
            ICHRGMax = 64.977 / RSNSI

            If e.KeyCode = Keys.Enter And InitDone Then
                If Double.TryParse(IINOCValBox.Text, Val2) Then
                    ' The upper bound allows ICHRGMax + 5, and the next step clamps the entry back
                    ' to ICHRGMax. With RSNSI 10, an entry of 7 becomes 6.4977 and 12 is rejected;
                    ' the lower bound has no such margin.
                    If Convert.ToDouble(IINOCValBox.Text) >= -ICHRGMax And Convert.ToDouble(IINOCValBox.Text) <= ICHRGMax + 5 Then
                        If Val2 > ICHRGMax Then
                            Val2 = ICHRGMax
                        End If
                        ' Amps times RSNSI gives mV, and dividing by 1000 gives volts, the unit
                        ' IINICHRGMult works in. For example, 6.4977 A with RSNSI 10 becomes
                        ' 0.064977.
                        Val2 = Val2 * RSNSI / 1000
                        CodeInt = Math.Round(Val2 / IINICHRGMult, 0)
                        ' Holds the rounded code inside -32768 to 32767, so the two's-complement
                        ' step below yields 0 to 65535.
                        CodeInt = Math.Max(-32768.0, Math.Min(32767.0, CodeInt))
                        Val2 = CodeInt * IINICHRGMult * 1000
                        IINOCBox.Text = Format(Val2, MIN_VOLTAGE_FORMAT) 'Converts back C code to original value. 
                        ' The amp value is recomputed from the already formatted mV text, so it
                        ' carries that text's rounding and both boxes show the same code step.
                        Val2 = Convert.ToDouble(IINOCBox.Text / RSNSI)
                        IINOCValBox.Text = Format(Val2, MIN_VOLTAGE_FORMAT)

                        ' A negative code becomes its 16-bit two's-complement form; -1 becomes
                        ' 65535, written as FFFF.
                        If CodeInt < 0.0 Then
                            CodeInt = 65536 + CodeInt
                        End If

                        ' Pads Hex output to four digits: codes above 4095 already have four, 256
                        ' to 4095 get one leading zero, 16 to 255 get two, and 0 to 15 get three.
                        ' For example, 300 is written 012C.
                        If (CodeInt > 4095) Then
                            IINOCWriteBox.Text = Hex(CodeInt)
                        ElseIf (CodeInt > 255) Then
                            IINOCWriteBox.Text = "0" & Hex(CodeInt)
                        ElseIf (CodeInt > 15) Then
                            IINOCWriteBox.Text = "00" & Hex(CodeInt)
                        Else : IINOCWriteBox.Text = "000" & Hex(CodeInt)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -" & ICHRGMax & "A and " & ICHRGMax & "A", "Warning", MessageBoxButtons.OK)
                        ' A rejected entry puts both boxes back to the stored IINOC value, and
                        ' IINOCWriteBox keeps its previous code.
                        IINOCBox.Text = Format(IINOC, MIN_VOLTAGE_FORMAT)
                        IINOCValBox.Text = Format(IINOC / RSNSI, MIN_VOLTAGE_FORMAT)
                    End If

                    ' The highlight compares the formatted mV text with the stored IINOC, so an
                    ' edit stays marked until IINOC holds the same value.
                    If (IINOCBox.Text <> Format(IINOC, MIN_VOLTAGE_FORMAT)) Then
                        IINOCValBox.BackColor = System.Drawing.Color.PaleGoldenrod
                        IINOCBox.BackColor = System.Drawing.Color.PaleGoldenrod
                    Else
                        IINOCValBox.BackColor = System.Drawing.Color.White
                        IINOCBox.BackColor = System.Drawing.Color.White
                    End If
                Else
                    ' Text that does not parse as a number is replaced with the stored IINOC value
                    ' in both boxes.
                    IINOCBox.Text = Format(IINOC, MIN_VOLTAGE_FORMAT)
                    IINOCValBox.Text = Format(IINOC / RSNSI, MIN_VOLTAGE_FORMAT)
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replays the KeyDown handler with a synthetic Enter, so leaving the box commits the entry
    ''' exactly as pressing Enter would.
    ''' </summary>
    Private Sub IINOCValBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IINOCValBox.LostFocus
        Try
            IINOCValBox_KeyDown(IINOCValBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The entry here is the sense voltage in mV with the fixed range of the signed 16-bit codes,
    ''' about ±64.06, so no resistor is needed to find the code.
    ''' </summary>
    Private Sub ICHRGUCBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ICHRGUCBox.KeyDown
        Dim Val2 As Double
        Dim ICHRGUCSet As Double
        ' The limits are the mV values of the extreme signed 16-bit codes, so any entry accepted
        ' below rounds to a code from -32768 to 32767 without a separate clamp.
        Dim ChrgMin As Double = -32768 * IINICHRGMult * 1000
        Dim ChrgMax As Double = 32767 * IINICHRGMult * 1000

        Try
            If e.KeyCode = Keys.Enter And InitDone Then
                If Double.TryParse(ICHRGUCBox.Text, Val2) Then

                    'If the user enters a value that is nearly at an endpoint, snap it to the end point
                    If Val2 >= ChrgMin - Abs(ChrgMin) * TEXTBOX_ENDPOINT_SNAP And Val2 < ChrgMin Then Val2 = ChrgMin
                    ' An entry past an endpoint by no more than TEXTBOX_ENDPOINT_SNAP times its
                    ' size is pulled onto it. If that fraction were 0.01 and ChrgMax were 64,
                    ' entries up to 64.64 would become 64.
                    If Val2 <= ChrgMax + ChrgMax * TEXTBOX_ENDPOINT_SNAP And Val2 > ChrgMax Then Val2 = ChrgMax

                    ' Anything still outside the limits after snapping is rejected, not clamped.
                    If Val2 >= ChrgMin And Val2 <= ChrgMax Then
                        ICHRGUCSet = Val2 / 1000
                        ICHRGUCSet = Math.Round(ICHRGUCSet / IINICHRGMult, 0)
                        ' Val2 keeps the signed code for the mV read-back, while ICHRGUCSet is
                        ' turned into its unsigned register form on the next line.
                        Val2 = ICHRGUCSet
                        If ICHRGUCSet < 0.0 Then ICHRGUCSet = 65536 + ICHRGUCSet
                        Val2 = Val2 * IINICHRGMult * 1000
                        ICHRGUCBox.Text = Format(Val2, MIN_VOLTAGE_FORMAT) 'Make the update value in Box 1
                        ' With RSNSC at zero, the mV value and the hex code are still produced.
                        ' Only the amp box is left unconverted and set to the MIN_VOLTAGE_FORMAT
                        ' text itself.
                        If (RSNSC > 0) Then
                            Val2 = Val2 / RSNSC
                            ICHRGUCValBox.Text = Format(Val2, MIN_VOLTAGE_FORMAT)
                        Else : MessageBox.Show("RINSC resistor = 0. Please select Resistor Change button and fix.", "Warning", MessageBoxButtons.OK)
                            ICHRGUCValBox.Text = MIN_VOLTAGE_FORMAT
                        End If
                        If (ICHRGUCSet > 4095) Then
                            ICHRGUCWriteBox.Text = Hex(ICHRGUCSet)
                        ElseIf (ICHRGUCSet > 255) Then
                            ICHRGUCWriteBox.Text = "0" & Hex(ICHRGUCSet)
                        ElseIf (ICHRGUCSet > 15) Then
                            ICHRGUCWriteBox.Text = "00" & Hex(ICHRGUCSet)
                        Else : ICHRGUCWriteBox.Text = "000" & Hex(ICHRGUCSet)
                        End If

                    Else
                        MessageBox.Show("Please enter a number between " & Format(ChrgMin, MIN_VOLTAGE_FORMAT) & " and " & Format(ChrgMax, MIN_VOLTAGE_FORMAT) & "mV", "Warning", MessageBoxButtons.OK)
                        ' A rejected entry sets both boxes to the MIN_VOLTAGE_FORMAT text rather
                        ' than restoring ICHRGUC, and ICHRGUCWriteBox keeps its previous code.
                        ICHRGUCBox.Text = MIN_VOLTAGE_FORMAT
                        ICHRGUCValBox.Text = MIN_VOLTAGE_FORMAT

                    End If
                    ' Both ICHRGUC handlers compare against ICHRGUC and color both boxes, so the
                    ' pair shows one shared state.
                    If (ICHRGUCBox.Text <> Format(ICHRGUC, MIN_VOLTAGE_FORMAT)) Then
                        ICHRGUCBox.BackColor = System.Drawing.Color.PaleGoldenrod
                        ICHRGUCValBox.BackColor = System.Drawing.Color.PaleGoldenrod
                    Else
                        ICHRGUCBox.BackColor = System.Drawing.Color.White
                        ICHRGUCValBox.BackColor = System.Drawing.Color.White
                    End If
                Else

                    ' Unparsable text clears both boxes the same way a rejected entry does.
                    ICHRGUCBox.Text = MIN_VOLTAGE_FORMAT
                    ICHRGUCValBox.Text = MIN_VOLTAGE_FORMAT
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    Private Sub ICHRGUCBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICHRGUCBox.LostFocus
        Try
            ICHRGUCBox_KeyDown(ICHRGUCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the ICHRGUC threshold as a current in A across RSNSC and produces the same three
    ''' outputs as ICHRGUCBox_KeyDown, so the user can edit either box.
    ''' </summary>
    Private Sub ICHRGUCValBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ICHRGUCValBox.KeyDown
        Dim Val1 As Double
        Dim ICHRGUCSet As Double
        Dim ICHRGMax As Double
        Dim ICHRGUCMax As Double
        Dim ICHRGUCMin As Double

        Try
            'Check for value of RSC = 0.  If RSNSC = 0 don't allow conversion of DAC code values.
            If RSNSC = 0.0 Then
                ' The resistor test runs before the key test, so with RSNSC at zero every key
                ' press and every focus loss shows this warning.
                MessageBox.Show("RSNC = 0. Please select Change Resistor Value Button and fix", "Warning", MessageBoxButtons.OK)
                Return
            End If
            ' This limit uses 63.994, not the code range used by ICHRGUCBox; with RSNSC 10 the
            ' limit is 6.3994.
            ICHRGMax = 63.994 / RSNSC
            If e.KeyCode = Keys.Enter And InitDone Then
                If Double.TryParse(ICHRGUCValBox.Text, Val1) Then
                    ICHRGUCMin = -ICHRGMax
                    ICHRGUCMax = ICHRGMax
                    'If the user enters a value that is nearly at an endpoint, snap it to the end point
                    If Val1 >= ICHRGUCMin - Abs(ICHRGUCMin) * TEXTBOX_ENDPOINT_SNAP And Val1 < ICHRGUCMin Then Val1 = ICHRGUCMin
                    If Val1 <= ICHRGUCMax + ICHRGUCMax * TEXTBOX_ENDPOINT_SNAP And Val1 > ICHRGUCMax Then Val1 = ICHRGUCMax

                    If Val1 >= ICHRGUCMin And Val1 <= ICHRGUCMax Then
                        ' Converts amps to volts through RSNSC; with RSNSC 10, the 6.3994 A limit
                        ' becomes 0.063994 before division by IINICHRGMult.
                        Val1 = Val1 * RSNSC / 1000
                        ICHRGUCSet = Math.Round(Val1 / IINICHRGMult, 0)
                        Val1 = ICHRGUCSet
                        ' Only the register form is made unsigned; Val1 keeps the signed code so
                        ' the mV read-back keeps its sign.
                        If ICHRGUCSet < 0.0 Then ICHRGUCSet = 65536 + ICHRGUCSet
                        Val1 = Val1 * IINICHRGMult * 1000
                        ICHRGUCBox.Text = Format(Val1, MIN_VOLTAGE_FORMAT)
                        ' The amp value is recomputed from the rounded code, so the box shows the
                        ' nearest code step rather than the typed number.
                        Val1 = Val1 / RSNSC
                        ICHRGUCValBox.Text = Format(Val1, MIN_VOLTAGE_FORMAT)

                        If (ICHRGUCSet > 4095) Then
                            ICHRGUCWriteBox.Text = Hex(ICHRGUCSet)
                        ElseIf (ICHRGUCSet > 255) Then
                            ICHRGUCWriteBox.Text = "0" & Hex(ICHRGUCSet)
                        ElseIf (ICHRGUCSet > 15) Then
                            ICHRGUCWriteBox.Text = "00" & Hex(ICHRGUCSet)
                        Else : ICHRGUCWriteBox.Text = "000" & Hex(ICHRGUCSet)
                        End If

                    Else
                        MessageBox.Show("Please enter a number between -" & ICHRGMax & "A and " & ICHRGMax & "A", "Warning", MessageBoxButtons.OK)
                        ICHRGUCBox.Text = MIN_VOLTAGE_FORMAT
                        ICHRGUCValBox.Text = MIN_VOLTAGE_FORMAT
                    End If
                    If (ICHRGUCBox.Text <> Format(ICHRGUC, MIN_VOLTAGE_FORMAT)) Then 'Changes color of the text boxes based on user changes.
                        ICHRGUCValBox.BackColor = System.Drawing.Color.PaleGoldenrod
                        ICHRGUCBox.BackColor = System.Drawing.Color.PaleGoldenrod
                    Else
                        ICHRGUCValBox.BackColor = System.Drawing.Color.White
                        ICHRGUCBox.BackColor = System.Drawing.Color.White
                    End If
                Else
                    ICHRGUCBox.Text = MIN_VOLTAGE_FORMAT
                    ICHRGUCValBox.Text = MIN_VOLTAGE_FORMAT
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    Private Sub ICHRGUCValBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICHRGUCValBox.LostFocus
        Try
            ICHRGUCValBox_KeyDown(ICHRGUCValBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Converts a die temperature in C to code = round((T + DieTempOffset) / DieTempLSB), stored as
    ''' 16-bit two's complement. It then shows code × DieTempLSB − DieTempOffset to one decimal.
    ''' </summary>
    Private Sub DTempColdbox_Keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTempColdbox.KeyDown
        Dim Val1 As Double
        Dim DTempMax As Double
        ' The accepted range is fixed in C and does not depend on any resistor.
        Dim DTempMin As Double = -1169.0
        Dim DTemp2 As Double
        DTempMax = 666.1
        Try

            If e.KeyCode = Keys.Enter And InitDone Then
                If Double.TryParse(DTempColdbox.Text, Val1) Then
                    'If the user enters a value that is nearly at an endpoint, snap it to the end point
                    If Val1 >= DTempMin - Abs(DTempMin) * TEXTBOX_ENDPOINT_SNAP And Val1 < DTempMin Then Val1 = DTempMin
                    If Val1 <= DTempMax + DTempMax * TEXTBOX_ENDPOINT_SNAP And Val1 > DTempMax Then Val1 = DTempMax

                    If Val1 >= DTempMin And Val1 <= DTempMax Then
                        DTemp2 = Val1 + DieTempOffset
                        DTemp2 = Math.Round(DTemp2 / DieTempLSB, 0)
                        ' Val1 keeps the signed code for the read-back, so the shown temperature
                        ' undoes the offset correctly for negative codes too.
                        Val1 = DTemp2
                        If (DTemp2 < 0.0) Then DTemp2 = 65536 + DTemp2
                        Val1 = Val1 * DieTempLSB - DieTempOffset
                        DTempColdbox.Text = Format(Val1, "0.0")

                        If (DTemp2 > 4095) Then
                            DTempColdWriteBox.Text = Hex(DTemp2)
                        ElseIf (DTemp2 > 255) Then
                            DTempColdWriteBox.Text = "0" & Hex(DTemp2)
                        ElseIf (DTemp2 > 15) Then
                            DTempColdWriteBox.Text = "00" & Hex(DTemp2)
                        Else : DTempColdWriteBox.Text = "000" & Hex(DTemp2)
                        End If

                    Else : MessageBox.Show("Please enter a number between -1169C and 666.1C", "Warning", MessageBoxButtons.OK)
                        ' A rejected entry is replaced with the fixed -251.4 text, and
                        ' DTempColdWriteBox keeps its previous code.
                        DTempColdbox.Text = Format(-251.4, "0.0")
                    End If
                    ' The comparison uses one-decimal text, so a stored DTempCold that differs
                    ' only past the first decimal counts as unchanged.
                    If (DTempColdbox.Text <> Format(DTempCold, "0.0")) Then
                        DTempColdbox.BackColor = System.Drawing.Color.PaleGoldenrod
                    Else
                        DTempColdbox.BackColor = System.Drawing.Color.White
                    End If
                Else
                    DTempColdbox.Text = Format(-251.4, "0.0")

                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    Private Sub DTempColdBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTempColdbox.LostFocus
        Try
            DTempColdbox_Keydown(DTempColdbox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same conversion as DTempColdbox_Keydown, but writes DTempHotWriteBox and compares
    ''' against DTempHot.
    ''' </summary>
    Private Sub DTempHotbox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTempHotBox.KeyDown
        Dim Val1 As Double
        Dim DTempMax As Double
        Dim DTempMin As Double = -1169.0
        Dim DTemp2 As Double
        DTempMax = 666.1
        Try

            If e.KeyCode = Keys.Enter And InitDone Then
                If Double.TryParse(DTempHotBox.Text, Val1) Then
                    'If the user enters a value that is nearly at an endpoint, snap it to the end point
                    If Val1 >= DTempMin - Abs(DTempMin) * TEXTBOX_ENDPOINT_SNAP And Val1 < DTempMin Then Val1 = DTempMin
                    If Val1 <= DTempMax + DTempMax * TEXTBOX_ENDPOINT_SNAP And Val1 > DTempMax Then Val1 = DTempMax

                    ' Acceptance is set by DTempMin and DTempMax declared above, not by the
                    ' numbers in the warning text.
                    If Val1 >= DTempMin And Val1 <= DTempMax Then
                        DTemp2 = Val1 + DieTempOffset
                        DTemp2 = Math.Round(DTemp2 / DieTempLSB, 0)
                        Val1 = DTemp2
                        If (DTemp2 < 0.0) Then DTemp2 = 65536 + DTemp2
                        Val1 = Val1 * DieTempLSB - DieTempOffset
                        DTempHotBox.Text = Format(Val1, "0.0")

                        If (DTemp2 > 4095) Then
                            DTempHotWriteBox.Text = Hex(DTemp2)
                        ElseIf (DTemp2 > 255) Then
                            DTempHotWriteBox.Text = "0" & Hex(DTemp2)
                        ElseIf (DTemp2 > 15) Then
                            DTempHotWriteBox.Text = "00" & Hex(DTemp2)
                        Else : DTempHotWriteBox.Text = "000" & Hex(DTemp2)
                        End If

                    Else : MessageBox.Show("Please enter a number between -251.4C and 666.1C", "Warning", MessageBoxButtons.OK)
                        ' A rejected or unparsable entry becomes -251.4, and DTempHotWriteBox
                        ' keeps its previous code.
                        DTempHotBox.Text = Format(-251.4, "0.0")
                    End If
                    If (DTempHotBox.Text <> Format(DTempHot, "0.0")) Then
                        DTempHotBox.BackColor = System.Drawing.Color.PaleGoldenrod
                    Else
                        DTempHotBox.BackColor = System.Drawing.Color.White
                    End If
                Else
                    DTempHotBox.Text = Format(-251.4, "0.0")

                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    Private Sub DTempHotBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTempHotBox.LostFocus
        Try
            DTempHotbox_KeyDown(DTempHotBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Converts an ESR entry in mOhms to an unsigned code = round(ESR × ESRDivider × ESRRatio /
    ''' RSNSC), then shows the ESR that code represents.
    ''' </summary>
    Private Sub ESRHIBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ESRHIBox.KeyDown
        Dim Val2 As Double
        Dim ESR2 As Double
        Dim ESRMin As Double
        Dim ESRRatio As Double

        Try

            ' ESRRatio is the RloCAP1 share of the RloCAP1/RupCAP1 divider; with 100 and 300 it is
            ' 0.25, which makes the accepted ESR range four times larger. A RloCAP1 of 0 or -1
            ' gives a ratio of 1.
            If ((RloCAP1 <> -1.0) And (RloCAP1 <> 0.0)) Then
                ESRRatio = RloCAP1 / (RloCAP1 + RupCAP1)
            Else : ESRRatio = 1.0
            End If
            If (RSNSC = 0.0) Then
                MessageBox.Show("RSNSC resistor must be greater than 0", "Warning", MessageBoxButtons.OK)
                Return
            End If
            ' Despite its name, ESRMin holds the upper limit: the ESR of full-scale code 65535,
            ' divided by the ratio and rounded to three decimals.
            ESRMin = 65535 * RSNSC / ESRDivider   'Over full Dac Code range
            ESRMin = ESRMin / ESRRatio
            ESRMin = Math.Round(ESRMin, 3)
            Dim ESRMax As Double
            Dim ESRLow As Double = 0.0
            ESRMax = ESRMin
            If e.KeyCode = Keys.Enter And InitDone Then
                If (Double.TryParse(ESRHIBox.Text, Val2)) Then
                    ' With ESRLow at 0, the snap band below it is empty, so any negative entry is
                    ' rejected.
                    If Val2 >= ESRLow - Abs(ESRLow) * TEXTBOX_ENDPOINT_SNAP And Val2 < ESRLow Then Val2 = ESRLow
                    If Val2 <= ESRMax + ESRMax * TEXTBOX_ENDPOINT_SNAP And Val2 > ESRMax Then Val2 = ESRMax
                    If Val2 >= ESRLow And Val2 <= ESRMax Then
                        ESR2 = Val2 * ESRDivider * ESRRatio
                        ' There is no two's-complement step here; entries from 0 to ESRMax give
                        ' codes from 0 up to about 65535.
                        ESR2 = Math.Round(ESR2 / RSNSC, 0)
                        Val2 = ESR2
                        Val2 = Val2 * RSNSC / ESRDivider
                        Val2 = Val2 / ESRRatio

                        ESRHIBox.Text = Format(Val2, MIN_VOLTAGE_FORMAT)

                        If (ESR2 > 4095) Then
                            ESRHIWriteBox.Text = Hex(ESR2)
                        ElseIf (ESR2 > 255) Then
                            ESRHIWriteBox.Text = "0" & Hex(ESR2)
                        ElseIf (ESR2 > 15) Then
                            ESRHIWriteBox.Text = "00" & Hex(ESR2)
                        Else : ESRHIWriteBox.Text = "000" & Hex(ESR2)
                        End If

                    Else
                        MessageBox.Show("Please enter a number between 0mOhms and " & ESRMin & "mOhms", "Warning", MessageBoxButtons.OK)
                        ' A rejected entry resets the box to 0, and ESRHIWriteBox keeps its
                        ' previous code.
                        ESRHIBox.Text = Format(0, MIN_VOLTAGE_FORMAT)
                    End If
                    If (ESRHIBox.Text <> Format(ESRHi, MIN_VOLTAGE_FORMAT)) Then
                        ESRHIBox.BackColor = System.Drawing.Color.PaleGoldenrod
                    Else
                        ESRHIBox.BackColor = System.Drawing.Color.White
                    End If
                Else
                    ESRHIBox.Text = Format(0, MIN_VOLTAGE_FORMAT)

                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    Private Sub ESRHIBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESRHIBox.LostFocus
        Try
            ESRHIBox_KeyDown(ESRHIBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Builds a scale factor LoadMult from the resistor network and the VCAPMaxBox voltage. It then
    ''' converts a capacitance entry to an unsigned code in steps of RT × LoadMult × ZSCAPLSB and
    ''' shows the rounded capacitance.
    ''' </summary>
    Private Sub CAPLOBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPLOBox.KeyDown
        Dim Val2 As Double
        Dim Cap As Double
        Dim Cap2 As Double
        Dim CapCode2 As Double
        Dim RMult As Double
        Dim CapMult As Double
        Dim RBalMult As Double
        Dim RextMult As Double
        Dim LoadMult As Double
        Dim Vbat As Double
        Dim CapError As Double
        Dim RFactor As Double

        Try
            ' RITST and RT are both used as divisors below, so a zero value stops the handler
            ' before any box changes.
            If (RITST = 0.0) Then
                MessageBox.Show("RITST resistor must be greater than 0", "Warning", MessageBoxButtons.OK)
                Return
            End If
            If (RT = 0.0) Then
                MessageBox.Show("RT resistor must be greater than 0", "Warning", MessageBoxButtons.OK)
                Return
            End If
            If e.KeyCode = Keys.Enter And InitDone Then
                ' CType throws on non-numeric VCAPMaxBox text; the outer Catch then ends the
                ' handler with no box changed.
                Vbat = CType(VCAPMaxBox.Text, Double)

                If ((RupCAP1 > 0) And (RloCAP1 > 0)) Then
                    ' CapError is 0.1 referred through the RloCAP1/RupCAP1 divider. With 100 and
                    ' 300 it is 0.4, so the resistor terms below are used only when Vbat exceeds
                    ' 1.8.
                    CapError = (RloCAP1 + RupCAP1) * 0.1 / RloCAP1
                Else : CapError = 0.1
                End If
                If Vbat > (CapError * 2 + 1) Then
                    ' Each term is (Vbat − CapError) over a resistance. The RBal and REXT terms
                    ' are scaled by 1000, and the CAP1, RBal and REXT terms drop to 0 when their
                    ' resistors are not positive.
                    RMult = (Vbat - CapError) / (RloVCAP + RupVCAP)
                    If ((RloCAP1 > 0) And (RupCAP1 > 0)) Then
                        CapMult = (Vbat - CapError) / (RloCAP1 + RupCAP1)
                    Else : CapMult = 0
                    End If
                    If RBal > 0 Then
                        RBalMult = (Vbat - CapError) * 1000 / RBal
                    Else
                        RBalMult = 0
                    End If
                    If REXT > 0 Then
                        RextMult = (Vbat - CapError) * 1000 / REXT
                    Else : RextMult = 0
                    End If
                    LoadMult = RMult + CapMult + RBalMult + RextMult
                Else : LoadMult = 0
                End If
                ' The 1200/RITST term is added in every case, including when Vbat is too low for
                ' the other terms.
                LoadMult = LoadMult + 1200 / RITST

                ' Cap is the capacitance of full-scale code 65535 and serves as the upper bound
                ' for the entry.
                Cap = 65535 * RT * LoadMult * ZSCAPLSB '56 microamp current source
                ' Under the mF label, the bound is multiplied by 10 and the mF branch below
                ' divides by the same 10, so both units map onto one code scale.
                If Cap_Lo_Units_Label.Text = "mF" Then
                    Cap = Cap * 10
                End If
                CAPRead.Text = MeasCapRead
                Try
                    ' An unreadable MeasCapRead gives 0 instead of ending the handler.
                    CapCode2 = Convert.ToInt32(MeasCapRead, 16)
                Catch
                    CapCode2 = 0
                End Try

                RFactor = Convert.ToDouble(RT)
                If Double.TryParse(CAPLOBox.Text, Val2) Then
                    If ((Val2 >= 0) And (Val2 <= Cap)) Then
                        If Cap_Lo_Units_Label.Text = "mF" Then
                            Val2 = Val2 / (RT * LoadMult * ZSCAPLSB)
                            Val2 = Val2 / 10
                            ' Val2 now holds the code, and Cap2 rebuilds the shown capacitance
                            ' from it.
                            Val2 = Math.Round(Val2, 0)
                            Cap2 = Val2 * RT * LoadMult
                            Cap2 = Cap2 * 10
                            CAPLOBox.Text = Format(Cap2 * ZSCAPLSB, "0.00")
                        Else
                            Val2 = Val2 / (RT * LoadMult * ZSCAPLSB)
                            Val2 = Math.Round(Val2, 0)
                            Cap2 = Val2 * RT * LoadMult * ZSCAPLSB
                            If Cap2 * ZSCAPLSB >= 10 Then
                                CAPLOBox.Text = Format(Cap2, "0.00")
                            Else : CAPLOBox.Text = Format(Cap2, MIN_VOLTAGE_FORMAT)
                            End If
                        End If
                        ' The code is unsigned here; padding works as in the other handlers.
                        If (Val2 > 4095) Then
                            CAPLOWriteBox.Text = Hex(Val2)
                        ElseIf Val2 > 255 Then
                            CAPLOWriteBox.Text = "0" & Hex(Val2)
                        ElseIf Val2 > 15 Then
                            CAPLOWriteBox.Text = "00" & Hex(Val2)
                        Else : CAPLOWriteBox.Text = "000" & Hex(Val2)
                        End If
                    Else
                        ' The units for the message and the reset come from whether CheckCAPScale
                        ' is LightCoral, not from Cap_Lo_Units_Label. True goes with the mF
                        ' message.
                        If CheckCAPScale.BackColor = LightCoral Then
                            MessageBox.Show("Please enter a number between 0mF and " & Cap & "mF", "Warning", MessageBoxButtons.OK)
                            CAPLOBox.Text = Format(0, "0.00")
                            Set_Cap_Units(True)
                        Else
                            MessageBox.Show("Please enter a number between 0F and " & Cap & "F", "Warning", MessageBoxButtons.OK)
                            CAPLOBox.Text = Format(0, MIN_VOLTAGE_FORMAT)
                            Set_Cap_Units(False)
                        End If
                    End If
                Else
                    If CheckCAPScale.BackColor = LightCoral Then
                        CAPLOBox.Text = Format(0, "0.00")
                        Set_Cap_Units(True)
                    Else
                        CAPLOBox.Text = Format(0, MIN_VOLTAGE_FORMAT)
                        Set_Cap_Units(False)
                    End If
                End If
                ' The highlight reads Cap_Units_Label and compares with the format that unit uses.
                ' A label that is neither mF nor F leaves the box white.
                If (Cap_Units_Label.Text = "mF") And (CAPLOBox.Text <> Format(CAPLo, "0.00")) Then
                    CAPLOBox.BackColor = System.Drawing.Color.PaleGoldenrod
                ElseIf (Cap_Units_Label.Text = "F") And (CAPLOBox.Text <> Format(CAPLo, MIN_VOLTAGE_FORMAT)) Then
                    CAPLOBox.BackColor = System.Drawing.Color.PaleGoldenrod
                Else
                    CAPLOBox.BackColor = System.Drawing.Color.White
                End If
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving the box reruns the whole conversion, including the VCAPMaxBox read, so non-numeric
    ''' text there also stops each focus-loss commit.
    ''' </summary>
    Private Sub CAPLOBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAPLOBox.LostFocus
        Try
            CAPLOBox_KeyDown(CAPLOBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub


End Class
