Partial Public Class D3351
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public InitDone As Boolean = False                             ' True when GUI Initialization is complete
    Public Linduino As Boolean = False
    Public Comm_Good As Boolean = False
    Public Comm_Good_Last As Boolean = False
    Public Comm_Good_Check As Boolean = False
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
    ''' Bound 3 gives four slots, indices 0 to 3, one for each of the four capacitors tracked by
    ''' StartCAP1Meas to StartCAP4Meas.
    ''' </summary>
    Dim cap_m0_hex_textbox_array(3) As TextBox
    Dim cap_m0_textbox_array(3) As TextBox
    Dim cap_textbox_array(3) As TextBox

    ''' <summary>
    ''' Sized to four slots like the capacitance arrays, with the decimal and hex arrays paired at
    ''' the same index.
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
    Private LTC3351 As New LTC3351_reg_defs

    ' File name and path where "Default" files are stored for each Demo Board hint example: "C:\...\DC2464.ini"
    Public filePath As String = ""

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' components can be Nothing, so it is checked first. Managed parts are released only when
        ' Disposing is True, not during finalization.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the base Form always frees its own resources.
        MyBase.Dispose(Disposing)
    End Sub

End Class
