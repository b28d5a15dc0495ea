' Handles CheckedChanged for two groups of checkboxes on this form. The CheckM... boxes share one
' body: after the InitDone guard and a log entry, the box that raised the event sets its own Text
' to "1" or "0", passes itself to UpdateM_AlarmReg, and takes its colour from that Boolean result
' and its check state. The CheckC... boxes instead call UpdateC_AlarmReg with no argument and
' always turn PaleGoldenrod. In both groups, when CheckUpdateEN is checked, the handler then calls
' WriteStopButton_Click directly after the register update; the M group does this on any change,
' the C group only when its box becomes checked.
Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired through Handles to CheckMDTCold only, but the body never names that control and works
    ''' on sender. The same body is repeated in the twelve other CheckM handlers below, and each
    ''' acts on whichever box raised its event.
    ''' </summary>
    Private Sub CheckMDTCold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMDTCold.CheckedChanged

        ' CheckedChanged also fires when code sets Checked, so any change made while InitDone is
        ' False is ignored completely. There is no log entry, no Text or colour update, no
        ' register update and no write, and the box keeps its earlier Text and BackColor.
        If InitDone Then
            Try
                ' Logs this handler's own name, taken from the reflected method signature by
                ' Extract_Function_Name_From_String, under the Message code. Logging comes before
                ' any other work, so an entry exists even if a later step throws.
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                ' DirectCast throws InvalidCastException if this method is ever called with a
                ' sender that is not a CheckBox. The Catch below passes that to Handle_Exception
                ' instead of letting it leave the event.
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                ' Text mirrors the bit: checking shows "1" and clearing shows "0". Setting Text
                ' does not raise CheckedChanged, so this cannot recurse. It is set before
                ' UpdateM_AlarmReg, so Text already agrees with Checked when that call receives
                ' the box.
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                ' The Boolean result from UpdateM_AlarmReg picks the colour. Checked with True
                ' gives "1" and PaleGreen, and cleared with True gives "0" and LightCoral. A False
                ' result gives PaleGoldenrod whatever the check state, while Text still shows the
                ' new value.
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                ' This runs whether the box was just checked or cleared, and even after a False
                ' result. A write is therefore attempted with the register in whatever state
                ' UpdateM_AlarmReg left it.
                If CheckUpdateEN.Checked Then
                    ' Calling the handler method directly runs only this method, not any other
                    ' handlers attached to WriteStopButton.Click, and needs no button press. The
                    ' new EventArgs carries no data.
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                ' If UpdateM_AlarmReg throws, Text has already changed but BackColor has not. If
                ' the write call throws, the colour has already been set. Both cases end here, and
                ' the box's Checked state is not reverted.
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same sender-based body, wired to CheckMICUC.
    ''' </summary>
    Private Sub CheckMICUC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMICUC.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                ' As in every CheckM handler, Text changes before the register call, so a failing
                ' call still leaves "1" or "0" showing with the old colour.
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Despite the method's name, the Handles clause wires it to CheckMIINOC. Because the body uses
    ''' sender, it acts on CheckMIINOC, and renaming the method would not change which box it
    ''' serves.
    ''' </summary>
    Private Sub CheckMICOC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMIINOC.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMVOUTOV. The colour reflects only the result of this one call, since
    ''' nothing here reads the register back afterwards.
    ''' </summary>
    Private Sub CheckMVOUTOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVOUTOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                ' PaleGreen and LightCoral both mean the call returned True. Only the check state
                ' tells them apart.
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMVOUTUV. Toggling the box twice runs the update twice and, with
    ''' CheckUpdateEN on, the write twice, once per change.
    ''' </summary>
    Private Sub CheckMVOUTUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVOUTUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMVCAPOV.
    ''' </summary>
    Private Sub CheckMVCAPOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVCAPOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMVCAPUV.
    ''' </summary>
    Private Sub CheckMVCAPUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVCAPUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                ' With Checked True, Text becomes "1" before UpdateM_AlarmReg runs, so the label
                ' shows the requested bit even if the colour ends up PaleGoldenrod.
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMVINOV.
    ''' </summary>
    Private Sub CheckMVINOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVINOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                ' CheckUpdateEN is read at the moment of the change. Turning it on later does not
                ' write changes made while it was off.
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMVINUV.
    ''' </summary>
    Private Sub CheckMVINUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVINUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMGPMonOV.
    ''' </summary>
    Private Sub CheckMGPMonOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMGPMonOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                ' UpdateM_AlarmReg gets the box itself, so any box-specific choice is made inside
                ' that call from the instance passed in, not here.
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMGPMonUV.
    ''' </summary>
    Private Sub CheckMGPMonUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMGPMonUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same flow for CheckMCAPOV.
    ''' </summary>
    Private Sub CheckMCAPOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMCAPOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Last of the CheckM handlers, wired to CheckMCAPUV. The C group below works differently.
    ''' </summary>
    Private Sub CheckMCAPUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMCAPUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                Dim inst As CheckBox = DirectCast(sender, CheckBox)
                If inst.Checked Then inst.Text = "1" Else inst.Text = "0"
                If UpdateM_AlarmReg(inst) Then
                    If inst.Checked Then
                        inst.BackColor = Color.PaleGreen
                    Else
                        inst.BackColor = Color.LightCoral
                    End If
                Else ' uninitialized model alarm register or manual write event without valid model number
                    inst.BackColor = Color.PaleGoldenrod
                End If
                If CheckUpdateEN.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Unlike the CheckM handlers, the C handlers name their own control instead of using sender.
    ''' Calling this method with another sender still reads and recolours CheckCCAPLo. Each of the
    ''' eleven C handlers repeats this body for its own box.
    ''' </summary>
    Private Sub CheckCCAPLo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCCAPLo.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                ' Same "1"/"0" mirroring of Checked, done before UpdateC_AlarmReg runs.
                If CheckCCAPLo.Checked Then
                    CheckCCAPLo.Text = "1"
                Else
                    CheckCCAPLo.Text = "0"
                End If
                ' UpdateC_AlarmReg takes no argument and no result is used here. The handler
                ' therefore neither tells it which box changed nor learns whether the update
                ' worked.
                UpdateC_AlarmReg()
                ' Always PaleGoldenrod, checked or not, because there is no result to choose
                ' PaleGreen or LightCoral from. For example, checking gives Text "1" with
                ' PaleGoldenrod, and clearing gives "0" with the same colour.
                CheckCCAPLo.BackColor = Color.PaleGoldenrod
                ' And evaluates both operands here, which has no side effect for two Boolean
                ' properties. With CheckUpdateEN on, checking the box calls the write and clearing
                ' it makes no write call from this handler.
                If CheckUpdateEN.Checked And CheckCCAPLo.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                ' An exception from UpdateC_AlarmReg ends the handler before the recolour, so the
                ' box keeps its earlier BackColor while Text shows the new value.
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCESRHi.
    ''' </summary>
    Private Sub CheckCESRHi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCESRHi.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCESRHi.Checked Then
                    CheckCESRHi.Text = "1"
                Else
                    CheckCESRHi.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCESRHi.BackColor = Color.PaleGoldenrod
                ' Writes only when the box becomes checked. Clearing CheckCESRHi updates Text and
                ' the register call but triggers no write.
                If CheckUpdateEN.Checked And CheckCESRHi.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCDTHot.
    ''' </summary>
    Private Sub CheckCDTHot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCDTHot.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCDTHot.Checked Then
                    CheckCDTHot.Text = "1"
                Else
                    CheckCDTHot.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCDTHot.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCDTHot.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCDTCold.
    ''' </summary>
    Private Sub CheckCDTCold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCDTCold.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCDTCold.Checked Then
                    CheckCDTCold.Text = "1"
                Else
                    CheckCDTCold.Text = "0"
                End If
                ' The register update runs on both checking and clearing, even though only
                ' checking goes on to the write.
                UpdateC_AlarmReg()
                CheckCDTCold.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCDTCold.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCICUC.
    ''' </summary>
    Private Sub CheckCICUC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCICUC.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCICUC.Checked Then
                    CheckCICUC.Text = "1"
                Else
                    CheckCICUC.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCICUC.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCICUC.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCIINOC. Here the method name and the Handles target match.
    ''' </summary>
    Private Sub CheckCIINOC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCIINOC.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCIINOC.Checked Then
                    CheckCIINOC.Text = "1"
                Else
                    CheckCIINOC.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCIINOC.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCIINOC.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCVOUTOV.
    ''' </summary>
    Private Sub CheckCVOUTOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVOUTOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCVOUTOV.Checked Then
                    CheckCVOUTOV.Text = "1"
                Else
                    CheckCVOUTOV.Text = "0"
                End If
                UpdateC_AlarmReg()
                ' The colour is set after the update call, so PaleGoldenrod also marks that the
                ' call returned without an exception.
                CheckCVOUTOV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCVOUTOV.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCVOUTUV.
    ''' </summary>
    Private Sub CheckCVOUTUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVOUTUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCVOUTUV.Checked Then
                    CheckCVOUTUV.Text = "1"
                Else
                    CheckCVOUTUV.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCVOUTUV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCVOUTUV.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCVCAPOV.
    ''' </summary>
    Private Sub CheckCVCAPOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVCAPOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCVCAPOV.Checked Then
                    CheckCVCAPOV.Text = "1"
                Else
                    CheckCVCAPOV.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCVCAPOV.BackColor = Color.PaleGoldenrod
                If CheckUpdateEN.Checked And CheckCVCAPOV.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Same C-group body for CheckCVCAPUV.
    ''' </summary>
    Private Sub CheckCVCAPUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVCAPUV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCVCAPUV.Checked Then
                    CheckCVCAPUV.Text = "1"
                Else
                    CheckCVCAPUV.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCVCAPUV.BackColor = Color.PaleGoldenrod
                ' With CheckUpdateEN off, no write happens either way, and the change reaches only
                ' UpdateC_AlarmReg.
                If CheckUpdateEN.Checked And CheckCVCAPUV.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

    ''' <summary>
    ''' Last of the C handlers, for CheckCVINOV. It keeps the same order: log, Text,
    ''' UpdateC_AlarmReg, colour, then the conditional write.
    ''' </summary>
    Private Sub CheckCVINOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVINOV.CheckedChanged

        If InitDone Then
            Try
                Event_Log.Add(DC2464A.Event_Log.Event_Code.Message, Extract_Function_Name_From_String(System.Reflection.MethodInfo.GetCurrentMethod.ToString), CStr(False))
                If CheckCVINOV.Checked Then
                    CheckCVINOV.Text = "1"
                Else
                    CheckCVINOV.Text = "0"
                End If
                UpdateC_AlarmReg()
                CheckCVINOV.BackColor = Color.PaleGoldenrod
                ' Both conditions are read after the recolour, so the write sees the box already
                ' PaleGoldenrod with Text "1".
                If CheckUpdateEN.Checked And CheckCVINOV.Checked Then
                    WriteStopButton_Click(WriteStopButton, New EventArgs)
                End If
            Catch ex As Exception
                Handle_Exception(ex)
            End Try 'comment to stop autoinsertion by VS
        End If
    End Sub

End Class
