' Handles the alarm-threshold window and the resistor tuning entries of this form. Apply parses
' every threshold box into shared fields, replays each box's Enter-key handler, then passes each
' register with its write box to WriteRegisterTextBox, reads each register back into its read box
' and resets the highlight colors. Cancel refills the boxes from those fields, and Restore loads
' defaults, refills the boxes and then runs Apply. The TextChanged handlers on the resistor
' entries put the stored value back when the text cannot be used, and color an entry PaleGoldenrod
' while its text differs from the stored value.
Option Explicit On
Imports System
Imports System.Drawing
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic
Imports System.ComponentModel.ByteConverter
Partial Class D3351
    Inherits System.Windows.Forms.Form

#Region "Alarm Window Functions"

    Private Sub cmdAApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAApply.Click
        'Computes values to be written to threshold registers
        Try
            VINUV = Convert.ToDouble(VINUVBox.Text)
            VINOV = Convert.ToDouble(VINOVBox.Text)
            VOUTUV = Convert.ToDouble(VOUTUVBox.Text)
            VOUTOV = Convert.ToDouble(VOUTOVBox.Text)
            IINOC = Convert.ToDouble(IINOCBox.Text)
            VCAPUV = Convert.ToDouble(VCAPUVBox.Text)
            VCAPOV = Convert.ToDouble(VCAPOVBox.Text)
            ICHRGUC = Convert.ToDouble(ICHRGUCBox.Text)
            ESRHi = Convert.ToDouble(ESRHIBox.Text)
            CAPLo = Convert.ToDouble(CAPLOBox.Text)
            CAPUV = Convert.ToDouble(CAPUVBox.Text)
            CAPOV = Convert.ToDouble(CAPOVBox.Text)
            GPIUV = Convert.ToDouble(GPIUVBox.Text)
            GPIOV = Convert.ToDouble(GPIOVBox.Text)
            DTempCold = Convert.ToDouble(DTempColdbox.Text)
            DTempHot = Convert.ToDouble(DTempHotBox.Text)

            ' Calls each box's KeyDown handler with Keys.Return, which runs the same code as
            ' pressing Enter in that box. This happens after all fields are parsed and before any
            ' register is written, so whatever those handlers do is finished before the writes
            ' start.
            VCAPUVBox_KeyDown(VCAPUVBox, New KeyEventArgs(Keys.Return))
            VCAPOVBox_KeyDown(VCAPOVBox, New KeyEventArgs(Keys.Return))
            VINUVBox_KeyDown(VINUVBox, New KeyEventArgs(Keys.Return))
            VINOVBox_KeyDown(VINOVBox, New KeyEventArgs(Keys.Return))
            VOUTUVBox_KeyDown(VOUTUVBox, New KeyEventArgs(Keys.Return))
            VOUTOVBox_KeyDown(VOUTOVBox, New KeyEventArgs(Keys.Return))
            IINOCBox_KeyDown(IINOCBox, New KeyEventArgs(Keys.Return))
            ICHRGUCBox_KeyDown(ICHRGUCBox, New KeyEventArgs(Keys.Return))
            ESRHIBox_KeyDown(ESRHIBox, New KeyEventArgs(Keys.Return))
            CAPLOBox_KeyDown(CAPLOBox, New KeyEventArgs(Keys.Return))
            CAPUVBox_KeyDown(CAPUVBox, New KeyEventArgs(Keys.Return))
            CAPOVBox_KeyDown(CAPOVBox, New KeyEventArgs(Keys.Return))
            GPIUVBox_KeyDown(GPIUVBox, New KeyEventArgs(Keys.Return))
            GPIOVBox_KeyDown(GPIOVBox, New KeyEventArgs(Keys.Return))
            DTempColdbox_Keydown(DTempColdbox, New KeyEventArgs(Keys.Return))
            DTempHotbox_KeyDown(DTempHotBox, New KeyEventArgs(Keys.Return))
            'Writes values in ALTER window to alarm thresholds and updates ALTER window
            WriteRegisterTextBox(LTC3351_VIN_UV_LVL_REG, VINUVWriteBox)
            WriteRegisterTextBox(LTC3351_VIN_OV_LVL_REG, VINOVWriteBox)
            WriteRegisterTextBox(LTC3351_VOUT_UV_LVL_REG, VOUTUVWriteBox)
            WriteRegisterTextBox(LTC3351_VOUT_OV_LVL_REG, VOUTOVWriteBox)
            WriteRegisterTextBox(LTC3351_IIN_OC_LVL_REG, IINOCWriteBox)
            WriteRegisterTextBox(LTC3351_ICHG_UC_LVL_REG, ICHRGUCWriteBox)
            WriteRegisterTextBox(LTC3351_VCAP_UV_LVL_REG, VCAPUVWriteBox)
            WriteRegisterTextBox(LTC3351_VCAP_OV_LVL_REG, VCAPOVWriteBox)
            WriteRegisterTextBox(LTC3351_ESR_HI_LVL_REG, ESRHIWriteBox)
            WriteRegisterTextBox(LTC3351_CAP_LO_LVL_REG, CAPLOWriteBox)
            WriteRegisterTextBox(LTC3351_CAP_UV_LVL_REG, CAPUVWriteBox)
            WriteRegisterTextBox(LTC3351_CAP_OV_LVL_REG, CAPOVWriteBox)
            WriteRegisterTextBox(LTC3351_GPI_UV_LVL_REG, GPIUVWriteBox)
            WriteRegisterTextBox(LTC3351_GPI_OV_LVL_REG, GPIOVWriteBox)
            WriteRegisterTextBox(LTC3351_DTEMP_COLD_LVL_REG, DTempColdWriteBox)
            WriteRegisterTextBox(LTC3351_DTEMP_HOT_LVL_REG, DTempHotWriteBox)
            ' Read-back starts only after all sixteen writes have finished, so every read box
            ' reflects the whole batch rather than a half-written set.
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
            ' Colors are reset only on the success path, so a failed Apply leaves any highlighted
            ' boxes as they were.
            RestoreAlarmColors()
        Catch ex As Exception
            ' Any exception from parsing, the KeyDown replay, or a register call ends Apply at
            ' that point; the remaining writes and reads are skipped.
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Throws away unapplied edits by rewriting the boxes from the stored fields, because those
    ''' fields change only when Apply parses the boxes.
    ''' </summary>
    Private Sub cmdACancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdACancel.Click
        Try
            SetTextBoxes()
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: the defaults go into the fields, SetTextBoxes formats them into the boxes,
    ''' and Apply parses them back and writes them. cmdAApply_Click never reads its sender, so the
    ''' button passed here has no effect.
    ''' </summary>
    Private Sub cmdARestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdARestore.Click
        Try
            LoadDefaultSelectLevels()
            SetTextBoxes()
            ' The values make a round trip through formatted text, so they are rounded to each
            ' box's format before being written; for example, a DTempHot of 85.26 becomes "85.3"
            ' and is applied as 85.3.
            cmdAApply_Click(cmdApply, New EventArgs())
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the threshold boxes from the stored fields and then replays each box's Enter handling,
    ''' as Apply does. VCAPFB_DAC_TextBox and VSHUNTBox are filled here but are neither replayed nor
    ''' parsed by Apply.
    ''' </summary>
    Sub SetTextBoxes()
        Try
            ' The capacitance units and the checkbox state are set before any box is filled. A
            ' True CAPScaleSmall checks the box and colors it LightCoral; False unchecks it and
            ' colors it PaleGreen.
            If CAPScaleSmall = True Then
                Set_Cap_Units(True)
                CheckCAPScale.Checked = True
                CheckCAPScale.BackColor = Color.LightCoral
            Else
                Set_Cap_Units(False)
                CheckCAPScale.Checked = False
                CheckCAPScale.BackColor = Color.PaleGreen
            End If

            VINUVBox.Text = Format(VINUV, "0.0000")
            VINOVBox.Text = Format(VINOV, "0.0000")
            VOUTUVBox.Text = Format(VOUTUV, "0.0000")
            VOUTOVBox.Text = Format(VOUTOV, "0.0000")
            ' IINOC, ICHRGUC, ESRHi and CAPLo use MIN_VOLTAGE_FORMAT, while the other voltage-type
            ' thresholds use a fixed four decimals.
            IINOCBox.Text = Format(IINOC, MIN_VOLTAGE_FORMAT)
            VCAPUVBox.Text = Format(VCAPUV, "0.0000")
            VCAPOVBox.Text = Format(VCAPOV, "0.0000")
            ICHRGUCBox.Text = Format(ICHRGUC, MIN_VOLTAGE_FORMAT)
            ESRHIBox.Text = Format(ESRHi, MIN_VOLTAGE_FORMAT)
            CAPLOBox.Text = Format(CAPLo, MIN_VOLTAGE_FORMAT)
            CAPUVBox.Text = Format(CAPUV, "0.0000")
            CAPOVBox.Text = Format(CAPOV, "0.0000")
            GPIUVBox.Text = Format(GPIUV, "0.0000")
            GPIOVBox.Text = Format(GPIOV, "0.0000")
            ' Temperatures show only one decimal, so any finer stored value is rounded the next
            ' time Apply parses these boxes.
            DTempColdbox.Text = Format(DTempCold, "0.0")
            DTempHotBox.Text = Format(DTempHot, "0.0")
            VCAPFB_DAC_TextBox.Text = Format(VCAPFB, "0.0000")
            VSHUNTBox.Text = Format(VSHUNT, "0.0000")

            ' This is the same sixteen-box replay as in Apply, so the Enter-key handling also runs
            ' whenever the boxes are refilled by Cancel or Restore.
            VCAPUVBox_KeyDown(VCAPUVBox, New KeyEventArgs(Keys.Return))
            VCAPOVBox_KeyDown(VCAPOVBox, New KeyEventArgs(Keys.Return))
            VINUVBox_KeyDown(VINUVBox, New KeyEventArgs(Keys.Return))
            VINOVBox_KeyDown(VINOVBox, New KeyEventArgs(Keys.Return))
            VOUTUVBox_KeyDown(VOUTUVBox, New KeyEventArgs(Keys.Return))
            VOUTOVBox_KeyDown(VOUTOVBox, New KeyEventArgs(Keys.Return))
            IINOCBox_KeyDown(IINOCBox, New KeyEventArgs(Keys.Return))
            ICHRGUCBox_KeyDown(ICHRGUCBox, New KeyEventArgs(Keys.Return))
            ESRHIBox_KeyDown(ESRHIBox, New KeyEventArgs(Keys.Return))
            CAPLOBox_KeyDown(CAPLOBox, New KeyEventArgs(Keys.Return))
            CAPUVBox_KeyDown(CAPUVBox, New KeyEventArgs(Keys.Return))
            CAPOVBox_KeyDown(CAPOVBox, New KeyEventArgs(Keys.Return))
            GPIUVBox_KeyDown(GPIUVBox, New KeyEventArgs(Keys.Return))
            GPIOVBox_KeyDown(GPIOVBox, New KeyEventArgs(Keys.Return))
            DTempColdbox_Keydown(DTempColdbox, New KeyEventArgs(Keys.Return))
            DTempHotbox_KeyDown(DTempHotBox, New KeyEventArgs(Keys.Return))
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets every threshold input box back to white, along with IINOCValBox and ICHRGUCValBox.
    ''' </summary>
    Private Sub RestoreAlarmColors()
        'Restores the default colors of the ALARM voltage difference
        Try
            CAPUVBox.BackColor = Color.White
            CAPOVBox.BackColor = Color.White
            VINUVBox.BackColor = Color.White
            VINOVBox.BackColor = Color.White
            VOUTUVBox.BackColor = Color.White
            VOUTOVBox.BackColor = Color.White
            VCAPUVBox.BackColor = Color.White
            VCAPOVBox.BackColor = Color.White
            GPIUVBox.BackColor = Color.White
            GPIOVBox.BackColor = Color.White
            VCAPOVBox.BackColor = Color.White
            CAPUVBox.BackColor = Color.White
            CAPOVBox.BackColor = Color.White
            IINOCBox.BackColor = Color.White
            IINOCValBox.BackColor = Color.White
            ICHRGUCBox.BackColor = Color.White
            ICHRGUCValBox.BackColor = Color.White
            DTempColdbox.BackColor = Color.White
            DTempHotBox.BackColor = Color.White
            CAPLOBox.BackColor = Color.White
            ESRHIBox.BackColor = Color.White
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

#End Region


#Region "Parameters 1 Window Processing"
    ''' <summary>
    ''' Text that Double.TryParse rejects is replaced with RupVCAP. That assignment raises
    ''' TextChanged again, and the second pass parses and turns the box white. The comparison is
    ''' done on text, so an entry of "10.0" against a stored 10 (CStr gives "10") stays
    ''' PaleGoldenrod even though the numbers are equal.
    ''' </summary>
    Private Sub RupVCAPval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RupVCAPval.TextChanged
        'Changes color of tuning value
        Try
            Dim A As Double
            If Not Double.TryParse(RupVCAPval.Text, A) Then
                RupVCAPval.Text = RupVCAP
            End If
            If RupVCAPval.Text <> CStr(RupVCAP) Then
                RupVCAPval.BackColor = Color.PaleGoldenrod
            Else
                RupVCAPval.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' T starts as RSNSI and is passed as the TryParse result, so after the call it holds the
    ''' parsed value. A rejected parse yields 0, which fails the positivity check as well. Both
    ''' unparsable and non-positive entries, such as "0" or "-0.01", put RSNSI back in the box; any
    ''' other text that differs from CStr(RSNSI) is highlighted.
    ''' </summary>
    Private Sub RSNSIval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSNSIval.TextChanged
        'Changes color of tuning value
        Dim T As String
        Try
            T = RSNSI
            If Not Double.TryParse(RSNSIval.Text, T) Then
                RSNSIval.Text = RSNSI
            End If
            If CDbl(T) <= 0 Then
                RSNSIval.Text = RSNSI
            End If
            If RSNSIval.Text <> CStr(RSNSI) Then
                RSNSIval.BackColor = Color.PaleGoldenrod
            Else
                RSNSIval.BackColor = Color.White
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same parse, positivity and compare steps as RSNSIval, but against RSNSC.
    ''' </summary>
    Private Sub RSNSCval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSNSCval.TextChanged
        'Changes color of tuning value
        Dim T As String
        Try
            T = RSNSC
            If Not Double.TryParse(RSNSCval.Text, T) Then
                RSNSCval.Text = RSNSC
            End If
            If CDbl(T) <= 0 Then
                RSNSCval.Text = RSNSC
            End If
            If RSNSCval.Text <> CStr(RSNSC) Then
                RSNSCval.BackColor = Color.PaleGoldenrod
            Else
                RSNSCval.BackColor = Color.White
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same revert-then-compare steps as RupVCAPval, but against RT.
    ''' </summary>
    Private Sub RTVal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVal.TextChanged
        'Changes color of tuning value
        Try
            Dim A As Double
            If Not Double.TryParse(RTVal.Text, A) Then
                RTVal.Text = RT
            End If
            If RTVal.Text <> CStr(RT) Then
                RTVal.BackColor = Color.PaleGoldenrod
            Else
                RTVal.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Both the revert and the comparison use RITST formatted with ADC_DELAY_FORMAT. The box turns
    ''' white only when its text matches that rendering exactly, character for character.
    ''' </summary>
    Private Sub RITSTval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RITSTval.TextChanged
        'Changes color of tuning value
        Try
            Dim A As Double
            If Not Double.TryParse(RITSTval.Text, A) Then
                RITSTval.Text = RITST.ToString(ADC_DELAY_FORMAT)
            End If
            If RITSTval.Text <> RITST.ToString(ADC_DELAY_FORMAT) Then
                RITSTval.BackColor = Color.PaleGoldenrod
            Else
                RITSTval.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
#End Region

#Region "Parameters 2"
    ''' <summary>
    ''' Both the revert and the comparison use RloVCAPtrnc, so this box is judged against that
    ''' field.
    ''' </summary>
    Private Sub RloVCAPtol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RloVCAPtol.TextChanged
        'Changes color of tuning value
        Try
            Dim A As Double
            If Not Double.TryParse(RloVCAPtol.Text, A) Then
                RloVCAPtol.Text = RloVCAPtrnc
            End If
            If RloVCAPtol.Text <> CStr(RloVCAPtrnc) Then
                RloVCAPtol.BackColor = Color.PaleGoldenrod
            Else
                RloVCAPtol.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same revert-then-compare steps as RupVCAPval, but against RloVCAP.
    ''' </summary>
    Private Sub RloVCAPval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RloVCAPval.TextChanged
        'Changes color of tuning value
        Try
            Dim A As Double
            If Not Double.TryParse(RloVCAPval.Text, A) Then
                RloVCAPval.Text = RloVCAP
            End If
            If RloVCAPval.Text <> CStr(RloVCAP) Then
                RloVCAPval.BackColor = Color.PaleGoldenrod
            Else
                RloVCAPval.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Text equal to CStr(RloCAP1) turns the box white. "OPEN" is accepted without parsing and
    ''' leaves the color unchanged. Parsed text is white only when it and RloCAP1 are both zero or
    ''' negative; for example, a stored 0 and a typed "-1" stay white, while a typed "4.7" against a
    ''' stored 0 is highlighted. Text that does not parse reverts to RloCAP1.
    ''' </summary>
    Private Sub RloCAP1val_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RloCAP1val.TextChanged
        'Changes color of tuning value
        Try
            If RloCAP1val.Text <> CStr(RloCAP1) Then
                If RloCAP1val.Text <> "OPEN" Then
                    Dim A As Double
                    If Double.TryParse(RloCAP1val.Text, A) Then
                        If A <= 0 And RloCAP1 <= 0 Then
                            RloCAP1val.BackColor = Color.White
                        Else
                            RloCAP1val.BackColor = Color.PaleGoldenrod
                        End If
                    Else
                        RloCAP1val.Text = RloCAP1
                    End If
                End If
            Else
                RloCAP1val.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same rules as RloCAP1val, including the "OPEN" pass-through and treating two
    ''' non-positive values as matching, but against RupCAP1.
    ''' </summary>
    Private Sub RupCAP1val_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RupCAP1val.TextChanged
        'Changes color of tuning value
        Try
            If RupCAP1val.Text <> CStr(RupCAP1) Then
                If RupCAP1val.Text <> "OPEN" Then
                    Dim A As Double
                    If Double.TryParse(RupCAP1val.Text, A) Then
                        If A <= 0 And RupCAP1 <= 0 Then
                            RupCAP1val.BackColor = Color.White
                        Else
                            RupCAP1val.BackColor = Color.PaleGoldenrod
                        End If
                    Else
                        RupCAP1val.Text = RupCAP1
                    End If
                End If
            Else
                RupCAP1val.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same rules as RloCAP1val, but against REXT.
    ''' </summary>
    Private Sub REXTval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REXTval.TextChanged
        'Changes color of tuning value
        Try
            If REXTval.Text <> CStr(REXT) Then
                If REXTval.Text <> "OPEN" Then
                    Dim A As Double
                    If Double.TryParse(REXTval.Text, A) Then
                        If A <= 0 And REXT <= 0 Then
                            REXTval.BackColor = Color.White
                        Else
                            REXTval.BackColor = Color.PaleGoldenrod
                        End If
                    Else
                        REXTval.Text = REXT
                    End If
                End If
            Else
                REXTval.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same rules as RloCAP1val, but against RBal.
    ''' </summary>
    Private Sub RBalval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBalval.TextChanged
        'Changes color of tuning value
        Try
            If RBalval.Text <> CStr(RBal) Then
                If RBalval.Text <> "OPEN" Then
                    Dim A As Double
                    If Double.TryParse(RBalval.Text, A) Then
                        If A <= 0 And RBal <= 0 Then
                            RBalval.BackColor = Color.White
                        Else
                            RBalval.BackColor = Color.PaleGoldenrod
                        End If
                    Else
                        RBalval.Text = RBal
                    End If
                End If
            Else
                RBalval.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Both the revert and the comparison use RupVCAPtrnc, the same pattern as RloVCAPtol.
    ''' </summary>
    Private Sub RupVCAPtol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RupVCAPtol.TextChanged
        'Changes color of tuning value
        Try
            Dim A As Double
            If Not Double.TryParse(RupVCAPtol.Text, A) Then
                RupVCAPtol.Text = RupVCAPtrnc
            End If
            If RupVCAPtol.Text <> CStr(RupVCAPtrnc) Then
                RupVCAPtol.BackColor = Color.PaleGoldenrod
            Else
                RupVCAPtol.BackColor = Color.White
            End If
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub
#End Region

#Region "End Class"
End Class
#End Region
