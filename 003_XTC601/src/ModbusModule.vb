''' <summary>
''' Modbus RTU over GlobalModule.CommPort: reads holding registers into modBUSRegisters and
''' writes single registers. Frames go out and come back as bytes, never as strings, because code
''' page 1252 under Mono may not give bytes &amp;H80 to &amp;H9F back unchanged.
''' </summary>
Module ModbusModule
#Region "Properties"
    ''' <summary>
    ''' Register cache indexed by register number (0 to 127). A good read fills it from the first
    ''' register read on; a good write stores the value written.
    ''' </summary>
    Public modBUSRegisters(127) As Integer

    ' A reply must be complete within this time, in milliseconds.
    Private Const ReplyTimeout As Integer = 1000
#End Region

#Region "Methods"

#Region "Methods.Public Function ReadHOLDINGREGISTERS(ByVal SlaveAddress As Byte, ByVal RegAddress As Integer, ByVal NumberOfRegisters As Integer, ByVal FunctionCode As Byte, ByVal Data As Object) As Boolean"
    ''' <summary>
    ''' Sends FunctionCode (3, read holding registers) for NumberOfRegisters registers from
    ''' RegAddress to SlaveAddress. True, with the values in modBUSRegisters from RegAddress on,
    ''' only for a whole reply with the right address, function, byte count and CRC; False on a
    ''' time-out, a bad reply, an exception reply or a closed port. Data is not used.
    ''' </summary>
    Public Function ReadHOLDINGREGISTERS(ByVal SlaveAddress As Byte, ByVal RegAddress As Integer, ByVal NumberOfRegisters As Integer, ByVal FunctionCode As Byte, ByVal Data As Object) As Boolean
        Dim Request() As Byte = {SlaveAddress, FunctionCode,
                                 CByte(RegAddress >> 8), CByte(RegAddress And &HFF),
                                 CByte(NumberOfRegisters >> 8), CByte(NumberOfRegisters And &HFF)}
        Dim Reply() As Byte = Transact(Request, 5 + 2 * NumberOfRegisters)

        If Reply Is Nothing OrElse Reply(2) <> 2 * NumberOfRegisters Then Return False

        For i As Integer = 0 To NumberOfRegisters - 1
            modBUSRegisters(RegAddress + i) = Reply(3 + 2 * i) * 256 + Reply(4 + 2 * i)
        Next
        Return True
    End Function
#End Region

#Region "Methods.Public Function WriteRegister(ByVal Register As Integer, ByVal Value As Integer) As Boolean"
    ''' <summary>
    ''' Writes the low 16 bits of Value to one register of XTPVariables.Address (function 6). True
    ''' when the analyser echoes the request; modBUSRegisters(Register) then holds the value, so a
    ''' later change to another bit field of the same register starts from it.
    ''' </summary>
    Public Function WriteRegister(ByVal Register As Integer, ByVal Value As Integer) As Boolean
        Value = Value And &HFFFF
        Dim Request() As Byte = {XTPVariables.Address, 6,
                                 CByte(Register >> 8), CByte(Register And &HFF),
                                 CByte(Value >> 8), CByte(Value And &HFF)}
        Dim Reply() As Byte = Transact(Request, 8)

        If Reply Is Nothing Then Return False
        For i As Integer = 0 To 5
            If Reply(i) <> Request(i) Then Return False
        Next

        modBUSRegisters(Register) = Value
        Return True
    End Function
#End Region

#Region "Methods.Private Function Transact(ByVal Request() As Byte, ByVal ReplyLength As Integer) As Byte()"
    ''' <summary>
    ''' Adds the CRC, drops stale input, sends the request and waits up to ReplyTimeout for
    ''' ReplyLength bytes (5 for an exception reply), pumping messages meanwhile. Returns the reply
    ''' when its address, function and CRC are right, otherwise Nothing.
    ''' </summary>
    Private Function Transact(ByVal Request() As Byte, ByVal ReplyLength As Integer) As Byte()
        If Not CommPort.IsOpen Then Return Nothing

        Dim Frame(Request.Length + 1) As Byte
        Request.CopyTo(Frame, 0)
        Dim Crc As Integer = Crc16(Frame, Request.Length)
        Frame(Request.Length) = CByte(Crc And &HFF)
        Frame(Request.Length + 1) = CByte(Crc >> 8)

        Dim Reply(ReplyLength - 1) As Byte
        Dim Count As Integer = 0
        Try
            CommPort.DiscardInBuffer()
            CommPort.Write(Frame, 0, Frame.Length)

            Dim Clock As Stopwatch = Stopwatch.StartNew()
            Do While Count < ReplyLength
                ' An exception reply (function with bit 7 set) is 5 bytes long.
                If Count >= 2 AndAlso (Reply(1) And &H80) <> 0 Then ReplyLength = 5
                If CommPort.BytesToRead > 0 Then
                    Count += CommPort.Read(Reply, Count, Math.Min(CommPort.BytesToRead, ReplyLength - Count))
                ElseIf Clock.ElapsedMilliseconds > ReplyTimeout Then
                    Return Nothing
                Else
                    Application.DoEvents()
                    Threading.Thread.Sleep(5)
                End If
            Loop
        Catch ex As Exception
            Return Nothing
        End Try

        Dim ReplyCrc As Integer = Crc16(Reply, ReplyLength - 2)
        If Reply(0) <> Request(0) OrElse Reply(1) <> Request(1) OrElse
           Reply(ReplyLength - 2) <> (ReplyCrc And &HFF) OrElse Reply(ReplyLength - 1) <> (ReplyCrc >> 8) Then
            Return Nothing
        End If
        Return Reply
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
