' Keeps the form in step with an LTC3351 board and provides the SMBus word reads and writes behind
' it. A timer polls the board's revision register. Each time that read goes from failing to
' succeeding, the timer reruns the power-up initialization. That initialization reads
' configuration registers into the read-back boxes, copies them into the editable write boxes and
' refreshes the checkboxes, with the checkbox handlers detached so the refresh does not run them.
' ReadSMBusRegister and WriteSMBusRegister build DC590B command strings and return 0 on success or
' -1 on failure. The remaining routines fill the form's fields with default or persisted resistor,
' threshold, ADC and ESR settings.
Option Strict Off
Option Explicit On

Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer1_Tick calls this on every transition of Comm_Good from False to True. The
    ''' CheckedChanged handlers are removed at the top and re-added at the bottom. While they are
    ''' off, checkbox states can be set from the freshly read registers without running those
    ''' handlers.
    ''' </summary>
    Private Sub Init_On_PowerUp()

        Try
            RemoveHandler Shunt_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            RemoveHandler Boost_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            RemoveHandler Charger_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            RemoveHandler Force_ITST_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            RemoveHandler Measure_Method_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            RemoveHandler Hot_Swap_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged

            RemoveHandler Vcap_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Ichrg_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Vcap4_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Vcap3_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Vcap2_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Vcap1_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Vin_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Iin_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler Vout_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler GPImon_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            RemoveHandler DieTemp_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged

            RemoveHandler Vcap_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Ichrg_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Vcap4_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Vcap3_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Vcap2_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Vcap1_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Vin_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Iin_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler Vout_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler GPImon_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            RemoveHandler DieTemp_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged


            ' Each read fills a read-back box with four hex digits, or leaves it blank if the read
            ' fails. These reads must come before Updateknobs, which copies the read boxes into
            ' the write boxes.
            ReadRegisterTextBox(LTC3351_REV_REG, LTC3351_Rev_TextBox)
            ReadRegisterTextBox(LTC3351_CTL_REG, CntlRegRead)

            ReadRegisterTextBox(LTC3351_MONITOR_STATUS_MASK_REG, MMonRead)
            ReadRegisterTextBox(LTC3351_ALARM_MASK_REG, MAlarmRead)
            ReadRegisterTextBox(LTC3351_ADC_VIN_CH_EN_REG, ADC_Enable_Vin_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_BACKUP_CH_EN_REG, ADC_Enable_Bup_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_WAIT_VIN_REG, adc_delay_vin_Read_TextBox)
            ReadRegisterTextBox(LTC3351_ADC_WAIT_BACKUP_REG, adc_delay_backup_Read_TextBox)

            ReadRegisterTextBox(LTC3351_MIN_BOOST_CAP_VOLTAGE_REG, Min_Voltage_Vcap_Read_TextBox)     'read 
            ReadRegisterTextBox(LTC3351_MIN_VOUT_HS_DISABLE_REG, Min_Voltage_Vout_Read_TextBox)    'read
            ReadRegisterTextBox(LTC3351_CAP_DELTA_V_SETTING_REG, cap_delta_v_setting_read_hex_TextBox)        'read 
            ReadRegisterTextBox(LTC3351_ESR_I_ON_SETTLING_REG, esr_i_on_setting_read_hex_TextBox)        'read 
            ReadRegisterTextBox(LTC3351_ESR_I_OFF_SETTLING_REG, esr_i_off_setting_read_hex_TextBox)        'read 
            ReadRegisterTextBox(LTC3351_ESR_I_OVERRIDE_REG, esr_i_override_read_hex_TextBox)        'read 
            ReadRegisterTextBox(LTC3351_CAP_I_ON_SETTLING_REG, cap_i_on_setting_read_hex_TextBox)  'read 

            ' The handler is called explicitly with the checkbox as sender. Setting Checked to the
            ' value it already has raises no CheckedChanged event, so this call ensures the scale
            ' setting is processed either way.
            CheckCAPScale.Checked = CAPScaleSmall
            Ctl_CheckBox_CheckedChanged(CheckCAPScale, New System.EventArgs())

            ' These button handlers are invoked directly, as if each button had been pressed, with
            ' the button itself as sender.
            ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs())

            SetTextBoxes()
            SetADCSettingTextBoxes()
            SetCapESRSettingTextBoxes()

            cmdRCancel_Click(cmdRCancel, New System.EventArgs())
            cmdApply_Click(cmdApply, New System.EventArgs())


            cmdAApply_Click(cmdAApply, New System.EventArgs())
            cmdBApply_Click(cmdBApply, New System.EventArgs())
            cmdCApply_Click(cmdCApply, New System.EventArgs())

            CAPRead.Text = "0000"
            ' The timer refreshes the control register and resets alarm colours only while this
            ' box is checked.
            CheckUpdateEN.Checked = True
            Updateknobs()
            ReadSMBAlert() 'try to clear any fault and arp...

            ' Handlers are re-attached only after all the programmatic updates above, one for one
            ' with the removals at the top.
            AddHandler Shunt_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            AddHandler Boost_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            AddHandler Charger_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            AddHandler Force_ITST_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            AddHandler Measure_Method_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged
            AddHandler Hot_Swap_Disable_CheckBox.CheckedChanged, AddressOf Ctl_CheckBox_CheckedChanged

            AddHandler Vcap_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Ichrg_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Vcap4_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Vcap3_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Vcap2_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Vcap1_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Vin_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Iin_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler Vout_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler GPImon_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged
            AddHandler DieTemp_Chg_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Chg_CheckBox_CheckedChanged

            AddHandler Vcap_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Ichrg_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Vcap4_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Vcap3_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Vcap2_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Vcap1_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Vin_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Iin_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler Vout_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler GPImon_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged
            AddHandler DieTemp_Bup_Enab_CheckBox.CheckedChanged, AddressOf ADC_Enab_Bup_CheckBox_CheckedChanged

        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Each tick skips all work while a read or write is in progress, then re-checks the link and
    ''' refreshes status.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim andmask As UShort
        Dim readval As UShort
        Dim writeval As UShort
        Try



            If WriteBusy = False And ReadBusy = False Then 'This should eliminate collisions when action buttons get pushed at the same time as the timer updates
                Event_Log.Add(Event_Log.Event_Code.Message, "Reading Data", False)

                ' Comm_Good_Last holds the previous tick's result, so initialization runs only on
                ' a rising edge. A board that stays connected is initialized once, and one that
                ' drops out and returns is initialized again. If Comm_Good starts out False, the
                ' first good tick also initializes.
                Comm_Good_Last = Comm_Good
                Comm_Good = Is_Comm_Good()
                If Comm_Good Then
                    If Not Comm_Good_Last Then
                        Event_Log.Add(Event_Log.Event_Code.Message, "Initializing", False)
                        Init_On_PowerUp()
                    End If

                    If CheckUpdateEN.Checked Then
                        ' Alarm colours are reset only when periodic updates are enabled and
                        ' ClearCAlarmColors is set.
                        If (ClearCAlarmColors = True) Then
                            ResetCAlarmColors()
                        End If
                    End If
                    ReadStatButton_Click(Me.ReadStatButton, New System.EventArgs())
                    If CheckUpdateEN.Checked Then
                        ReadRegisterTextBox(LTC3351_CTL_REG, CntlRegRead)

                        ' The pending write value keeps the user's bits except those in
                        ' ctl_hotswap_disable, which come from the live register. VB's And binds
                        ' tighter than Or, so this is (write And Not mask) Or (read And mask). If
                        ' the mask were 0004, a write of 0001 with a read of 0004 gives 0005, and
                        ' a write of 0005 with a read of 0000 gives 0001. A blank box left by a
                        ' failed read makes the conversion throw, which ends in the Catch below.
                        readval = Convert.ToUInt16(CntlRegRead.Text, 16)
                        writeval = Convert.ToUInt16(CntlRegWrite.Text, 16)
                        andmask = ctl_hotswap_disable
                        writeval = CType(writeval And (Not andmask) Or (readval And andmask), UInt16)
                        CntlRegWrite.Text = writeval.ToString("X4")
                        UpdateCntlRegButtons()
                    End If
                End If

            Else
                ' Nothing else happens on this tick; the next tick tries again.
                Event_Log.Add(Event_Log.Event_Code.Message, "WriteBusy =  " & WriteBusy & "ReadBusy = " & ReadBusy, False)
            End If

        Catch ex As Exception
            Handle_Exception(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Tells whether the board answers: one read of the revision register, with the raw reply
    ''' logged while Comm_Good_Check is set.
    ''' </summary>
    Private Function Is_Comm_Good() As Boolean
        Dim data As UShort
        ' The flag is set only around this one read. ReadSMBusRegister logs the raw reply only
        ' while this flag is set and Comm_Good is still False, so reads made while the link is up
        ' are not logged this way.
        Comm_Good_Check = True
        ' Only a status of zero counts as a good link. The register value itself is discarded.
        Is_Comm_Good = (LTC3351.LTC3351_read_register(LTC3351_REV_REG, data) = 0)
        Comm_Good_Check = False
    End Function

    ''' <summary>
    ''' Copies each read-back box into its write box, so pending edits start out equal to the board.
    ''' Then it re-derives checkbox states from the boxes and greys the boxes to clear any
    ''' highlight. Init_On_PowerUp calls it while the checkbox handlers are detached.
    ''' </summary>
    Private Sub Updateknobs()
        Try

            MAlarmWrite.Text = MAlarmRead.Text
            MMonWrite.Text = MMonRead.Text
            CntlRegWrite.Text = CntlRegRead.Text
            ADC_Enable_Vin_Write_TextBox.Text = ADC_Enable_Vin_Read_TextBox.Text
            ADC_Enable_Bup_Write_TextBox.Text = ADC_Enable_Bup_Read_TextBox.Text

            'Control Registers
            UpdateCAlarmButtons()
            UpdateMAlarmButtons()
            UpdateMMonButtons()
            UpdateCntlRegButtons()
            Update_ADC_Enab_Chg_Buttons()
            Update_ADC_Enab_Bup_Buttons()

            CAlarmWrite.BackColor = Color.LightGray
            MAlarmWrite.BackColor = Color.LightGray
            MAlarmRead.BackColor = Color.LightGray
            MMonWrite.BackColor = Color.LightGray
            MMonRead.BackColor = Color.LightGray

            CntlRegWrite.BackColor = Color.LightGray
            CntlRegRead.BackColor = Color.LightGray

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The box is parsed as bare hex, so "1A2B" becomes &amp;H1A2B. A blank box, a non-hex box or a
    ''' value above FFFF throws, is reported through Handle_Exception, and nothing is written.
    ''' </summary>
    Public Sub WriteRegisterTextBox(ByVal registerinfo As UShort, ByRef textbox As System.Windows.Forms.TextBox)
        Dim byteval As UInt16

        Try
            byteval = Convert.ToUInt16(textbox.Text, 16)
            LTC3351.LTC3351_read_modify_write_register(registerinfo, byteval)
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one DC590B string for an SMBus write-word. It sends the 7-bit address shifted left
    ''' with the write bit 0, then the command code, the low data byte and the high data byte. Each
    ''' byte is two hex digits preceded by "S", and the whole string is framed by "s" and "p". For
    ''' example, addr &amp;H09, command &amp;H05 and data &amp;H1234 give "sS12S05S34S12p". It
    ''' returns 0 only when FTDIsend answers "Write Success", and -1 otherwise or on an exception.
    ''' </summary>
    Function WriteSMBusRegister(ByVal addr As Byte, ByVal command_code As Byte, ByVal data As UShort, ByRef port_configuration As LTC3351_reg_defs.port_configuration_t) As Integer
        Dim message As String
        Dim finalstring As String

        Try

            message = "sS"
            message = message & (addr << 1).ToString("X2")
            message = message & "S"               '************************make sure no extra write is being sent
            message = message & command_code.ToString("X2")
            message = message & "S"               '************************make sure no extra write is being sent
            ' The low byte goes first, as in SMBus word order. Masking with 255 keeps each CByte
            ' in range.
            message = message & CByte(data And 255).ToString("X2")
            message = message & "S"               '************************make sure no extra write is being sent
            message = message & CByte((CUShort(data >> 8) And 255)).ToString("X2")
            message = message & "p"

            finalstring = DC590B.FTDIsend(message)
            If finalstring = "Write Success" Then
                Event_Log.Add(Event_Log.Event_Code.SMBus_Activity, "Wrote Addr = " + addr.ToString("X4") + ", command code = " + command_code.ToString("X4") + ", data = " + data.ToString("X4") + ": " + message, False)
                WriteSMBusRegister = 0
            Else
                Event_Log.Add(Event_Log.Event_Code.SMBus_Activity, "Failed to write Addr = " + addr.ToString("X4") + ", command code = " + command_code.ToString("X4") + ", data = " + data.ToString("X4") + ": " + message, False)
                WriteSMBusRegister = -1
            End If


        Catch ex As Exception
            Handle_Exception(ex)
            WriteSMBusRegister = -1
        End Try
    End Function

    ''' <summary>
    ''' On status 0 the box gets four hex digits, so a value of 26 shows as "001A". On failure the
    ''' box is blanked, and later hex parses of it throw until a good read refills it.
    ''' </summary>
    Public Sub ReadRegisterTextBox(ByVal registerinfo As UInt16, ByRef textbox As System.Windows.Forms.TextBox)
        Dim readuint As UInt16
        Try


            If LTC3351.LTC3351_read_register(registerinfo, readuint) = 0 Then
                textbox.Text = readuint.ToString("X4")
            Else
                textbox.Text = ""
            End If

        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns -1 without touching the bus until InitDone is set. It writes the command code, then
    ''' a repeated start with the read address (the address shifted left with bit 0 set). For
    ''' example, addr &amp;H09 and command &amp;H05 give "sS12S05sS13QRp".
    ''' </summary>
    Function ReadSMBusRegister(ByVal addr As Byte, ByVal command_code As Byte, ByRef data As UInt16, ByRef port_configuration As LTC3351_reg_defs.port_configuration_t) As Integer
        Dim message As String
        Dim finalstring As String

        If InitDone = False Then
            Return -1
        End If

        Try

            message = "sS"
            message = message & (addr << 1).ToString("X2")
            message = message & "S"
            message = message & command_code.ToString("X2")
            message = message & "sS"
            message = message & ((addr << 1) Or 1).ToString("X2")
            message = message & "QRp"
            finalstring = DC590B.FTDIsend(message)

            If Not (finalstring = "Write Success") Then
                Return -1
            End If
            ' Four characters are expected: the data word as hex, low byte first.
            finalstring = DC590B.FTDIreceive(4)
            If (Comm_Good_Check And (Not Comm_Good)) Then
                Event_Log.Add(Event_Log.Event_Code.Message, "Checking Comm: " & DC590B.strReadBuffer, False)
            End If

            ' Failure is either a status other than "Read success" or a reply beginning with "N".
            ' Further characters are then received before the buffer is logged, and -1 is
            ' returned.
            If Not (finalstring = "Read success") OrElse Mid(DC590B.strReadBuffer, 1, 1) = "N" Then
                finalstring = DC590B.FTDIreceive(100)
                Event_Log.Add(Event_Log.Event_Code.SMBus_Activity, "Failed to read Addr = " + addr.ToString("X4") + ", command code = " + command_code.ToString("X4") + ": " + DC590B.strReadBuffer, False)
                Return -1

            Else
                Dim readval As UInt16
                Try
                    ' The two byte halves are swapped: a buffer of "3412" becomes "12" & "34",
                    ' which is &H1234. Non-hex characters throw into the inner Catch, which logs
                    ' the failure and returns -1.
                    readval = Convert.ToUInt16(Mid(DC590B.strReadBuffer, 3, 2) & Mid(DC590B.strReadBuffer, 1, 2), 16)
                Catch exep As Exception
                    Event_Log.Add(Event_Log.Event_Code.SMBus_Activity, "Failed to read Addr = " + addr.ToString("X4") + ", command code = " + command_code.ToString("X4") + ": " + DC590B.strReadBuffer, False)
                    finalstring = DC590B.FTDIreceive(100)
                    Return -1
                End Try
                ' data is assigned only here, so on every -1 path the caller's variable keeps its
                ' previous value.
                data = readval
                Event_Log.Add(Event_Log.Event_Code.SMBus_Activity, "Read Addr = " + addr.ToString("X4") + ", command code = " + command_code.ToString("X4") + ", data = " + data.ToString("X4"), False)


            End If

        Catch ex As Exception
            Handle_Exception(ex)
            Return -1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Only the exact string "DC2464A-B" selects the B sense-resistor and RT defaults. Any other
    ''' Board_Config takes the A set.
    ''' </summary>
    Public Sub LoadDefaultResistorValues()

        Try
            RupVPFI = RupVPFIdef
            RloVPFI = 100
            RupVCAP = RupVCAPdef
            RloVCAP = RloVCAPdef
            RupCAP1 = -1
            RloCAP1 = -1
            RupVOUT = RupVOUTdef
            RloVOUT = RloVOUTdef
            RITST = RITSTdef    'Ohms
            REXT = -1
            RBal = -1

            If Not (Board_Config = "DC2464A-B") Then
                RSNSC = 6
                RSNSI = RSNSIdef_A
                RT = RTdef_A
            Else
                RSNSC = 5
                RSNSI = RSNSIdef_B
                RT = RTdef_B
            End If

            ' Each of these six fields is set to 1 here.
            RupVPFItrnc = 1
            RloVPFItrnc = 1
            RupVCAPtrnc = 1
            RloVCAPtrnc = 1
            RupVOUTtrnc = 1
            RloVOUTtrnc = 1


        Catch ex As Exception
            Handle_Exception(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Zeroes every threshold except VCAPFB and VSHUNT, which take their defaults. CAPScaleSmall
    ''' becomes False, and Init_On_PowerUp later copies it into CheckCAPScale.
    ''' </summary>
    Public Sub LoadDefaultSelectLevels()


        Try
            CAPScaleSmall = False
            'Reset threshold values
            VINUV = 0
            VINOV = 0
            VOUTUV = 0
            VOUTOV = 0
            IINOC = 0
            VCAPFB = VCAPFBdef
            VCAPUV = 0
            VCAPOV = 0
            ICHRGUC = 0
            VSHUNT = VSHUNTdef
            CAPESRPer = 0
            ESRHi = 0
            CAPLo = 0
            CAPUV = 0
            CAPOV = 0
            GPIUV = 0
            GPIOV = 0
            DTempCold = 0
            DTempHot = 0
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    Public Sub LoadDefaultADCSettingLevels()

        Try
            ADC_ENABLE_VIN = ADC_ENABLE_VIN_def
            ' The backup channel-enable value is cleared, while the Vin channel-enable value takes
            ' its default.
            ADC_ENABLE_BACKUP = &H0S
            ADC_DELAY_VIN = 40              ' in ms
            ADC_DELAY_BACKUP = 40
            MIN_VOLTAGE_VCAP = 0            ' vcap < Vcap_Min causes a charge cycle to terminate
            MIN_VOLTAGE_VOUT = 0            ' vout < Vout_Min causes a charge cycle
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Three settling values are computed from RT and scale with it linearly, so doubling RT
    ''' doubles each of them. They use whatever RT holds when this runs, so a resistor-loading
    ''' routine that sets RT must run first for them to match that RT.
    ''' </summary>
    Public Sub LoadDefaultCapESRSettingLevels()

        Try
            CAP_DELTA_V = CAP_DELTA_V_def   ' sets the delta v per the ESR sample. Constant for all ESR results.
            ESR_I_ON_SETTLING = ESR_I_ON_SETTLING_def * RT
            ESR_I_OFF_SETTLING = 0.0001531214953271028 * RT
            ESR_I_OVERRIDE = &H0S           ' overrides the value of cap_i_on during the ESR sample. Low current is 0. High current is 1.
            CAP_I_ON_SETTLING = 0.0001531214953271028 * RT
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the form's settings from persisted data. The settling values are taken as stored,
    ''' not recomputed from RT. ADC_ENABLE_VIN and ADC_ENABLE_BACKUP are not among the restored
    ''' fields, so they keep their current values.
    ''' </summary>
    Public Sub LoadStoredSelectLevels(ByVal LoadData As OBDEREN3351PersistentData)

        Try
            CAPScaleSmall = LoadData.CAPScaleSmall

            'Load threshold values 
            VINUV = LoadData.VINUV
            VINOV = LoadData.VINOV
            VOUTUV = LoadData.VOUTUV
            VOUTOV = LoadData.VOUTOV
            IINOC = LoadData.IINOC
            VCAPFB = LoadData.VCAPFB
            VCAPUV = LoadData.VCAPUV
            VCAPOV = LoadData.VCAPOV
            ICHRGUC = LoadData.ICHRGUC
            VSHUNT = LoadData.VSHUNT
            CAPESRPer = LoadData.CAPESRPer
            ESRHi = LoadData.ESRHi
            CAPLo = LoadData.CAPLo
            CAPUV = LoadData.CAPUV
            CAPOV = LoadData.CAPOV
            GPIUV = LoadData.GPIUV
            GPIOV = LoadData.GPIOV
            DTempCold = LoadData.DTempCold
            DTempHot = LoadData.DTempHot

            ADC_DELAY_VIN = LoadData.ADC_DELAY_VIN
            ADC_DELAY_BACKUP = LoadData.ADC_DELAY_BACKUP
            MIN_VOLTAGE_VCAP = LoadData.MIN_VOLTAGE_VCAP
            MIN_VOLTAGE_VOUT = LoadData.MIN_VOLTAGE_VOUT

            ESR_I_ON_SETTLING = LoadData.ESR_I_ON_SETTLING
            ESR_I_OFF_SETTLING = LoadData.ESR_I_OFF_SETTLING
            ESR_I_OVERRIDE = LoadData.ESR_I_OVERRIDE
            CAP_I_ON_SETTLING = LoadData.CAP_I_ON_SETTLING
            CAP_DELTA_V = LoadData.CAP_DELTA_V
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the same twenty fields that LoadDefaultResistorValues sets. Board_Config is not
    ''' checked here, so the stored RSNSC, RSNSI and RT are used as they are.
    ''' </summary>
    Public Sub LoadStoredResistorValues(ByVal LoadData As OBDEREN3351PersistentData)
        Try
            RupVPFI = LoadData.RupVPFI
            RloVPFI = LoadData.RloVPFI
            RupVCAP = LoadData.RupVCAP
            RloVCAP = LoadData.RloVCAP
            RupCAP1 = LoadData.RupCAP1
            RloCAP1 = LoadData.RloCAP1
            RupVOUT = LoadData.RupVOUT
            RloVOUT = LoadData.RloVOUT
            RITST = LoadData.RITST
            REXT = LoadData.REXT
            RBal = LoadData.RBal
            RSNSC = LoadData.RSNSC
            RSNSI = LoadData.RSNSI
            RT = LoadData.RT
            RupVPFItrnc = LoadData.RupVPFItrnc
            RloVPFItrnc = LoadData.RloVPFItrnc
            RupVCAPtrnc = LoadData.RupVCAPtrnc
            RloVCAPtrnc = LoadData.RloVCAPtrnc
            RupVOUTtrnc = LoadData.RupVOUTtrnc
            RloVOUTtrnc = LoadData.RloVOUTtrnc


        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

End Class
