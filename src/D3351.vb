' Main window of the tool: it holds the link state, the bus address, the per-cell textbox groups
' and the saved board settings. On Load it fills the textbox arrays and passes the bus address and
' this form's SMBus read and write routines to the register-definition object. It then restores
' settings from a binary file beside the executable, or loads defaults if there is no file, and
' only then starts Timer1. On close it copies the same settings into one persistent-data object
' and writes it back to that path, so Load and FormClosing must list matching fields.
Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public InitDone As Boolean = False                             ' True when GUI Initialization is complete
    Public Linduino As Boolean = False
    Public Comm_Good As Boolean = False
    Public Comm_Good_Last As Boolean = False
    Public Comm_Good_Check As Boolean = False
    ''' <summary>
    ''' Bus address handed to the register object in Load; changing it later does not reach that
    ''' object unless LTC3351_init is called again.
    ''' </summary>
    Public LTC3351_I2C_Addr As UShort = 9
    Public StartCAP1Meas As Double = 0.0
    Public StartCAP2Meas As Double = 0.0
    Public StartCAP3Meas As Double = 0.0
    Public StartCAP4Meas As Double = 0.0

    ' Global SMBALERT flags
    Dim SMBALERTAlarm As Boolean = False
    Dim SMBALERTMonitor As Boolean = False

    ' Don't have to explicitly set to False but done to make that clear
    Dim ClearCAlarmColors As Boolean = False

    Dim NewCapMeasRunning As Boolean = False
    Dim NewESRMeasRunning As Boolean = False

    ''' <summary>
    ''' Each array has four slots (indices 0 to 3), one per cell; Load replaces them so that index 0
    ''' is cell 1 and index 3 is cell 4.
    ''' </summary>
    Dim cap_m0_hex_textbox_array(3) As TextBox
    Dim cap_m0_textbox_array(3) As TextBox
    Dim cap_textbox_array(3) As TextBox

    ''' <summary>
    ''' Four ESR measurement groups (m0 to m3), each shown in hex and decimal, plus the per-cap ESR
    ''' result boxes, all indexed by cell like the capacitance arrays.
    ''' </summary>
    Dim esr_m0_hex_textbox_array(3) As TextBox
    Dim esr_m0_textbox_array(3) As TextBox
    Dim esr_m1_hex_textbox_array(3) As TextBox
    Dim esr_m1_textbox_array(3) As TextBox
    Dim esr_m2_hex_textbox_array(3) As TextBox
    Dim esr_m2_textbox_array(3) As TextBox
    Dim esr_m3_hex_textbox_array(3) As TextBox
    Dim esr_m3_textbox_array(3) As TextBox
    Dim esr_textbox_array(3) As TextBox

    Private DC590B As New FTDIinterface
    ''' <summary>
    ''' Register-definition object; its bus access goes through the delegates given to it in Load,
    ''' so it cannot talk to the part before Load runs.
    ''' </summary>
    Private LTC3351 As New LTC3351_reg_defs

    ' File name and path where "Default" files are stored for each Demo Board hint example: "C:\...\DC2464.ini"
    Public filePath As String = ""

    ''' <summary>
    ''' The textbox arrays are not filled here but in Load, after InitializeComponent has created
    ''' the controls they point to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so designer components are released
        ' only then and not from a finalizer.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Opens the event log, hands the SMBus routines to the register class and loads the stored
    ''' settings, or the defaults when none are stored. The first good poll of Timer1 then runs
    ''' Init_On_PowerUp.
    ''' </summary>
    Private Sub D3351_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The event log is created outside the Try, so a failure here is not passed to
        ' Handle_Exception.
        Event_Log = New Event_Log(EVENT_FILE_NAME, Event_Log_ListBox, Event_Log_Clear_Button, Event_Log_Clear_CheckBox)
        Try
            ' Element order matters: code that indexes these arrays by cell number relies on
            ' position i holding the control for cell i+1.
            cap_m0_hex_textbox_array = {cap_m0_vc1_hex_TextBox, cap_m0_vc2_hex_TextBox, cap_m0_vc3_hex_TextBox, cap_m0_vc4_hex_TextBox}
            cap_m0_textbox_array = {cap_m0_vc1_TextBox, cap_m0_vc2_TextBox, cap_m0_vc3_TextBox, cap_m0_vc4_TextBox}
            cap_textbox_array = {Cap_Cap1_TextBox, Cap_Cap2_TextBox, Cap_Cap3_TextBox, Cap_Cap4_TextBox}
            esr_m0_hex_textbox_array = {esr_m0_vc1_hex_TextBox, esr_m0_vc2_hex_TextBox, esr_m0_vc3_hex_TextBox, esr_m0_vc4_hex_TextBox}
            esr_m0_textbox_array = {esr_m0_vc1_TextBox, esr_m0_vc2_TextBox, esr_m0_vc3_TextBox, esr_m0_vc4_TextBox}
            esr_m1_hex_textbox_array = {esr_m1_vc1_hex_TextBox, esr_m1_vc2_hex_TextBox, esr_m1_vc3_hex_TextBox, esr_m1_vc4_hex_TextBox}
            esr_m1_textbox_array = {esr_m1_vc1_TextBox, esr_m1_vc2_TextBox, esr_m1_vc3_TextBox, esr_m1_vc4_TextBox}
            esr_m2_hex_textbox_array = {esr_m2_vc1_hex_TextBox, esr_m2_vc2_hex_TextBox, esr_m2_vc3_hex_TextBox, esr_m2_vc4_hex_TextBox}
            esr_m2_textbox_array = {esr_m2_vc1_TextBox, esr_m2_vc2_TextBox, esr_m2_vc3_TextBox, esr_m2_vc4_TextBox}
            esr_m3_hex_textbox_array = {esr_m3_vc1_hex_TextBox, esr_m3_vc2_hex_TextBox, esr_m3_vc3_hex_TextBox, esr_m3_vc4_hex_TextBox}
            esr_m3_textbox_array = {esr_m3_vc1_TextBox, esr_m3_vc2_TextBox, esr_m3_vc3_TextBox, esr_m3_vc4_TextBox}
            esr_textbox_array = {Esr_Cap1_TextBox, Esr_Cap2_TextBox, Esr_Cap3_TextBox, Esr_Cap4_TextBox}

            ' A new default port configuration is passed each time; the read and write delegates
            ' bind the register object to this form's SMBus routines.
            LTC3351.LTC3351_init(LTC3351_I2C_Addr, AddressOf ReadSMBusRegister, AddressOf WriteSMBusRegister, New LTC3351_reg_defs.port_configuration_t)

            ' Fixed file name next to the executable; FormClosing writes to this same path.
            filePath = IO.Path.Combine(My.Application.Info.DirectoryPath, "DC2464.ini")
            If IO.File.Exists(filePath) Then
                Dim LoadData As OBDEREN3351PersistentData
                Using stream As New IO.FileStream(filePath, IO.FileMode.Open, IO.FileAccess.Read)
                    ' Any exception here, such as a corrupt file or one whose content is not
                    ' OBDEREN3351PersistentData (the cast fails), jumps to the Catch. InitDone
                    ' then stays False and Timer1 is never started.
                    LoadData = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(stream), OBDEREN3351PersistentData)
                End Using
                Board_Config = LoadData.Board_Config
                ' Stored resistor values are restored before the Cap/ESR levels, in the same order
                ' the defaults branch uses.
                LoadStoredResistorValues(LoadData)
                LoadStoredSelectLevels(LoadData)
                LoadStoredADCSettingLevels(LoadData)
                LoadStoredCapESRSettingLevels(LoadData)
            Else
                ' The Cap/ESR defaults scale with RT, so the resistor defaults come first.
                LoadDefaultResistorValues()
                LoadDefaultSelectLevels()
                LoadDefaultADCSettingLevels()
                LoadDefaultCapESRSettingLevels()
            End If

            ' InitDone is set and the timer started only after all settings are in place, so the
            ' first poll sees loaded or default values.
            InitDone = True
            Timer1.Start()
        Catch ex As Exception
            Handle_Exception(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the settings at filePath, where the next start loads them.
    ''' </summary>
    Private Sub D3351_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Each assignment must have a matching read in the LoadStored routines; a setting
            ' added to only one side is lost or left at its type default on the next start.
            Dim SaveData As New OBDEREN3351PersistentData
            SaveData.Board_Config = Board_Config
            SaveData.RupVPFI = RupVPFI
            SaveData.RloVPFI = RloVPFI
            SaveData.RupVCAP = RupVCAP
            SaveData.RloVCAP = RloVCAP
            SaveData.RupCAP1 = RupCAP1
            SaveData.RloCAP1 = RloCAP1
            SaveData.RupVOUT = RupVOUT
            SaveData.RloVOUT = RloVOUT
            SaveData.RITST = RITST
            SaveData.REXT = REXT
            SaveData.RBal = RBal
            SaveData.RSNSC = RSNSC
            SaveData.RSNSI = RSNSI
            SaveData.RT = RT
            SaveData.RupVPFItrnc = RupVPFItrnc
            SaveData.RloVPFItrnc = RloVPFItrnc
            SaveData.RupVCAPtrnc = RupVCAPtrnc
            SaveData.RloVCAPtrnc = RloVCAPtrnc
            SaveData.RupVOUTtrnc = RupVOUTtrnc
            SaveData.RloVOUTtrnc = RloVOUTtrnc
            SaveData.CAPScaleSmall = CAPScaleSmall
            SaveData.VINUV = VINUV
            SaveData.VINOV = VINOV
            SaveData.VOUTUV = VOUTUV
            SaveData.VOUTOV = VOUTOV
            SaveData.IINOC = IINOC
            SaveData.VCAPFB = VCAPFB
            SaveData.VCAPUV = VCAPUV
            SaveData.VCAPOV = VCAPOV
            SaveData.ICHRGUC = ICHRGUC
            SaveData.VSHUNT = VSHUNT
            SaveData.CAPESRPer = CAPESRPer
            SaveData.ESRHi = ESRHi
            SaveData.CAPLo = CAPLo
            SaveData.CAPUV = CAPUV
            SaveData.CAPOV = CAPOV
            SaveData.GPIUV = GPIUV
            SaveData.GPIOV = GPIOV
            SaveData.DTempCold = DTempCold
            SaveData.DTempHot = DTempHot
            SaveData.ADC_ENABLE_VIN = ADC_ENABLE_VIN
            SaveData.ADC_ENABLE_BACKUP = ADC_ENABLE_BACKUP
            SaveData.ADC_DELAY_VIN = ADC_DELAY_VIN
            SaveData.ADC_DELAY_BACKUP = ADC_DELAY_BACKUP
            SaveData.MIN_VOLTAGE_VCAP = MIN_VOLTAGE_VCAP
            SaveData.MIN_VOLTAGE_VOUT = MIN_VOLTAGE_VOUT
            SaveData.ESR_I_ON_SETTLING = ESR_I_ON_SETTLING
            SaveData.ESR_I_OFF_SETTLING = ESR_I_OFF_SETTLING
            SaveData.ESR_I_OVERRIDE = ESR_I_OVERRIDE
            SaveData.CAP_I_ON_SETTLING = CAP_I_ON_SETTLING
            SaveData.CAP_DELTA_V = CAP_DELTA_V
            ' FileMode.Create overwrites any earlier file, so only the values from this session
            ' remain.
            Using stream As New IO.FileStream(filePath, IO.FileMode.Create)
                Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                formatter.Serialize(stream, SaveData)
            End Using
        Catch ex As Exception
            ' e.Cancel is not touched, so the form still closes when saving fails; the error is
            ' only passed to the handler.
            Handle_Exception(ex)
        End Try
    End Sub

End Class
