''' <summary>
''' Tests of ModbusModule over GlobalModule.CommPort, against the analyser stand-in on a link of
''' their own (AnalyserLink), and against a scripted analyser for the replies the stand-in never
''' gives. They run as run-tests.sh starts them: the serial-line library under LD_PRELOAD, a
''' DISPLAY (the module pumps messages while it waits), socat on PATH. They share the one
''' CommPort, and run on the program's thread (Ui).
''' </summary>
Public Class ModbusTests
    Implements IDisposable, IClassFixture(Of AnalyserLink)

    Private ReadOnly Link As AnalyserLink

    Public Sub New(ByVal Link As AnalyserLink)
        Me.Link = Link
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        XTC601.GlobalModule.CommPort.Close()
    End Sub

    <Fact>
    Public Sub ReadFillsTheCacheFromTheFirstRegisterOn()
        Ui.Run(Sub()
            OpenPort(Link.Port)
            Dim Registers() As Integer = XTC601.ModbusModule.modBUSRegisters

            Assert.True(Read(1, 0, 92))
            Assert.Equal(1, Registers(0))
            Assert.Equal(19, Registers(22))
            Assert.Equal(20105, Registers(84))
            Assert.InRange(Registers(70), 22090, 22100)

            Registers(22) = 0
            Assert.True(Read(1, 22, 1))
            Assert.Equal(19, Registers(22))
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteChangesTheRegisterAndTheCache()
        Ui.Run(Sub()
            OpenPort(Link.Port)
            XTC601.GLOBALS.XTPVariables.Address = 1
            Dim Registers() As Integer = XTC601.ModbusModule.modBUSRegisters
            Try
                Assert.True(XTC601.ModbusModule.WriteRegister(7, 22600D))
                Assert.Equal(22600, Registers(7))

                Registers(7) = 0
                Assert.True(Read(1, 7, 1))
                Assert.Equal(22600, Registers(7))
            Finally
                XTC601.ModbusModule.WriteRegister(64, 5491) ' back to the factory values
            End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub NoReplyFromAnotherAddressGivesFalse()
        Ui.Run(Sub()
            OpenPort(Link.Port)
            XTC601.ModbusModule.modBUSRegisters(22) = -1

            Assert.False(Read(2, 0, 92))
            Assert.Equal(-1, XTC601.ModbusModule.modBUSRegisters(22))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosedPortGivesFalse()
        Ui.Run(Sub()
            XTC601.GlobalModule.CommPort.Close()
            Assert.False(Read(1, 0, 92))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReplyWithBadCrcGivesFalse()
        Ui.Run(Sub()
            ' 01 03 02 00 2A is register 0 = 42; its CRC is 39 9B.
            Assert.True(ReadFromScriptedAnalyser(New Byte() {1, 3, 2, 0, &H2A, &H39, &H9B}))
            Assert.False(ReadFromScriptedAnalyser(New Byte() {1, 3, 2, 0, &H2A, &H39, &H9C}))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExceptionReplyGivesFalse()
        Ui.Run(Sub()
            ' Function 3 with bit 7 set, code 2 (illegal data address), CRC C0 F1.
            Assert.False(ReadFromScriptedAnalyser(New Byte() {1, &H83, 2, &HC0, &HF1}))
               End Sub)
    End Sub

    Private Function Read(ByVal Address As Byte, ByVal Register As Integer, ByVal Count As Integer) As Boolean
        Return XTC601.ModbusModule.ReadHOLDINGREGISTERS(Address, Register, Count, 3, Nothing)
    End Function

    Private Sub OpenPort(ByVal Name As String)
        XTC601.GlobalModule.CommPort.Close()
        XTC601.GlobalModule.CommPort.PortName = Name
        XTC601.GlobalModule.CommPort.Open()
    End Sub

    ''' <summary>
    ''' Plays the analyser on a socat pair of its own: takes the request to read register 0 at
    ''' address 1, checks its bytes, answers Reply and returns what ReadHOLDINGREGISTERS made of it.
    ''' </summary>
    Private Function ReadFromScriptedAnalyser(ByVal Reply() As Byte) As Boolean
        Dim Pair As String = IO.Path.Combine(IO.Path.GetTempPath(), "xtc601-tests-" & Guid.NewGuid().ToString("N"))
        Dim Socat As Process = Process.Start("socat", "pty,raw,echo=0,link=" & Pair & "A pty,raw,echo=0,link=" & Pair & "B")
        Dim Analyser As IO.FileStream = Nothing
        Try
            Dim Clock As Stopwatch = Stopwatch.StartNew()
            Do Until IO.File.Exists(Pair & "A") AndAlso IO.File.Exists(Pair & "B")
                Assert.True(Clock.ElapsedMilliseconds < 5000, "socat made no pty pair")
                Threading.Thread.Sleep(20)
            Loop
            Analyser = New IO.FileStream(Pair & "B", IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)

            Dim Request(7) As Byte
            Dim Answered As Task = Task.Run(
                Sub()
                    Dim Count As Integer = 0
                    Do While Count < Request.Length
                        Dim Got As Integer = Analyser.Read(Request, Count, Request.Length - Count)
                        If Got <= 0 Then Return
                        Count += Got
                    Loop
                    Analyser.Write(Reply, 0, Reply.Length)
                    Analyser.Flush()
                End Sub)

            OpenPort(Pair & "A")
            Dim Result As Boolean = Read(1, 0, 1)
            Answered.Wait(1000)
            Assert.Equal(New Byte() {1, 3, 0, 0, 0, 1, &H84, &HA}, Request)
            Return Result
        Finally
            XTC601.GlobalModule.CommPort.Close()
            Socat.Kill()
            Socat.WaitForExit()
            If Analyser IsNot Nothing Then Analyser.Dispose()
            ' Killed, socat leaves its links behind.
            IO.File.Delete(Pair & "A")
            IO.File.Delete(Pair & "B")
        End Try
    End Function

End Class
