''' <summary>
''' A stand-in for the XTC601 gas analyser, which cannot be had here. It answers Modbus RTU
''' functions 3 (read holding registers) and 6 (write single register) on a serial device, for
''' instance one end of a socat pseudo-terminal pair:
'''   socat pty,raw,echo=0,link=/tmp/ttyA pty,raw,echo=0,link=/tmp/ttyB &amp;
'''   mono XTC601Analyser.exe /tmp/ttyB
''' It answers at the address held in register 0 (1 at first) and keeps silent to other addresses
''' and to frames with a bad CRC. Every reply is built from its registers, which hold the
''' encodings frmMAIN.ProcessModBUS decodes; the live ones (70 to 91) are computed at each read.
''' It runs until it is killed, and prints one line per frame it answers.
''' </summary>
Module Analyser
#Region "Properties"
    ' Registers 0 to 91, the block the program reads; anything beyond gets exception 2.
    Private Const RegisterCount As Integer = 92
    Private Registers(RegisterCount - 1) As Integer

    ' The device is opened twice, for reading and for writing, so that a write never meets the
    ' read that is waiting for the next request.
    Private Input As FileStream
    Private Output As FileStream
    ' Its clock is the PC's clock plus this offset, moved by writes to registers 65 to 69.
    Private ClockOffset As TimeSpan = TimeSpan.Zero
    Private Running As Stopwatch = Stopwatch.StartNew()
#End Region

#Region "Methods"

#Region "Methods.Public Function Main(ByVal Args() As String) As Integer"
    ''' <summary>
    ''' Opens the device named by the only argument and serves requests until killed. A frame ends
    ''' at a silence of 20 ms, as in Modbus RTU. The device is a plain file here: Mono's SerialPort
    ''' sets the modem lines on Open, which a pseudo-terminal refuses.
    ''' </summary>
    Public Function Main(ByVal Args() As String) As Integer
        If Args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono XTC601Analyser.exe <serial device path>")
            Return 2
        End If

        SetFactoryValues()
        Input = New FileStream(Args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Output = New FileStream(Args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Console.WriteLine("XTC601 stand-in on " & Args(0) & ", address " & Registers(0))

        Dim Chunk(255) As Byte
        Dim Frame As New List(Of Byte)
        Dim Pending As Task(Of Integer) = Input.ReadAsync(Chunk, 0, Chunk.Length)
        Do
            If Pending.Wait(20) Then
                If Pending.Result = 0 Then Return 1 ' The device has gone.
                Frame.AddRange(Chunk.Take(Pending.Result))
                Pending = Input.ReadAsync(Chunk, 0, Chunk.Length)
            ElseIf Frame.Count > 0 Then
                Answer(Frame.ToArray(), Frame.Count)
                Frame.Clear()
            End If
        Loop
    End Function
#End Region

#Region "Methods.Private Sub Answer(ByVal Frame() As Byte, ByVal Length As Integer)"
    ''' <summary>
    ''' Replies to one request frame, or stays silent when the CRC is bad, the frame is for
    ''' another address or a read or write frame is not 8 bytes long.
    ''' </summary>
    Private Sub Answer(ByVal Frame() As Byte, ByVal Length As Integer)
        If Length < 4 OrElse Crc16(Frame, Length - 2) <> Frame(Length - 2) + 256 * Frame(Length - 1) Then Return
        If Frame(0) <> Registers(0) Then Return

        Dim Reply As New List(Of Byte) From {Frame(0), Frame(1)}
        Dim Register As Integer = 256 * Frame(2) + Frame(3)
        Dim Value As Integer = 256 * Frame(4) + Frame(5)

        Select Case Frame(1)
            Case 3
                If Length <> 8 Then Return
                ' Value is the number of registers asked for.
                If Value < 1 OrElse Value > 125 Then
                    Reply = ExceptionReply(Frame, 3)
                ElseIf Register + Value > RegisterCount Then
                    Reply = ExceptionReply(Frame, 2)
                Else
                    UpdateLive()
                    Reply.Add(CByte(2 * Value))
                    For i As Integer = Register To Register + Value - 1
                        Reply.Add(CByte(Registers(i) >> 8))
                        Reply.Add(CByte(Registers(i) And &HFF))
                    Next
                End If
            Case 6
                If Length <> 8 Then Return
                If Register >= RegisterCount Then
                    Reply = ExceptionReply(Frame, 2)
                ElseIf Not Store(Register, Value) Then
                    Reply = ExceptionReply(Frame, 3)
                Else
                    ' The echo of the request, as Modbus asks.
                    Reply.AddRange({Frame(2), Frame(3), Frame(4), Frame(5)})
                End If
            Case Else
                Reply = ExceptionReply(Frame, 1)
        End Select

        Dim Crc As Integer = Crc16(Reply.ToArray(), Reply.Count)
        Reply.Add(CByte(Crc And &HFF))
        Reply.Add(CByte(Crc >> 8))
        Output.Write(Reply.ToArray(), 0, Reply.Count)
        Output.Flush()
        Console.WriteLine("rx " & BitConverter.ToString(Frame, 0, Length) & "  tx " & BitConverter.ToString(Reply.ToArray()))
    End Sub
#End Region

#Region "Methods.Private Function ExceptionReply(ByVal Frame() As Byte, ByVal Code As Byte) As List(Of Byte)"
    ''' <summary>
    ''' Code 1 is illegal function, 2 illegal data address, 3 illegal data value.
    ''' </summary>
    Private Function ExceptionReply(ByVal Frame() As Byte, ByVal Code As Byte) As List(Of Byte)
        Return New List(Of Byte) From {Frame(0), CByte(Frame(1) Or &H80), Code}
    End Function
#End Region

#Region "Methods.Private Function Store(ByVal Register As Integer, ByVal Value As Integer) As Boolean"
    ''' <summary>
    ''' Stores a written value. A new address (1 to 247) in register 0 holds from the next frame
    ''' on; 5491 in register 64 restores the factory values; 65 to 69 set the hour, minutes, day,
    ''' month and year - 2000 of the clock, which runs on from there. False for a value it refuses.
    ''' </summary>
    Private Function Store(ByVal Register As Integer, ByVal Value As Integer) As Boolean
        Select Case Register
            Case 0
                If Value < 1 OrElse Value > 247 Then Return False
            Case 64
                If Value = 5491 Then
                    SetFactoryValues()
                    Return True
                End If
            Case 65 To 69
                Dim Clock As DateTime = DateTime.Now + ClockOffset
                Try
                    Select Case Register
                        Case 65 : Clock = New DateTime(Clock.Year, Clock.Month, Clock.Day, Value, Clock.Minute, Clock.Second)
                        Case 66 : Clock = New DateTime(Clock.Year, Clock.Month, Clock.Day, Clock.Hour, Value, Clock.Second)
                        Case 67 : Clock = New DateTime(Clock.Year, Clock.Month, Value, Clock.Hour, Clock.Minute, Clock.Second)
                        Case 68 : Clock = New DateTime(Clock.Year, Value, Clock.Day, Clock.Hour, Clock.Minute, Clock.Second)
                        Case 69 : Clock = New DateTime(2000 + Value, Clock.Month, Clock.Day, Clock.Hour, Clock.Minute, Clock.Second)
                    End Select
                Catch ex As ArgumentOutOfRangeException
                    Return False
                End Try
                ClockOffset = Clock - DateTime.Now
        End Select
        Registers(Register) = Value
        Return True
    End Function
#End Region

#Region "Methods.Private Sub SetFactoryValues()"
    ''' <summary>
    ''' RegG is value * 100 + 20000, RegF value * 10 + 20000 and RegK value + 32767, as
    ''' frmMAIN decodes them. Registers not named here are 0.
    ''' </summary>
    Private Sub SetFactoryValues()
        Array.Clear(Registers, 0, RegisterCount)
        Registers(0) = 1                ' Modbus address
        Registers(1) = &H3              ' settings: field cal and pressure compensation on
        Registers(2) = &H805            ' brightness 8 (high byte), contrast 5 (low byte)
        Registers(3) = &H1000           ' units: °C, psia, 1 point cal, external sensor Temperature
        Registers(4) = 2                ' chart interval
        Registers(5) = 14               ' background gas N2
        Registers(6) = RegG(19.5)       ' alarm 1 set point
        Registers(7) = RegG(23.5)       ' alarm 2 set point
        Registers(8) = RegG(0)          ' O2 range zero
        Registers(9) = RegG(25)         ' O2 range span
        For i As Integer = 10 To 14
            Registers(i) = RegG(0)      ' compensation points 20 % to 100 %
        Next
        Registers(15) = 2480            ' N2 Vcomp ADC
        Registers(16) = 2510            ' background Vcomp ADC
        Registers(17) = RegG(0)         ' background zero
        Registers(18) = RegG(100)       ' background span
        Registers(19) = RegG(100)       ' background calibration value
        Registers(20) = RegF(0)         ' external sensor range minimum
        Registers(21) = RegF(100)       ' external sensor range maximum
        Registers(22) = 19              ' gas type O2
        Registers(23) = 40              ' cell temperature set point
        Registers(24) = 50              ' PID
        Registers(25) = 10
        Registers(26) = 5
        Registers(27) = 1 Or (2 << 2)   ' alarm 1 low, alarm 2 high, NAMUR low
        Registers(28) = RegG(20.9)
        Registers(29) = RegG(20.95)     ' field cal reference 1
        Registers(30) = RegG(20.9)      ' field cal actual 1
        Registers(31) = RegG(100)       ' field cal reference 2
        Registers(32) = RegF(1013.2)    ' pressure at calibration
        Registers(33) = RegK(0)         ' atmospheric pressure offset
        Registers(34) = 128             ' bridge and gain pot wipers
        Registers(35) = 64
        Registers(37) = RegG(99.8)      ' field cal actual 2
        Registers(38) = RegG(0)         ' factory cal references 1 to 5; above 100 is Off
        Registers(39) = RegG(20.95)
        Registers(40) = RegG(200)
        Registers(41) = RegG(200)
        Registers(42) = RegG(100)
        Registers(43) = 1210            ' factory cal ADCs 1 to 5
        Registers(44) = 31450
        Registers(47) = 62030
        Registers(48) = 6550            ' mA input 1, 4 and 20 mA points
        Registers(49) = 32760
        Registers(50) = 6560            ' mA input 2
        Registers(51) = 32750
        Registers(52) = 820             ' mA output 1, 4 and 20 mA points
        Registers(53) = 4090
        Registers(54) = 815             ' mA output 2
        Registers(55) = 4085
        Registers(56) = RegG(0)         ' output zero
        Registers(57) = RegG(25)        ' output span
        Registers(58) = (15 << 8) Or 3  ' last calibration 15 March
        Registers(59) = &H100 Or 24     ' of 2024, a field calibration
        Registers(60) = RegK(-2)        ' PCB temperature offset
        Registers(63) = 12345           ' hours of operation
        Registers(74) = 1013            ' atmospheric pressure
        Registers(83) = 2500            ' Vcomp
        Registers(84) = RegG(1.05)      ' firmware 1.05
    End Sub
#End Region

#Region "Methods.Private Sub UpdateLive()"
    ''' <summary>
    ''' The live registers: gas value near 20.95 % moving on a slow sine, temperatures, mA inputs,
    ''' the clock and the ADCs behind them. Status (77) is left as stored: all clear.
    ''' </summary>
    Private Sub UpdateLive()
        Dim Wave As Double = Math.Sin(2 * Math.PI * Running.Elapsed.TotalSeconds / 60)
        Dim Oxygen As Double = 20.95 + 0.05 * Wave
        Dim Clock As DateTime = DateTime.Now + ClockOffset

        Registers(70) = RegG(Oxygen)                  ' gas value
        Registers(71) = RegG(Oxygen)                  ' gas value with HSR
        Registers(72) = RegF(40 + 0.1 * Wave)         ' cell temperature
        Registers(73) = RegK(30)                      ' PCB temperature
        Registers(75) = RegF(50 + Wave)               ' mA input 1, % of range
        Registers(76) = RegF(25.3 + 0.5 * Wave)       ' mA input 2, external sensor
        Registers(78) = (Clock.Hour << 8) Or Clock.Minute
        Registers(79) = (Clock.Second << 8) Or Clock.Day
        Registers(80) = (Clock.Month << 8) Or (Clock.Year - 2000)
        ' Raw ADCs: O2, mA input 1, mA input 2, cell temperature, pressure, PCB temperature.
        Registers(85) = CInt(Oxygen * 1500)
        Registers(86) = 6550 + CInt(262 * (50 + Wave))
        Registers(87) = 6560 + CInt(262 * (25.3 + 0.5 * Wave))
        Registers(88) = 24000 + CInt(100 * Wave)
        Registers(89) = 16208
        Registers(90) = 21000
        Registers(91) = RegG(Oxygen + 0.02)           ' gas value without field calibration
    End Sub
#End Region

#Region "Methods.Private Function RegG(ByVal Value As Double) As Integer"
    Private Function RegG(ByVal Value As Double) As Integer
        Return CInt(Math.Round(Value * 100)) + 20000
    End Function
#End Region

#Region "Methods.Private Function RegF(ByVal Value As Double) As Integer"
    Private Function RegF(ByVal Value As Double) As Integer
        Return CInt(Math.Round(Value * 10)) + 20000
    End Function
#End Region

#Region "Methods.Private Function RegK(ByVal Value As Integer) As Integer"
    Private Function RegK(ByVal Value As Integer) As Integer
        Return Value + 32767
    End Function
#End Region

#Region "Methods.Private Function Crc16(ByVal Bytes() As Byte, ByVal Length As Integer) As Integer"
    ''' <summary>
    ''' Modbus CRC-16 (polynomial &amp;HA001, start &amp;HFFFF) of the first Length bytes; it goes on
    ''' the wire low byte first.
    ''' </summary>
    Private Function Crc16(ByVal Bytes() As Byte, ByVal Length As Integer) As Integer
        Dim Crc As Integer = &HFFFF
        For i As Integer = 0 To Length - 1
            Crc = Crc Xor Bytes(i)
            For Bit As Integer = 1 To 8
                If (Crc And 1) <> 0 Then
                    Crc = (Crc >> 1) Xor &HA001
                Else
                    Crc = Crc >> 1
                End If
            Next
        Next
        Return Crc
    End Function
#End Region

#End Region

End Module
