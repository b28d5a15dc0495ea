Imports TellaLix.DemoBoards.DC2464A

''' <summary>The rules the jobs rest on: register fields, the SMBus commands, the number conversions and the event log.</summary>
Public Class RuleTests

    ''' <summary>A register class joined to one register held here.</summary>
    Private Class OneRegister
        ''' <summary>
        ''' Holds the contents of the one register. Each write replaces it and each read returns it,
        ''' whatever the address or command.
        ''' </summary>
        Public Value As UShort
        ''' <summary>
        ''' Counts calls through the read and write delegates, so a test can see whether a write
        ''' followed a read.
        ''' </summary>
        Public Reads, Writes As Integer
        ''' <summary>
        ''' Returned by every read and zero by default. Setting it nonzero makes reads fail while
        ''' they still fill data.
        ''' </summary>
        Public ReadResult As Integer
        Public ReadOnly Defs As New LTC3351_reg_defs()

        Public Sub New(ByVal value As UShort)
            Me.Value = value
            ' Binds the definitions to address 9 with this class's read and write functions, so
            ' every register access lands on Value.
            Defs.LTC3351_init(9, AddressOf Read, AddressOf Write, New LTC3351_reg_defs.port_configuration_t())
        End Sub

        Private Function Read(ByVal addr As Byte, ByVal command As Byte, ByRef data As UShort, ByRef port As LTC3351_reg_defs.port_configuration_t) As Integer
            Reads += 1
            data = Value
            Return ReadResult
        End Function

        Private Function Write(ByVal addr As Byte, ByVal command As Byte, ByVal data As UShort, ByRef port As LTC3351_reg_defs.port_configuration_t) As Integer
            Writes += 1
            Value = data
            Return 0
        End Function
    End Class

    <Fact>
    Public Sub RegisterFields_AreMaskedAndShiftedFromTheDescriptor()
        Dim reg As New OneRegister(&HABCD)
        ' &H4312 means start bit 4, width 4, command &H12, so &HABCD shifted right by 4 gives
        ' &HABC, and its low four bits give &HC.
        Dim data As UShort
        ' descriptor: start bit in bits 12-15, width - 1 in bits 8-11, command code in bits 0-7
        Assert.Equal(0, reg.Defs.LTC3351_read_register(&H4312, data))
        Assert.Equal(&HC, CInt(data))
        ' &HF12 has start 0 and width 16, so the whole word comes back unchanged.
        reg.Defs.LTC3351_read_register(&HF12, data)
        Assert.Equal(&HABCD, CInt(data))
        ' &HF012 has start 15 and width 1, which is the top bit of &HABCD, and that bit is set.
        reg.Defs.LTC3351_read_register(&HF012, data)
        Assert.Equal(1, CInt(data))
    End Sub

    <Fact>
    Public Sub ReadModifyWrite_ChangesOnlyTheFieldAndNeverWritesAfterAFailedRead()
        Dim reg As New OneRegister(&H12)
        ' &H3012 is bit 3 alone, and setting it in &H12 adds 8, which gives &H1A.
        Assert.Equal(0, reg.Defs.LTC3351_read_modify_write_register(&H3012, 1))
        Assert.Equal(&H1A, CInt(reg.Value))
        ' &H4312 covers bits 4 to 7. Writing 5 there replaces the 1 and keeps the low nibble A,
        ' which gives &H5A.
        reg.Defs.LTC3351_read_modify_write_register(&H4312, &H5)
        Assert.Equal(&H5A, CInt(reg.Value))
        ' With a failing read, the call returns the read's -1 and the write count stays at 2 from
        ' the two earlier calls.
        reg.ReadResult = -1
        Assert.Equal(-1, reg.Defs.LTC3351_read_modify_write_register(&H3012, 0))
        Assert.Equal(2, reg.Writes)
        Assert.Equal(&H5A, CInt(reg.Value))
    End Sub

    <Fact>
    Public Sub SMBusWords_GoLowByteFirstAndAnUnansweredReadFails()
        Using w As New Window()
            Dim port As New LTC3351_reg_defs.port_configuration_t()
            ' Address 9 goes on the wire shifted left one bit as &H12, then command 05, then the
            ' word's low byte 34 before its high byte 12.
            Assert.Equal(0, w.Form.WriteSMBusRegister(9, &H5, &H1234, port))
            Assert.True(w.Logged("data = 1234: sS12S05S34S12p"))
            Assert.Equal(&H1234, CInt(Window.Reg(&H5)))
            Dim data As UShort
            Assert.Equal(0, w.Form.ReadSMBusRegister(9, &H5, data, port))
            Assert.Equal(&H1234, CInt(data))
            ' Preset so the failed read can be shown to leave data untouched.
            data = &H77
            Assert.Equal(-1, w.Form.ReadSMBusRegister(&H20, &H5, data, port))
            Assert.Equal(&H77, CInt(data))
            Assert.True(w.Logged("Failed to read Addr = 0020"))
        End Using
    End Sub

    <Fact>
    Public Sub TwosComplement_ReadsFourHexDigitsAsSigned()
        Using w As New Window()
            ' Four hex digits are read as a signed 16-bit word: 7FFF is the largest positive
            ' value, 8000 the most negative, and FFFE is -2.
            Assert.Equal(32767, w.Invoke("ConvertTwosCompliment", "7FFF"))
            Assert.Equal(-32768, w.Invoke("ConvertTwosCompliment", "8000"))
            Assert.Equal(-2, w.Invoke("ConvertTwosCompliment", "FFFE"))
            ' A string that is not four digits gives 0 rather than its value of 18.
            Assert.Equal(0, w.Invoke("ConvertTwosCompliment", "12"))
        End Using
    End Sub

    <Fact>
    Public Sub MonitorStatus_AlertsThroughEachBitsOwnMaskAndSurvivesAFailedMeasurement()
        Using w As New Window()
            ' The alert follows a status bit only when that bit's mask box is checked.
            w.Check("msk_mon_cap_precharge_CheckBox").Checked = True
            Window.Reg(&H24) = &H4000       ' precharge
            w.Click("ReadStatButton")
            Assert.True(w.Field(Of Boolean)("SMBALERTMonitor"))
            Window.Reg(&H0) = &H100         ' force ITST on, above the low byte
            Window.Reg(&H24) = &H30         ' measurement failed, ESR done
            ' A second status read must still fill the labels after the measurement-failed bit is
            ' set.
            w.Click("ReadStatButton")
            Assert.Equal("Meas. Failed (1)", w.Ctl(Of Label)("mon_meas_failed_Label").Text)
            Assert.Equal("ESR Done (1)", w.Ctl(Of Label)("LabelESRDone").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SettingEntry_SnapsAtTheEndAndRejectsOutOfRangeOrText()
        Using w As New Window()
            Dim box As TextBox = w.Box("Adc_Delay_Vin_TextBox")
            ' Holds the hex code the entry in box turns into.
            Dim code As TextBox = w.Box("adc_delay_vin_Write_TextBox")
            ' maximum 26214 ms in 0.4 ms steps; within 1 % above it snaps to the maximum
            Assert.Equal(0, Window.AnswerMessages(Sub() w.Enter("Adc_Delay_Vin_TextBox", "26400")))
            ' 26214 times 1.01 is about 26476, so 26400 falls inside the margin and becomes code
            ' FFFF without a message.
            Assert.Equal("FFFF", code.Text)
            ' 27000 is past the margin, so one message is shown and the code keeps the FFFF from
            ' the entry before.
            Assert.Equal(1, Window.AnswerMessages(Sub() w.Enter("Adc_Delay_Vin_TextBox", "27000")))
            Assert.Equal("040.0", box.Text)
            Assert.Equal("FFFF", code.Text)
            ' A negative value gets one message, and text that is not a number gets none. Neither
            ' changes the code.
            Assert.Equal(1, Window.AnswerMessages(Sub() w.Enter("Adc_Delay_Vin_TextBox", "-1")))
            Assert.Equal(0, Window.AnswerMessages(Sub() w.Enter("Adc_Delay_Vin_TextBox", "abc")))
            Assert.Equal("040.0", box.Text)
            Assert.Equal("FFFF", code.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EventLog_ReloadsItsFileAndClearsOnLaunchWhenAsked()
        ' A fresh temporary name whose file is deleted, so the first log starts with no file.
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.Delete(file)
        Dim list As New ListBox(), clear As New Button(), clearOnLaunch As New CheckBox()
        Dim log As New Event_Log(file, list, clear, clearOnLaunch)
        log.Add(Event_Log.Event_Code.Message, "first run", "detail")
        ' A new list and log on the same file stand for the next launch, so the entries must come
        ' back from the file.
        list = New ListBox()
        log = New Event_Log(file, list, clear, clearOnLaunch)
        Assert.Contains(list.Items.Cast(Of String)(), Function(item) item.EndsWith(": first run"))
        Assert.DoesNotContain(list.Items.Cast(Of String)(), Function(item) item.EndsWith(": "))
        ' Ticking clear-on-launch before adding an entry saves that choice with the log, so the
        ' next launch clears it.
        clearOnLaunch.Checked = True
        log.Add(Event_Log.Event_Code.Message, "second run")
        list = New ListBox()
        Dim nextLaunch As New CheckBox()
        ' A fresh check box shows that the choice is read back from the file and is not carried by
        ' the old control.
        log = New Event_Log(file, list, clear, nextLaunch)
        Assert.True(nextLaunch.Checked)
        Assert.DoesNotContain(list.Items.Cast(Of String)(), Function(item) item.Contains(" run"))
        Assert.EndsWith(": Event Log Cleared", list.Items(0).ToString())
        IO.File.Delete(file)
    End Sub

End Class
