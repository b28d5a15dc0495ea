Imports TellaLix.DemoBoards.DC2464A

''' <summary>One test for each job of the window, run through the form as the program builds it.</summary>
Public Class JobTests

    <Fact>
    Public Sub Start_OpensSevenTabsAndInitialisesOnTheFirstGoodPoll()
        Using w As New Window()
            ' This cast works because the SuperTabControl used here inherits the WinForms
            ' TabControl, and each SuperTabItem added to Tabs inserts its TabPage at the same
            ' index, so TabPages follows the order in which the form adds its tabs.
            Dim tabs As TabControl = w.Ctl(Of TabControl)("superTabControl4")
            Dim titles As New List(Of String)
            For Each page As TabPage In tabs.TabPages
                titles.Add(page.Text)
            Next
            Assert.Equal({"Charger/Control", "Status/Alarms", "Set Alarms", "Hardware Config", "ADC Enable", "Cap/ESR Details", "Event Log"}, titles)
            ' The event log file is read by its relative name, so it is looked for in the working
            ' directory of the test run.
            Assert.True(IO.File.Exists("OBDEREN3351EventData.txt"))
            Assert.Contains("Initializing", IO.File.ReadAllText("OBDEREN3351EventData.txt"))
            Assert.Equal("0001", w.Box("LTC3351_Rev_TextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LiveMonitoring_ShowsValuesComputedFromTheRegisters()
        Using w As New Window()
            Window.Reg(&HED) = &H1          ' two cells
            Window.Reg(&H24) = &H8000       ' monitor reset
            Window.Reg(&H30) = 10000        ' VCAP1
            Window.Reg(&H26) = 2048         ' VIN
            Window.Reg(&H2B) = 100          ' IIN, RSNSI 12
            Window.Reg(&H29) = &H2800       ' die temperature
            ' One status poll fills all of these boxes. Each voltage is a register count times its
            ' step: VCAP1 10000 x 0.0001828 V = 1.828, and VIN 2048 x 0.00219 V = 4.48512, shown
            ' with three decimals as 4.485. The raw VIN count 2048 appears as four hex digits,
            ' 0800.
            w.Click("ReadStatButton")
            Assert.Equal("2", w.Box("NumCap").Text)
            Assert.Equal("Reset (1)", w.Ctl(Of Label)("mon_reset_Label").Text)
            Assert.Equal("1.828", w.Box("MCAP1").Text)
            Assert.Equal("4.485", w.Box("MVIN").Text)
            Assert.Equal("0800", w.Box("VINREAD").Text)
            Assert.Equal("0.016", w.Box("MIIN").Text)
            Assert.Equal("28.1", w.Box("MDTemp").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadAll_FillsTheReadBoxesAndShowsNAWhenTheBoardDoesNotAnswer()
        Using w As New Window()
            Window.Reg(&HC) = &H1234
            Window.Reg(&H1F) = &H55
            ' Each read box shows its register as four hex digits, so 0x55 appears as 0055.
            w.Click("ReadAllButton")
            Assert.Equal("1234", w.Box("VINUVReadBox").Text)
            Assert.Equal("0055", w.Box("Min_Voltage_Vcap_Read_TextBox").Text)
            ' With no registers left, the adapter's Answers finds no key for the board address, so
            ' every transfer to it gets an "N" (no acknowledge) and the form shows N/A in place of
            ' a value.
            FTDIinterface.Registers.Clear()
            w.Click("ReadAllButton")
            Assert.Equal("N/A", w.Box("VINUVReadBox").Text)
            Assert.Equal("N/A", w.Box("MAlarmRead").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WriteAndReadSelected_SendPendingEditsAndReadThemBack()
        Using w As New Window()
            ' With auto update off, a mask change only colors its write box as pending and leaves
            ' register 1 at 0 until a write button sends it.
            w.Check("CheckUpdateEN").Checked = False
            w.Check("CheckMVOUTOV").Checked = True
            Assert.Equal(Color.PaleGoldenrod, w.Box("MAlarmWrite").BackColor)
            Assert.Equal(0, CInt(Window.Reg(&H1)))
            w.Click("WriteStopButton")
            ' Bit 7 (0x80) of register 1 is the VOUTOV mask, and the read box is refilled from the
            ' register after the write.
            Assert.Equal(&H80, CInt(Window.Reg(&H1)))
            Assert.Equal("0080", w.Box("MAlarmRead").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Update_WritesTheControlAndMaskRegistersFromTheButtons()
        Using w As New Window()
            w.Check("CheckUpdateEN").Checked = False
            w.Check("CheckMVINOV").Checked = True
            w.Check("msk_mon_shunting_CheckBox").Checked = True
            ' Register 0 is preset to all ones so the assert below can show that Update rewrites
            ' it from the control buttons, which are all unchecked and give 0.
            Window.Reg(&H0) = &HFFFF
            w.Click("UpdateButton")
            ' The VINOV mask is bit 3 (0x8) of register 1, and the shunting mask is bit 13
            ' (0x2000) of register 2.
            Assert.Equal(&H8, CInt(Window.Reg(&H1)))
            Assert.Equal(&H2000, CInt(Window.Reg(&H2)))
            Assert.Equal(0, CInt(Window.Reg(&H0)))
        End Using
    End Sub

    <Fact>
    Public Sub AutoUpdate_OffLeavesMaskChangesPendingAndOnWritesThem()
        Using w As New Window()
            Dim auto As CheckBox = w.Check("CheckUpdateEN")
            Assert.True(auto.Checked)
            w.Check("CheckMGPMonUV").Checked = True
            ' Auto update is on when the form opens, so the GPMonUV mask (bit 0) reaches register
            ' 1 as soon as its box is checked.
            Assert.Equal(&H1, CInt(Window.Reg(&H1)))
            auto.Checked = False
            Assert.Equal("Auto Update Disabled", auto.Text)
            w.Check("CheckMGPMonOV").Checked = True
            ' After auto update is turned off, the GPMonOV change stays pending, so register 1
            ' keeps only the earlier bit 0.
            Assert.Equal(&H1, CInt(Window.Reg(&H1)))
        End Using
    End Sub

    <Fact>
    Public Sub ControlButtons_WriteTheirBitsToTheControlRegister()
        Using w As New Window()
            w.Check("Charger_Disable_CheckBox").Checked = True
            Assert.Equal(&H80, CInt(Window.Reg(&H0)))
            w.Check("Force_ITST_CheckBox").Checked = True
            ' Charger disable is bit 7 (0x80) and force ITST is bit 8 (0x100). The second write
            ' keeps the first bit, which gives 0x80 + 0x100 = 0x180.
            Assert.Equal(&H180, CInt(Window.Reg(&H0)))
            Assert.Equal("0180", w.Box("CntlRegRead").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CapEsrMeasurement_ShowsStackAndCellResults()
        Using w As New Window()
            w.Check("CheckStartCAPESR").Checked = True
            ' Starting the measurement writes 1 to register 0, and the log records that write.
            Assert.Contains("command code = 0000, data = 0001", IO.File.ReadAllText("OBDEREN3351EventData.txt"))
            Window.Reg(&H24) = &H18         ' ESR and CAP done, not active
            Window.Reg(&H2E) = 256          ' stack capacitance samples
            Window.Reg(&H2F) = 64           ' ESR samples
            Window.Reg(&H54) = &H123        ' next ESR current
            ' Registers 0x34 to 0x37 hold the four cell capacitance results. Equal values make
            ' each cell four times the stack result.
            For cell As Integer = 0 To 3
                Window.Reg(&H34 + cell) = &H3000
            Next
            Window.Reg(&H3C) = 1000         ' cell 1 volts at M1, M2 and M3, and the M1 and M2 currents
            Window.Reg(&H41) = 1000
            Window.Reg(&H46) = 900
            Window.Reg(&H40) = 300
            Window.Reg(&H45) = 100
            w.Click("ReadStatButton")
            ' 256 samples x 56 uA x RT 71.5 x (1197 / RITST 35.7) / 0.2 V = 171.84 F for the stack,
            ' four times that for each of four equal cells
            Assert.Equal("171.84", w.Box("MCAP").Text)
            ' 171.84 x 4 = 687.36 on the rounded figure. The box shows 687.37 because the cell
            ' value is scaled from the unrounded stack capacitance.
            Assert.Equal("687.37", w.Box("Cap_Cap1_TextBox").Text)
            ' 64 samples x RSNSC 6 / 64
            Assert.Equal("6.0", w.Box("MESR").Text)
            ' The next ESR current register is shown raw, as four hex digits.
            Assert.Equal("0123", w.Box("next_esr_i_hex_TextBox").Text)
            ' 1000 counts in register 0x3C x 0.0001828 V = 0.1828 V, shown with four decimals.
            Assert.Equal("0.1828", w.Box("esr_m1_vc1_TextBox").Text)
            ' 11840 x (M2 - M3 volts 100) \ (M1 + M2 - 2 x M3 currents 400) x RSNSC 6 / 64
            Assert.Equal("277.500", w.Box("Esr_Cap1_TextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MaskButtons_SetTheirBitsInTheWriteBoxes()
        Using w As New Window()
            w.Check("CheckUpdateEN").Checked = False
            w.Check("CheckMCAPLo").Checked = True
            w.Check("CheckMDTHot").Checked = True
            ' The CAPLo and DTHot masks are two separate bits of the alarm mask, and together they
            ' give 0x4200. With auto update off they only build up in the write box.
            Assert.Equal("4200", w.Box("MAlarmWrite").Text)
            w.Check("msk_mon_cap_precharge_CheckBox").Checked = True
            ' The cap precharge bit, 0x4000, goes to the monitor mask write box and not to the
            ' alarm mask box.
            Assert.Equal("4000", w.Box("MMonWrite").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetAlarms_TypedThresholdsBecomeCodesThatApplyWrites()
        Using w As New Window()
            w.Enter("VINUVBox", "12")
            ' 12 V / 0.00219 V = 5479.45, which is stored as code 5479 (0x1567). The entry box is
            ' then rewritten from that code, and 5479 x 0.00219 = 11.99901 gives 11.9990.
            Assert.Equal("1567", w.Box("VINUVWriteBox").Text)
            Assert.Equal("11.9990", w.Box("VINUVBox").Text)
            ' Leaving the box commits the entry just as Enter does: 5 V / 0.00219 V = 2283.1 gives
            ' code 2283, which is 0x08EB.
            w.Leave("VOUTOVBox", "5")
            Assert.Equal("08EB", w.Box("VOUTOVWriteBox").Text)
            w.Click("cmdAApply")
            ' Apply writes the pending codes to the register behind each threshold, here 0x0C for
            ' VIN UV and 0x11 for VOUT OV, and then reads them back into the read boxes.
            Assert.Equal(&H1567, CInt(Window.Reg(&HC)))
            Assert.Equal(&H8EB, CInt(Window.Reg(&H11)))
            Assert.Equal("1567", w.Box("VINUVReadBox").Text)
            ' 6 V is past the largest code, 32767 x 0.0001828 V, and takes that code
            w.Enter("CAPUVBox", "6")
            ' 32767 x 0.0001828 V = 5.9898 V, so 6 V is clamped to the largest code.
            Assert.Equal("7FFF", w.Box("CAPUVWriteBox").Text)
            w.Enter("GPIUVBox", "6")
            Assert.Equal("7FFF", w.Box("GPIUVWriteBox").Text)
            ' 72 V is inside the VIN range but past 32767 x 0.00219 V
            w.Enter("VINOVBox", "72")
            ' 32767 x 0.00219 V = 71.76 V, just under 72 V, so this entry is clamped to 0x7FFF
            ' too.
            Assert.Equal("7FFF", w.Box("VINOVWriteBox").Text)
            w.Box("VINUVBox").Text = "3"
            w.Click("cmdACancel")
            ' Cancel puts back the value from the last entry, so the unentered "3" is discarded.
            Assert.Equal("11.9990", w.Box("VINUVBox").Text)
            w.Click("cmdARestore")
            ' Restore writes the default thresholds, and for VIN UV that default is code 0.
            Assert.Equal(0, CInt(Window.Reg(&HC)))
        End Using
    End Sub

    <Fact>
    Public Sub VcapfbAndVshunt_EntriesWriteTheirRegisters()
        Using w As New Window()
            ' DAC code (0.9 - 0.6375) / 0.0375 = 7; VCAP shows it through the 866k/118k divider
            w.Enter("VCAPFB_DAC_TextBox", "0.9")
            Assert.Equal(7, CInt(Window.Reg(&H3)))
            Assert.Equal("0007", w.Box("VCAPFB_DAC_Read_TextBox").Text)
            ' 0.9 V x (866 + 118) / 118 = 7.5051, shown with three decimals.
            Assert.Equal("7.505", w.Box("VCAPFB_TextBox").Text)
            ' 2.5 V / 0.0001828 V = 13676
            w.Enter("VSHUNTBox", "2.5")
            Assert.Equal(13676, CInt(Window.Reg(&H5)))
            ' 13676 in hex is 356C. The register is read back after the write.
            Assert.Equal("356C", w.Box("VSHUNTReadBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub HardwareConfig_ChecksEntriesAndApplyComputesCurrentsAndFrequency()
        Using w As New Window()
            Dim rsnsc As TextBox = w.Box("RSNSCval")
            rsnsc.Text = "abc"
            ' A non-numeric entry is refused, and the box returns to 6.
            Assert.Equal("6", rsnsc.Text)
            rsnsc.Text = "8"
            ' A valid entry that has not been applied is colored pale goldenrod, as the pending
            ' write boxes are.
            Assert.Equal(Color.PaleGoldenrod, rsnsc.BackColor)
            w.Box("RTVal").Text = "107"
            w.Click("cmdApply")
            Assert.Equal("4", w.Box("ICHRGval").Text)
            ' The oscillator frequency is 53500 / RT in kHz, so RT 107 gives 500.
            Assert.Equal("500", w.Box("FOSCVal").Text)
            rsnsc.Text = "10"
            w.Click("cmdRCancel")
            ' Cancel returns to the last applied value, 8, and the restore button goes back to the
            ' default, 6.
            Assert.Equal("8", rsnsc.Text)
            w.Click("RestoreRdefaults")
            Assert.Equal("6", rsnsc.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AdcEnable_ApplyWritesEnablesDelaysAndMinimumVoltages()
        Using w As New Window()
            w.Check("Vin_Chg_Enab_CheckBox").Checked = True
            w.Check("Vcap1_Bup_Enab_CheckBox").Checked = True
            w.Enter("Adc_Delay_Vin_TextBox", "10")
            w.Click("cmdBApply")
            ' Apply writes register 0x06 as 0xF82, which is the restored value 0xF02 plus bit 7
            ' (0x80) for the VIN charge enable. The VCAP1 backup enable sets bit 8 (0x100) of
            ' register 0x07, and the 10 typed for the VIN delay becomes code 25 in register 0x08,
            ' i.e. 0.4 per code.
            Assert.Equal(&HF82, CInt(Window.Reg(&H6)))
            Assert.Equal(&H100, CInt(Window.Reg(&H7)))
            Assert.Equal(25, CInt(Window.Reg(&H8)))
            w.Box("Adc_Delay_Vin_TextBox").Text = "20"
            w.Click("cmdBCancel")
            ' Cancel discards the typed 20 and shows the applied delay in the box's format of
            ' three digits and one decimal.
            Assert.Equal("010.0", w.Box("Adc_Delay_Vin_TextBox").Text)
            w.Click("cmdBRestore")
            Assert.Equal(&HF02, CInt(Window.Reg(&H6)))
            Assert.Equal(100, CInt(Window.Reg(&H8)))
        End Using
    End Sub

    <Fact>
    Public Sub CapEsrSettings_ApplyWritesTheSettingRegisters()
        Using w As New Window()
            w.Enter("cap_delta_v_setting_TextBox", "0.2")
            w.Leave("cap_i_on_setting_TextBox", "10")
            w.Click("cmdCApply")
            ' 0.2 V / 0.0001831 V = 1092.3, which rounds to code 1092.
            Assert.Equal(CInt(Math.Round(0.2 / 0.0001831)), CInt(Window.Reg(&H1E)))
            ' seconds, in steps of 1024 cycles of the RT oscillator (RT 71.5 k: 53500 / 71.5 kHz)
            Assert.Equal(CInt(Math.Round(10 / (71.5 / 53500 / 1000 * 1024))), CInt(Window.Reg(&H1D)))
            w.Click("cmdCRestore")
            ' The restored delta V is exactly 550 steps: 550 x 0.0001831 = 0.100705.
            Assert.Equal(CInt(Math.Round(0.100705 / 0.0001831)), CInt(Window.Reg(&H1E)))
        End Using
    End Sub

    <Fact>
    Public Sub SmbAlert_ShownOnPollAndClearedByTheAraButton()
        Using w As New Window()
            ' Bit 3 of the adapter's GPIO byte is the SMBALERT line. While it is set, the alert
            ' response address 0x0C answers on the bus.
            FTDIinterface.Gpio = 8
            w.Click("ReadStatButton")
            Assert.Equal("SMBALERT Detected", w.Ctl(Of Label)("LabelAlarm").Text)
            ' Reading the alert response address clears bit 3 of Gpio. The next poll therefore
            ' finds no alert, and address 0x0C no longer answers.
            w.Click("cmdSMBUS")
            w.Click("ReadStatButton")
            Assert.Equal("No SMBALERT Detected", w.Ctl(Of Label)("LabelAlarm").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProductPage_OpensTheVendorUrlThroughTheShell()
        Dim opener As String = IO.Path.Combine(IO.Path.GetTempPath(), "opener-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(opener)
        Dim seen As String = IO.Path.Combine(opener, "seen")
        ' The fake opener is a shell script that writes its first argument, the quoted URL from
        ' ShellExecuteA, to the "seen" file.
        IO.File.WriteAllText(IO.Path.Combine(opener, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & seen & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(opener, "xdg-open")).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' The script's folder is placed first in PATH, with ':' as the separator, so starting
        ' "xdg-open" finds the script and not the system opener.
        Environment.SetEnvironmentVariable("PATH", opener & ":" & path)
        Try
            Using w As New Window()
                Assert.Equal(0, Window.AnswerMessages(Sub() w.Click("cmdQSView")))
                ' The opener runs as a separate process that is not awaited, so the test polls up
                ' to 50 times, 100 ms apart (5 s in all), for its output.
                For i As Integer = 1 To 50
                    If IO.File.Exists(seen) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Contains("siteCriteria=LTC3351", IO.File.ReadAllText(seen))
            End Using
        Finally
            ' PATH is put back even if an assert fails, so later tests start the real opener.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub EventLog_LogsActionsAndClearsAndCopies()
        Using w As New Window()
            w.Click("ReadStatButton")
            ' Each button handler records its own name in the visible log and in the event data
            ' file.
            Assert.True(w.Logged("ReadStatButton_Click"))
            Assert.Contains("ReadStatButton_Click", IO.File.ReadAllText("OBDEREN3351EventData.txt"))
            w.Click("Event_Log_Clear_Button")
            Dim list As ListBox = w.Ctl(Of ListBox)("Event_Log_ListBox")
            ' Clearing empties the list and then logs the clear itself, which leaves exactly one
            ' entry.
            Assert.Equal(1, list.Items.Count)
            Assert.Contains("Event Log Cleared", list.Items(0).ToString())
            list.SelectedIndex = 0
            ' Ctrl+C on the selected entry copies its text to the clipboard.
            Window.Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.C))
            Assert.Contains("Event Log Cleared", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub Settings_ChangedSettingComesBackAfterClosingAndStarting()
        Using w As New Window()
            w.Enter("VINUVBox", "12")
            w.Click("cmdAApply")
            w.Box("RSNSCval").Text = "8"
            w.Click("cmdApply")
            ' Reopen has to bring back both applied values: the VIN UV code 5479, shown again as
            ' 11.9990, and the hardware setting RSNSC 8.
            w.Reopen()
            Assert.True(IO.File.Exists(Window.SettingsFile))
            Assert.Equal("11.9990", w.Box("VINUVBox").Text)
            Assert.Equal("8", w.Box("RSNSCval").Text)
        End Using
    End Sub

End Class
