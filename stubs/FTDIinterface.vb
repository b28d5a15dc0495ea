' Stand-in for the DC590B USB-to-SMBus adapter's driver and, behind it, the DC2464A demo board
' (a device). It takes the adapter's command strings and answers from plain register memory:
' nothing of the board is simulated. The memory starts from a text file, one "address command
' value" line in hex, "#" for comments: the file named by the environment variable DC590B_BOARD,
' else DC2464A_board.txt beside this assembly.
Imports System.IO

Public Class FTDIinterface

    ''' <summary>Sixteen-bit registers of the devices on the bus, keyed by 7-bit address * 256 + command code.</summary>
    Public Shared ReadOnly Registers As New Dictionary(Of Integer, UShort)
    ''' <summary>The adapter's GPIO expander (7-bit 0x60); bit 3 is the SMBALERT line.</summary>
    Public Shared Gpio As Byte

    Private Const GPIO_ADDR As Integer = &H60
    Private Const ALERT_RESPONSE_ADDR As Integer = &HC
    Private Const SMBALERT As Byte = &H8

    Public strReadBuffer As String = ""
    Private reply As String = ""

    Shared Sub New()
        Dim path As String = Environment.GetEnvironmentVariable("DC590B_BOARD")
        If String.IsNullOrEmpty(path) Then path = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FTDIinterface).Assembly.Location), "DC2464A_board.txt")
        If File.Exists(path) Then Load(path)
    End Sub

    Public Shared Sub Load(ByVal path As String)
        For Each line As String In File.ReadAllLines(path)
            Dim fields As String() = line.Split("#"c)(0).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If fields.Length = 3 Then
                Registers(Convert.ToInt32(fields(0), 16) * 256 + Convert.ToInt32(fields(1), 16)) = Convert.ToUInt16(fields(2), 16)
            End If
        Next
    End Sub

    ''' <summary>
    ''' s start, S and two hex digits a byte (the first after a start is the address byte), Q a read
    ''' with acknowledge, R the last read, p a stop, M and a letter a mode switch.
    ''' </summary>
    Public Function FTDIsend(ByVal command As String) As String
        Dim address As Integer = -1
        Dim reading As Boolean
        Dim started As Boolean
        Dim answered As Boolean
        Dim written As New List(Of Byte)
        Dim pointer As Integer
        Dim index As Integer
        Dim i As Integer = 0
        While i < command.Length
            Select Case command(i)
                Case "s"c
                    Finish(address, written, pointer)
                    started = True
                    index = 0
                Case "S"c
                    Dim value As Byte = Convert.ToByte(command.Substring(i + 1, 2), 16)
                    i += 2
                    If started Then
                        address = value >> 1
                        reading = (value And 1) = 1
                        started = False
                        answered = Answers(address)
                        If Not answered Then reply &= "N"
                    ElseIf answered Then
                        written.Add(value)
                    End If
                Case "Q"c, "R"c
                    If answered And reading Then reply &= ReadByte(address, pointer, index).ToString("X2")
                    index += 1
                Case "p"c
                    Finish(address, written, pointer)
                    answered = False
                Case "M"c
                    i += 1
            End Select
            i += 1
        End While
        Return "Write Success"
    End Function

    Public Function FTDIreceive(ByVal count As Integer) As String
        If reply.Length = 0 Then
            strReadBuffer = ""
            Return "Nothing to read"
        End If
        strReadBuffer = reply.Substring(0, Math.Min(count, reply.Length))
        reply = reply.Substring(strReadBuffer.Length)
        Return "Read success"
    End Function

    Private Shared Function Answers(ByVal address As Integer) As Boolean
        If address = GPIO_ADDR Then Return True
        If address = ALERT_RESPONSE_ADDR Then Return (Gpio And SMBALERT) <> 0
        For Each key As Integer In Registers.Keys
            If key >> 8 = address Then Return True
        Next
        Return False
    End Function

    ''' <summary>Bytes written since the address: a command code sets the pointer; command, low byte, high byte is a write word.</summary>
    Private Shared Sub Finish(ByVal address As Integer, ByVal written As List(Of Byte), ByRef pointer As Integer)
        If written.Count = 0 Then Return
        If address = GPIO_ADDR Then
            Gpio = written(written.Count - 1)
        Else
            pointer = written(0)
            If written.Count >= 3 Then Registers(address * 256 + pointer) = CUShort(written(1) Or (CInt(written(2)) << 8))
        End If
        written.Clear()
    End Sub

    Private Shared Function ReadByte(ByVal address As Integer, ByVal pointer As Integer, ByVal index As Integer) As Byte
        If address = GPIO_ADDR Then Return Gpio
        If address = ALERT_RESPONSE_ADDR Then
            Gpio = Gpio And Not SMBALERT
            Return CByte(&H9 << 1)
        End If
        Dim value As UShort
        Registers.TryGetValue(address * 256 + pointer, value)
        Return CByte(If(index = 0, value And &HFF, value >> 8))
    End Function

End Class
