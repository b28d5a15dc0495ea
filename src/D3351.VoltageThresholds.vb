' Turns numbers typed into the form's limit boxes into signed 16-bit counts and mirrors each count
' as four hex digits in a paired write box. Each KeyDown handler does the work when Enter is
' pressed after InitDone is set. It parses the text, snaps near misses onto the range ends,
' divides by a step size, rounds and clamps, then shows the value the count stands for and writes
' the two's-complement hex. The matching LostFocus handler replays that path with a made-up Enter,
' so leaving a box commits it the same way. A box turns PaleGoldenrod while its text differs from
' the stored field of the same name (GPIUV, VINOV and so on) and White once they match, and every
' handler passes exceptions to Handle_Exception.
Option Strict On
Option Explicit On
Imports System.Math

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>Code performed at GPIUVBox KeyDown event</summary>
    Private Sub GPIUVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GPIUVBox.KeyDown
        ' Min and Max bound what the box accepts, and each count is worth 0.0001828. Because 32767
        ' counts reach only 5.9898, entries between about 5.99 and 6.0127 pass the range test but
        ' are then cut down by the clamp below, and the same happens on the negative side.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -6.0127
        Max = 6.0127
        Try
            ' Only Enter acts, and only once InitDone is True, so text placed in the box before
            ' then is neither checked nor converted.
            If e.KeyCode = Keys.Enter And InitDone = True Then
                ' Text that does not parse as a Double skips the conversion and the colour update,
                ' and the Else branch at the end resets it to "0.0000".
                If Double.TryParse(GPIUVBox.Text, G) Then
                    ' A value below Min by no more than Abs(Min) times TEXTBOX_ENDPOINT_SNAP is
                    ' pulled up to Min instead of being refused. Anything further out stays as
                    ' typed and fails the range test below.
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    ' This is the same snap on the upper side. Max is positive here, so Max times
                    ' TEXTBOX_ENDPOINT_SNAP gives the same margin as on the low side.
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    ' After snapping, only values inside Min..Max are converted; any other value
                    ' gets the warning and a reset.
                    If G >= Min And G <= Max Then
                        Value = G
                        ' Math.Round with zero digits rounds halves to the even count. Example:
                        ' 1.0 / 0.0001828 = 5470.57, which rounds to 5471.
                        Value = Round(Value / 0.0001828, 0)
                        ' Holds the count to the signed 16-bit range. 6.0127 / 0.0001828 is about
                        ' 32892, so it is cut to 32767, and -6.0127 is cut to -32768.
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        ' G keeps the signed count for the redisplay, while Value is turned into
                        ' its unsigned form for the hex text.
                        G = Value
                        ' Adding 65536 gives the two's-complement pattern of a negative count:
                        ' -5471 becomes 60065 (EAA1 hex), and -32768 becomes 32768 (8000 hex).
                        ' Value now always lies in 0..65535.
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        ' The box shows the value the count stands for, not the typed one. For
                        ' example, 5471 × 0.0001828 formats as 1.0001, 32767 gives 5.9898, and
                        ' -32768 gives -5.9900.
                        G = G * 0.0001828
                        GPIUVBox.Text = Format(G, "0.0000")
                        ' The branches left-pad Hex so that the write box always holds four
                        ' digits: 5471 gives 155F, 200 gives 00C8, and 0 gives 0000.
                        If Value > 4095 Then
                            GPIUVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            GPIUVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            GPIUVWriteBox.Text = "00" & Hex(Value)
                        Else
                            GPIUVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        ' Reached when the text parsed but still lay outside the range after
                        ' snapping. The box is reset to "0.0000" rather than to the stored GPIUV,
                        ' and GPIUVWriteBox keeps its earlier text.
                        MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                        GPIUVBox.Text = "0.0000"
                    End If
                    ' This check runs on whatever text the box now holds, so a reset to "0.0000"
                    ' still marks the box whenever GPIUV is not zero. Both sides use the same
                    ' format string, so equal values compare equal as strings.
                    If GPIUVBox.Text <> Format(GPIUV, "0.0000") Then
                        GPIUVBox.BackColor = Color.PaleGoldenrod
                    Else
                        GPIUVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text is reset here without touching the write box or the
                    ' background colour.
                    GPIUVBox.Text = "0.0000"
                End If
            End If
        Catch ex As Exception
            ' Any exception raised while converting or updating the controls goes to
            ' Handle_Exception, and the event ends there.
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at GPIUVBox LostFocus event</summary>
    Private Sub GPIUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GPIUVBox.LostFocus
        Try
            ' Leaving the box runs the KeyDown path as if Enter were pressed, so a value typed
            ' without Enter is still checked and written to GPIUVWriteBox. After a real Enter the
            ' logic runs a second time on the already quantized text. Rounding that text to four
            ' decimals moves it by under a third of a 0.0001828 step, so the second pass gives the
            ' same count.
            GPIUVBox_KeyDown(GPIUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at GPIOVBox KeyDown event</summary>
    Private Sub GPIOVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GPIOVBox.KeyDown
        ' Follows the same steps as the GPIUVBox handler, with the same ±6.0127 range and
        ' 0.0001828 step. The hex goes to GPIOVWriteBox and the colour is judged against GPIOV.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -6.0127
        Max = 6.0127
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(GPIOVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        Value = G
                        ' Negative input works the same way: -1.0 rounds to -5471, and the offset
                        ' below turns that into 60065.
                        Value = Round(Value / 0.0001828, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        G = G * 0.0001828
                        GPIOVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            GPIOVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            GPIOVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            GPIOVWriteBox.Text = "00" & Hex(Value)
                        Else
                            GPIOVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                        ' Out-of-range input resets this box to "0.0000", not to the stored GPIOV.
                        GPIOVBox.Text = "0.0000"
                    End If
                    If GPIOVBox.Text <> Format(GPIOV, "0.0000") Then
                        GPIOVBox.BackColor = Color.PaleGoldenrod
                    Else
                        GPIOVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text is also reset to "0.0000", and neither the write box nor the
                    ' colour changes.
                    GPIOVBox.Text = "0.0000"
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at GPIOVBox LostFocus event</summary>
    Private Sub GPIOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GPIOVBox.LostFocus
        Try
            ' The synthetic Enter lets losing focus commit the GPIOVBox entry the same way a key
            ' press would.
            GPIOVBox_KeyDown(GPIOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VINUVBox KeyDown event</summary>
    Private Sub VINUVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VINUVBox.KeyDown
        ' Works like the GPIUVBox handler, but the range is ±72.415 and the step is VINVOUTLSB,
        ' which the VIN and VOUT boxes all share. Whether the clamp to ±32767 counts cuts into
        ' that range depends on the value of VINVOUTLSB.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -72.415
        Max = 72.415
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(VINUVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        Value = G
                        ' The entry becomes a whole number of VINVOUTLSB steps, with halves
                        ' rounding to the even count.
                        Value = Round(Value / VINVOUTLSB, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        ' The signed count times VINVOUTLSB is the value shown back in the box.
                        G = G * VINVOUTLSB
                        VINUVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            VINUVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            VINUVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            VINUVWriteBox.Text = "00" & Hex(Value)
                        Else
                            VINUVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        ' Unlike the GPIO and VCAP boxes, these boxes handle out-of-range input by
                        ' restoring the stored VINUV. The colour check that follows then finds a
                        ' match and sets White.
                        MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                        VINUVBox.Text = Format(VINUV, "0.0000")
                    End If
                    If VINUVBox.Text <> Format(VINUV, "0.0000") Then
                        VINUVBox.BackColor = Color.PaleGoldenrod
                    Else
                        VINUVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text likewise brings back the stored VINUV, without updating the
                    ' write box or the colour.
                    VINUVBox.Text = Format(VINUV, "0.0000")
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VINUVBox LostFocus event</summary>
    Private Sub VINUVBox_Lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VINUVBox.LostFocus
        Try
            ' Losing focus commits VINUVBox through the same KeyDown path.
            VINUVBox_KeyDown(VINUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VINOVBox KeyDown event</summary>
    Private Sub VINOVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VINOVBox.KeyDown
        ' Runs the same conversion as VINUVBox with VINVOUTLSB and ±72.415. VINOV is the value
        ' that gets restored and compared, and VINOVWriteBox receives the hex.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -72.415
        Max = 72.415
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(VINOVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        Value = G
                        ' This is the same halves-to-even rounding, so the result is the count
                        ' whose step multiple lies nearest the entry.
                        Value = Round(Value / VINVOUTLSB, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        G = G * VINVOUTLSB
                        VINOVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            VINOVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            VINOVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            VINOVWriteBox.Text = "00" & Hex(Value)
                        Else
                            VINOVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                        ' Out-of-range input restores VINOV, which leaves the box White after the
                        ' comparison.
                        VINOVBox.Text = Format(VINOV, "0.0000")
                    End If
                    If VINOVBox.Text <> Format(VINOV, "0.0000") Then
                        VINOVBox.BackColor = Color.PaleGoldenrod
                    Else
                        VINOVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text restores VINOV and leaves the write box unchanged.
                    VINOVBox.Text = Format(VINOV, "0.0000")
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VINOVBox LostFocus event</summary>
    Private Sub VINOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VINOVBox.LostFocus
        Try
            ' Losing focus commits VINOVBox as if Enter had been pressed.
            VINOVBox_KeyDown(VINOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VCAPUVBox KeyDown event</summary>
    Private Sub VCAPUVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPUVBox.KeyDown
        ' Accepts ±48.3641 and converts it with the VCAPLSB step. Like the GPIO boxes, it resets
        ' rejected input to "0.0000" instead of the stored VCAPUV.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -48.3641
        Max = 48.3641
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(VCAPUVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        Value = G
                        ' Rounds to the nearest whole VCAPLSB count, and the clamp on the next
                        ' line keeps that count inside -32768..32767.
                        Value = Round(Value / VCAPLSB, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        ' The redisplayed value is the clamped count times VCAPLSB, so the box may
                        ' differ slightly from what was typed.
                        G = G * VCAPLSB
                        VCAPUVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            VCAPUVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            VCAPUVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            VCAPUVWriteBox.Text = "00" & Hex(Value)
                        Else
                            VCAPUVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -48.3641 and 48.3641", "Warning", MessageBoxButtons.OK)
                        ' After this reset the comparison below still runs, so the box turns
                        ' PaleGoldenrod unless VCAPUV formats as "0.0000".
                        VCAPUVBox.Text = "0.0000"
                    End If
                    If VCAPUVBox.Text <> Format(VCAPUV, "0.0000") Then
                        VCAPUVBox.BackColor = Color.PaleGoldenrod
                    Else
                        VCAPUVBox.BackColor = Color.White
                    End If
                Else
                    VCAPUVBox.Text = "0.0000"
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VCAPUVBox LostFocus event</summary>
    Private Sub VCAPUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPUVBox.LostFocus
        ' Losing focus commits VCAPUVBox through the KeyDown path.
        Try
            VCAPUVBox_KeyDown(VCAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VCAPOVBox KeyDown event</summary>
    Private Sub VCAPOVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPOVBox.KeyDown
        ' Converts with the same range and VCAPLSB step as VCAPUVBox, checks against VCAPOV, and
        ' writes the hex to VCAPOVWriteBox.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -48.3641
        Max = 48.3641
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(VCAPOVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        Value = G
                        ' Halves round to the even count here as well.
                        Value = Round(Value / VCAPLSB, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        G = G * VCAPLSB
                        VCAPOVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            VCAPOVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            VCAPOVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            VCAPOVWriteBox.Text = "00" & Hex(Value)
                        Else
                            VCAPOVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -48.3641 and 48.3641", "Warning", MessageBoxButtons.OK)
                        ' Out-of-range input resets the box to "0.0000", not to VCAPOV.
                        VCAPOVBox.Text = "0.0000"
                    End If
                    If VCAPOVBox.Text <> Format(VCAPOV, "0.0000") Then
                        VCAPOVBox.BackColor = Color.PaleGoldenrod
                    Else
                        VCAPOVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text is reset to "0.0000" with no colour update.
                    VCAPOVBox.Text = "0.0000"
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VCAPOVBox LostFocus event</summary>
    Private Sub VCAPOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPOVBox.LostFocus
        Try
            ' Losing focus commits VCAPOVBox the same way.
            VCAPOVBox_KeyDown(VCAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VOUTUVBox KeyDown event</summary>
    Private Sub VOUTUVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VOUTUVBox.KeyDown
        ' Uses the same ±72.415 range and VINVOUTLSB step as the VIN boxes, restores VOUTUV on
        ' rejection, and writes the hex to VOUTUVWriteBox.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -72.415
        Max = 72.415
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(VOUTUVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        ' Divides and rounds in a single step, which gives the same result as the
                        ' two-step form in the other handlers.
                        Value = Round(G / VINVOUTLSB, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        G = G * VINVOUTLSB
                        VOUTUVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            VOUTUVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            VOUTUVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            VOUTUVWriteBox.Text = "00" & Hex(Value)
                        Else
                            VOUTUVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                        ' Out-of-range input restores VOUTUV, so the box turns White.
                        VOUTUVBox.Text = Format(VOUTUV, "0.0000")
                    End If
                    If VOUTUVBox.Text <> Format(VOUTUV, "0.0000") Then
                        VOUTUVBox.BackColor = Color.PaleGoldenrod
                    Else
                        VOUTUVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text restores VOUTUV without touching VOUTUVWriteBox.
                    VOUTUVBox.Text = Format(VOUTUV, "0.0000")
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VOUTUVBox LostFocus event</summary>
    Private Sub VOUTUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VOUTUVBox.LostFocus
        Try
            ' Losing focus commits VOUTUVBox as if Enter had been pressed.
            VOUTUVBox_KeyDown(VOUTUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VOUTOVBox KeyDown event</summary>
    Private Sub VOUTOVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VOUTOVBox.KeyDown
        ' Behaves like the VOUTUVBox handler but works against VOUTOV and VOUTOVWriteBox.
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -72.415
        Max = 72.415
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(VOUTOVBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then
                        ' The count is the entry divided by VINVOUTLSB, rounded with halves going
                        ' to the even count.
                        Value = Round(G / VINVOUTLSB, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If
                        G = G * VINVOUTLSB
                        VOUTOVBox.Text = Format(G, "0.0000")
                        If Value > 4095 Then
                            VOUTOVWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            VOUTOVWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            VOUTOVWriteBox.Text = "00" & Hex(Value)
                        Else
                            VOUTOVWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                        ' Out-of-range input restores VOUTOV.
                        VOUTOVBox.Text = Format(VOUTOV, "0.0000")
                    End If
                    If VOUTOVBox.Text <> Format(VOUTOV, "0.0000") Then
                        VOUTOVBox.BackColor = Color.PaleGoldenrod
                    Else
                        VOUTOVBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text restores VOUTOV, and the write box and colour stay as they
                    ' were.
                    VOUTOVBox.Text = Format(VOUTOV, "0.0000")
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at VOUTOVBox LostFocus event</summary>
    Private Sub VOUTOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VOUTOVBox.LostFocus
        Try
            ' Losing focus commits VOUTOVBox through the KeyDown path.
            VOUTOVBox_KeyDown(VOUTOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at IINOCBox KeyDown event</summary>
    Private Sub IINOCBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles IINOCBox.KeyDown
        ' The warning gives this range of ±64.977 in mV. Each count is worth IINICHRGMult × 1000
        ' in the box's unit, and IINOCBox, IINOCValBox and the comparison all use
        ' MIN_VOLTAGE_FORMAT instead of "0.0000".
        Dim Value As Double
        Dim G As Double
        Dim Min As Double
        Dim Max As Double
        Min = -64.977
        Max = 64.977
        Try
            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Double.TryParse(IINOCBox.Text, G) Then
                    If G >= (Min - Abs(Min) * TEXTBOX_ENDPOINT_SNAP) And G < Min Then
                        G = Min
                    End If
                    If G <= (Max + (Max * TEXTBOX_ENDPOINT_SNAP)) And G > Max Then
                        G = Max
                    End If
                    If G >= Min And G <= Max Then

                        Value = G / 1000
                        Value = Round(Value / IINICHRGMult, 0)
                        Value = Math.Max(-32768.0, Math.Min(32767.0, Value))
                        G = Value
                        If Value < 0 Then
                            Value = 65536.0# + Value
                        End If

                        ' The clamped signed count times IINICHRGMult times 1000 gives the value
                        ' shown back in IINOCBox.
                        G = G * IINICHRGMult * 1000
                        IINOCBox.Text = Format(G, MIN_VOLTAGE_FORMAT)
                        ' IINOCValBox gets the shown value divided by RSNSI. The division runs
                        ' only when RSNSI is positive; for zero or a negative value a warning
                        ' appears instead.
                        If RSNSI > 0.0 Then
                            G = G / RSNSI
                            IINOCValBox.Text = Format(G, MIN_VOLTAGE_FORMAT)
                        Else
                            MessageBox.Show("RSNSI = 0, Please set RSNSI value Greater than 0", "Warning", MessageBoxButtons.OK)
                            ' Without a usable RSNSI, IINOCValBox falls back to the stored IINOC
                            ' in the same format, while IINOCBox and the write box still take the
                            ' new value.
                            IINOCValBox.Text = Format(IINOC, MIN_VOLTAGE_FORMAT)
                        End If


                        ' The same four-digit padding applies. The count is held to -32768..32767,
                        ' so Value stays within 0..65535 after the offset.
                        If Value > 4095 Then
                            IINOCWriteBox.Text = Hex(Value)
                        ElseIf Value > 255 Then
                            IINOCWriteBox.Text = "0" & Hex(Value)
                        ElseIf Value > 15 Then
                            IINOCWriteBox.Text = "00" & Hex(Value)
                        Else
                            IINOCWriteBox.Text = "000" & Hex(Value)
                        End If
                    Else
                        ' Out-of-range input restores IINOC in IINOCBox, but IINOCValBox and
                        ' IINOCWriteBox keep their earlier text.
                        MessageBox.Show("Please enter a number between -64.977 and 64.977mV", "Warning", MessageBoxButtons.OK)
                        IINOCBox.Text = Format(IINOC, MIN_VOLTAGE_FORMAT)
                    End If
                    ' Only the IINOCBox text is compared with IINOC, and both boxes take the
                    ' resulting colour together.
                    If IINOCBox.Text <> Format(IINOC, MIN_VOLTAGE_FORMAT) Then
                        IINOCBox.BackColor = Color.PaleGoldenrod
                        IINOCValBox.BackColor = Color.PaleGoldenrod
                    Else
                        IINOCBox.BackColor = Color.White
                        IINOCValBox.BackColor = Color.White
                    End If
                Else
                    ' Unparsable text restores IINOC in IINOCBox only.
                    IINOCBox.Text = Format(IINOC, MIN_VOLTAGE_FORMAT)
                End If
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>Code performed at IINOCBox LostFocus event</summary>
    Private Sub IINOCBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IINOCBox.LostFocus
        Try
            ' Losing focus commits IINOCBox, and with it the RSNSI division and the hex write, as
            ' if Enter had been pressed.
            IINOCBox_KeyDown(IINOCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

End Class
