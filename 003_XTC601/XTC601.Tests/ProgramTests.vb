''' <summary>
''' One test for each thing the program does, run through its own forms on the thread where
''' GLOBALS.Main runs (Ui), against the analyser stand-in on a link of the tests' own. Each test
''' connects as a user would and leaves through the program's ConnectMe, which stops polling and
''' logging and shows the connection console again.
''' </summary>
Public Class ProgramTests
    Implements IClassFixture(Of AnalyserLink), IDisposable

    ''' <summary>
    ''' Comes from the xunit class fixture, so every test in the class shares one socat link and one
    ''' analyser process, which starts at address 1.
    ''' </summary>
    Private ReadOnly Link As AnalyserLink

    Public Sub New(ByVal Link As AnalyserLink)
        Me.Link = Link
    End Sub

    ''' <summary>
    ''' The program's forms are default instances shared by every test, so each test has to leave
    ''' them where the next one expects to start. If the main window is still up, ConnectMe(False)
    ''' stops polling and logging and brings the connection console back, which is the state
    ''' StartShowsTheConnectionConsoleWithThePorts checks. The call runs through Ui.Run because the
    ''' forms live on that thread.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() If Forms.frmMAIN.Visible Then Forms.frmMAIN.ConnectMe(False))
    End Sub

    ''' <summary>
    ''' Returns the same My.Forms instances the program itself uses, so a control set here is the
    ''' one the program's own handlers read.
    ''' </summary>
    Private Shared ReadOnly Property Forms As XTC601.My.MyProject.MyForms
        Get
            Return XTC601.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' With no argument the fixture's port is used, since If(Port, Link.Port) falls back on
    ''' Nothing. Address 1 matches the analyser process in its factory state. After that the click
    ''' goes through frmCONNECT's own handler, as a user's would.
    ''' </summary>
    Private Sub Connect(Optional ByVal Port As String = Nothing)
        Forms.frmCONNECT.comboPORT.Text = If(Port, Link.Port)
        Forms.frmCONNECT.adjADDRESS.Value = 1
        Forms.frmCONNECT.btnCONNECT.PerformClick()
    End Sub

    ''' <summary>
    ''' Calls a control's protected event raiser, as the user's click or drag would.
    ''' </summary>
    Private Shared Sub Raise(ByVal Target As Control, ByVal Name As String, ByVal e As EventArgs)
        ' The overload is picked by the exact runtime type of e. MouseEventArgs selects
        ' OnMouseDown(MouseEventArgs) and the like, while EventArgs.Empty selects
        ' OnClick(EventArgs). This reaches protected raisers on hidden controls, labels and
        ' picture boxes, which PerformClick cannot.
        Target.GetType().GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(Target, {e})
    End Sub

    ''' <summary>
    ''' Clicks a button that the form keeps Protected.
    ''' </summary>
    Private Shared Sub ClickButton(ByVal Owner As Form, ByVal Name As String)
        ' Find searches nested containers too. If no control has that name, the (0) index throws,
        ' so a renamed button fails the test at once.
        CType(Owner.Controls.Find(Name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Sets a register of the stand-in with polling held, then polls, as Apply does.
    ''' </summary>
    Private Shared Sub SetRegisterAndPoll(ByVal Register As Integer, ByVal Value As Integer)
        ' With the timer stopped, no timer poll can run on the shared CommPort while the write is
        ' in flight.
        Forms.frmMAIN.tmrGETDATA.Enabled = False
        Assert.True(XTC601.ModbusModule.WriteRegister(Register, Value))
        ' This runs one poll right away, so the form shows the new register value without waiting
        ' for the timer.
        Forms.frmMAIN.TimerGetDataProcess()
    End Sub

    <Fact>
    Public Sub StartShowsTheConnectionConsoleWithThePorts()
        Ui.Run(Sub()
                   Assert.True(Forms.frmCONNECT.Visible)
                   ' The console lists one entry for each serial port name the system reports.
                   Assert.Equal(IO.Ports.SerialPort.GetPortNames().Length, Forms.frmCONNECT.comboPORT.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectOpensThePortAndTheFirstPollFillsTheMainWindow()
        Ui.Run(Sub()
                   ' A port that does not exist makes the open fail. The program should show one
                   ' "Connection error" box and stay on the console.
                   Connect("/dev/ttyUSB-none")
                   Assert.Equal({"Connection error"}, Ui.Titles)
                   Assert.True(Forms.frmCONNECT.Visible)
                   Assert.False(Forms.frmMAIN.Visible)

                   ' After a good connect the console hides and the main window opens. lblGAS is
                   ' already filled, so the first poll happens inside the connect itself.
                   Connect()
                   Assert.False(Forms.frmCONNECT.Visible)
                   Assert.True(Forms.frmMAIN.Visible)
                   Assert.Equal("O2", Forms.frmMAIN.lblGAS.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LiveReadingsRefreshEveryPollAndTheCommsLampBlinks()
        Ui.Run(Sub()
                   Connect()
                   ' NumberOfReadings counts polls. Waiting 2.5 s should let the timer add at
                   ' least one more.
                   Dim Readings As Long = Forms.frmMAIN.NumberOfReadings
                   Ui.Wait(2.5)
                   With Forms.frmMAIN
                       Assert.True(.NumberOfReadings > Readings)
                       ' This pattern allows 20.0 to 21.9 with one decimal place, the range the
                       ' analyser's oxygen reading falls in.
                       Assert.Matches("^2[01]\.\d$", .lblOXYGEN.Text)
                       Assert.Equal("N2", .lblBACKGAS.Text)
                       Assert.Matches("^\d\d\.\d$", .lblCELLTEMP.Text)
                       Assert.Equal("°C", .lblCELL_T_UNITS.Text)
                       Assert.Equal("30", .lblPCBTEMP.Text)
                       Assert.Equal("Off", .lblCOMPINPUT.Text)
                       Assert.Equal("°C (temperature)", .lblEXTSENSORUNIT.Text)
                       Assert.Matches("^2\d\.\d$", .lblEXTSENVALUE.Text)

                       ' This is a direct poll. The comms lamp is lit straight after it and is
                       ' expected to be off again half a second later.
                       .TimerGetDataProcess()
                       Assert.True(.LED_COMMS_ON.Visible)
                       Ui.Wait(0.5)
                       Assert.False(.LED_COMMS_ON.Visible)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub CommsLossBlanksTheReadingsAndPausesUntilAGoodPoll()
        Ui.Run(Sub()
                   Connect()
                   ' With the analyser process killed, the next poll gets no reply at all.
                   Link.StopAnalyser()
                   ' The analyser is restarted in Finally, so the shared fixture is usable by
                   ' later tests even if the poll throws.
                   Try
                       Forms.frmMAIN.TimerGetDataProcess()
                   Finally
                       Link.StartAnalyser()
                   End Try
                   With Forms.frmMAIN
                       Assert.Equal({"Communications error"}, Ui.Titles)
                       Assert.Equal("-.-", .lblOXYGEN.Text)
                       Assert.Equal("-.-", .lblCELLTEMP.Text)
                       Assert.False(.tmrSECOND.Enabled)

                       ' The test waits a second, then runs a poll that should succeed. That poll
                       ' re-enables tmrSECOND and replaces the "-.-" placeholders.
                       Ui.Wait(1)
                       .TimerGetDataProcess()
                       Assert.True(.tmrSECOND.Enabled)
                       Assert.NotEqual("-.-", .lblOXYGEN.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusLampsFollowTheStatusRegister()
        Ui.Run(Sub()
                   Connect()
                   With Forms.frmMAIN
                       Try
                           ' Cell temperature sensor error, external sensor input out of range and
                           ' sensor error.
                           SetRegisterAndPoll(77, &H80 Or &H20 Or &H200)
                           ' Worked value: &H80 Or &H20 Or &H200 is &H2A0, or 672. The wait gives
                           ' the display timers time to redraw the lamps.
                           Ui.Wait(0.6)
                           Assert.Equal("err", .lblCELLTEMP.Text)
                           Assert.Equal("Err", .lblEXTSENVALUE.Text)
                           Assert.True(.LED_ERRORS_ON.Visible)
                           Raise(.lblERRLINK, "OnClick", EventArgs.Empty)
                           Assert.True(Forms.frmERRORS.Visible)
                           Assert.Equal("Ext. sensor signal error" & vbCrLf & vbCrLf & "Cell temp. sensor error" & vbCrLf & vbCrLf & "Sensor error" & vbCrLf & vbCrLf, Forms.frmERRORS.txtERRRORS.Text)

                           ' Only the compensation input out of range: the lamp flashes.
                           SetRegisterAndPoll(77, &H10)
                           ' Six samples taken 0.25 s apart span 1.5 s. If both True and False
                           ' appear (Count = 2), the lamp toggled within that span rather than
                           ' staying steady.
                           Dim Seen As New HashSet(Of Boolean)
                           For i = 1 To 6
                               Ui.Wait(0.25)
                               Seen.Add(.LED_ERRORS_ON.Visible)
                           Next
                           Assert.Equal(2, Seen.Count)

                           ' Cell not stable: the heater flashes.
                           SetRegisterAndPoll(77, &H40)
                           Seen.Clear()
                           For i = 1 To 6
                               Ui.Wait(0.25)
                               Seen.Add(.picHEATER.Visible)
                           Next
                           Assert.Equal(2, Seen.Count)

                           ' Alarm 1 off, alarm 2 low.
                           SetRegisterAndPoll(27, 4)
                           ' Register 27 holds 4 here. 4 And 12 is 4, which sits wholly in the
                           ' alarm 2 bits that the parameters test masks with 12, so alarm 1 reads
                           ' Off.
                           Ui.Wait(0.6)
                           Assert.Equal("Off", .lblAL1.Text)
                           Assert.Equal("Low", .lblAL2.Text)
                           Assert.False(.LED_LOALARM_ON.Visible)
                       Finally
                           ' Writing 5491 to register 64 restores the factory values that later
                           ' tests assert, such as the 19.5 low alarm. It sits in Finally so a
                           ' failed assertion cannot leave the analyser altered.
                           SetRegisterAndPoll(64, 5491)
                       End Try
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub StripChartPlotsLimitsModesAndOptions()
        Ui.Run(Sub()
                   Connect()
                   With Forms.frmMAIN
                       Dim Points As Integer = .Chart.IndexCount
                       ' ChartInterval is waited out in seconds, plus 1.5 s of margin, so at least
                       ' one new point is plotted.
                       Ui.Wait(XTC601.GLOBALS.ChartInterval + 1.5)
                       Assert.True(.Chart.IndexCount > Points)
                       ' Channel 1 carries the cell temperature. The upper control limit follows
                       ' Alarm2Sp and the lower one follows Alarm1Sp.
                       Assert.Equal(XTC601.GLOBALS.XTPVariables.CellTemp, .Chart.GetChannelData(1, .Chart.IndexCount - 1), 3)
                       Assert.Equal("O2", .Chart.GetChannelTitle(0))
                       Assert.Equal(XTC601.GLOBALS.XTPVariables.Alarm2Sp, .Chart.GetChannelControlLimitUpperValue(0), 3)
                       Assert.Equal(XTC601.GLOBALS.XTPVariables.Alarm1Sp, .Chart.GetChannelControlLimitLowerValue(0), 3)

                       ' Each mode button is paired with the chart mode it should select.
                       For Each Mode In {(.btnSCROLLX, iStripChartXControl.TxiStripChartMode.modeScrollX),
                                         (.btnSCROLLY, iStripChartXControl.TxiStripChartMode.modeScrollY),
                                         (.btnSIZEX, iStripChartXControl.TxiStripChartMode.modeSizeX),
                                         (.btnSIZEY, iStripChartXControl.TxiStripChartMode.modeSizeY),
                                         (.btnZOOM, iStripChartXControl.TxiStripChartMode.modeZoomBox),
                                         (.btnPLOT, iStripChartXControl.TxiStripChartMode.modePlot)}
                           Mode.Item1.PerformClick()
                           Assert.Equal(Mode.Item2, .Chart.ToolBarMode)
                           Assert.Equal(Color.White, Mode.Item1.ForeColor)
                           ' After each click exactly one of the six mode buttons is white. This
                           ' checks that the highlight moves and is not added alongside the old
                           ' one.
                           Assert.Equal(1, {.btnPLOT, .btnSCROLLX, .btnSCROLLY, .btnSIZEX, .btnSIZEY, .btnZOOM}.Count(Function(b) b.ForeColor = Color.White))
                       Next
                       ' Plot all (Button1, which the designer keeps hidden).
                       .btnZOOM.PerformClick()
                       ' btnZOOM is chosen first so the check can only pass if Button1 really
                       ' switched the chart back to plot mode.
                       Raise(.Button1, "OnClick", EventArgs.Empty)
                       Assert.Equal(iStripChartXControl.TxiStripChartMode.modePlot, .Chart.ToolBarMode)
                       Assert.Equal(Color.White, .btnPLOT.ForeColor)

                       ' A right click on the chart opens its menu; Options opens the chart options.
                       Raise(.Chart.Controls(0), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 30, 40, 0))
                       ' The right-button press raised on the hosted inner control travels through
                       ' the wrapper's OnMouseDown to frmMAIN's handler, which opens the popup.
                       Assert.True(.popupMenuCHART.Visible)
                       .OptionsToolStripMenuItem.PerformClick()
                       .popupMenuCHART.Close()
                       Assert.True(Forms.frmCHARTOPTIONS.Visible)
                       Assert.Equal("Show O2", Forms.frmCHARTOPTIONS.chkOXYGEN_NOHSR.Text)
                       ' Clearing the option hides chart channel 1 at once. It is ticked again so
                       ' the shared chart leaves the test as it came in.
                       Forms.frmCHARTOPTIONS.chkCELLTEMP.Checked = False
                       Assert.False(.Chart.GetChannelVisible(1))
                       Forms.frmCHARTOPTIONS.chkCELLTEMP.Checked = True
                       Forms.frmCHARTOPTIONS.btnCLOSE.PerformClick()
                       .btnOPTIONS.PerformClick()
                       Assert.True(Forms.frmCHARTOPTIONS.Visible)
                       Forms.frmCHARTOPTIONS.btnCLOSE.PerformClick()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub LoggingWritesAHeaderAndARowEachIntervalUntilStopped()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnLOGGING.PerformClick()
                   With Forms.frmLOGGING
                       ClickButton(Forms.frmLOGGING, "btnAUTOGENERATE")
                       Dim LogFile As String = XTC601.GLOBALS.XTPLogging.LogFileName
                       ' The generated name is a date-and-time stamp inside the "Log files"
                       ' folder, in the Windows-style path the program builds.
                       Assert.Matches("\\Log files\\\d\d-\d\d-\d\d \d\d\.\d\d\.\d\d\.log$", LogFile)

                       ' Choosing a file and cancelling keeps the generated name.
                       ClickButton(Forms.frmLOGGING, "Button2")
                       ' The first trailing reply, "Cancel", dismisses the file chooser, so the
                       ' generated name must survive.
                       Assert.Equal(LogFile, XTC601.GLOBALS.XTPLogging.LogFileName)

                       ' A delayed start less than a minute ahead is refused.
                       .radioSTARTDELAY.Checked = True
                       ' Thirty seconds ahead is under the one-minute minimum. The start is
                       ' refused with an "Auto start error" box, which the "OK" reply closes.
                       .dtPICK_START.Value = Now.AddSeconds(30)
                       .btnSTART.PerformClick()
                       Assert.Equal({"Auto start error"}, Ui.Titles)
                       .radioSTART.Checked = True

                       ' With a 5-second interval, the 6.5 s wait that follows allows one row
                       ' after the header. That is why the column header is expected as the
                       ' second-to-last line.
                       .comboINTERVAL.SelectedItem = "5 seconds"
                       .btnSTART.PerformClick()
                       Assert.Equal("LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                       Ui.Wait(6.5)
                       Dim Lines() As String = IO.File.ReadAllLines(LogFile)
                       Assert.Equal("XTC log file", Lines(0))
                       Assert.StartsWith("Date" & vbTab & "Time" & vbTab & "Gas value", Lines(Lines.Length - 2))
                       ' Each row has 17 tab-separated fields, and field 3 holds the gas name.
                       Assert.Equal(17, Lines(Lines.Length - 1).Split(CChar(vbTab)).Length)
                       Assert.Equal("O2", Lines(Lines.Length - 1).Split(CChar(vbTab))(3))

                       ' View log starts the viewer (the notepad stand-in, xmessage) without the
                       ' program's "Logfile viewer" error.
                       Dim Clicked As Date = Now.AddSeconds(-1)
                       ' Only the earlier "Auto start error" title may remain afterwards. A
                       ' "Logfile viewer" box would add a second title.
                       .btnVIEWLOG.PerformClick()
                       Ui.Wait(1)
                       Assert.Equal({"Auto start error"}, Ui.Titles)
                       ' Clicked is set a second early so the launch time still compares as later
                       ' when clocks round. The matching viewers are killed so they do not pile up
                       ' across runs.
                       Dim Viewers = Process.GetProcesses().Where(Function(p) p.ProcessName.EndsWith("xmessage") AndAlso p.StartTime > Clicked).ToArray()
                       Assert.NotEmpty(Viewers)
                       For Each Viewer In Viewers
                           Viewer.Kill()
                       Next

                       ' The stop confirmation is answered "No", the last reply of this run, so
                       ' logging carries on.
                       .btnSTOP.PerformClick()
                       Assert.Equal("LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                   End With
               End Sub, "Cancel", "OK", "No")
        ' Ui.Titles covers only this run, so the single "Logging" title is the stop prompt,
        ' answered "Yes" this time.
        Ui.Run(Sub()
                   Forms.frmLOGGING.btnSTOP.PerformClick()
                   Assert.Equal({"Logging"}, Ui.Titles)
                   Assert.Equal("NOT LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                   Assert.False(XTC601.GLOBALS.XTPLogging.LoggingStarted)
               End Sub, "Yes")
    End Sub

    <Fact>
    Public Sub DelayedLoggingWaitsForItsStartTime()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnLOGGING.PerformClick()
                   With Forms.frmLOGGING
                       ClickButton(Forms.frmLOGGING, "btnAUTOGENERATE")
                       .radioSTARTDELAY.Checked = True
                       ' Two minutes ahead passes the one-minute rule, so no message box appears.
                       .dtPICK_START.Value = Now.AddMinutes(2)
                       .btnSTART.PerformClick()
                       ' Logging is only scheduled. After 1.5 s it has not started and the log
                       ' file has not been created.
                       Assert.Empty(Ui.Titles)
                       Assert.StartsWith("LOGGING DUE TO START ON:", Forms.frmMAIN.txtLOGGING_INFO.Text)
                       Ui.Wait(1.5)
                       Assert.False(XTC601.GLOBALS.XTPLogging.LoggingStarted)
                       Assert.False(IO.File.Exists(XTC601.GLOBALS.XTPLogging.LogFileName))
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ParametersReadBackAndApplyWritesEachChangedValue()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnSETUP.PerformClick()
                   Try
                       With Forms.frmPARAMETERS
                           Assert.Equal("O2", .lblGASNOW.Text)
                           Assert.Equal("19.5", .txtLOALARM.Text)
                           Assert.Equal("psia", .lblPRESSUREUNIT.Text)

                           ' Alarm 2's set point, NAMUR and alarm 1's type: NAMUR and the alarm
                           ' types share a register, and alarm 2's type and NAMUR stay.
                           Dim Alarm2Type As Integer = XTC601.ModbusModule.modBUSRegisters(27) And 12
                           ' The edited field turns red and enables Apply. After the writes
                           ' finish, every changed field is black again.
                           .txtHIALSP.Text = "24.5"
                           .comboNAMUR.SelectedItem = "HIGH"
                           .comboALARM1.SelectedIndex = 0
                           Assert.Equal(Color.Red, .txtHIALSP.ForeColor)
                           Assert.True(.btnAPPLY.Enabled)
                           .btnAPPLY.PerformClick()
                           Ui.Wait(2.5)
                           Assert.Equal(Color.Black, .txtHIALSP.ForeColor)
                           Assert.Equal(Color.Black, .comboALARM1.ForeColor)
                           Forms.frmMAIN.TimerGetDataProcess()
                           Assert.Equal("24.5", .txtHIALARM.Text)
                           Assert.Equal("OFF", .txtALARM1.Text)
                           ' The program rewrites the whole shared register 27. Masking with 12
                           ' before and after proves alarm 2's bits came through unchanged.
                           Assert.Equal(Alarm2Type, XTC601.ModbusModule.modBUSRegisters(27) And 12)
                           Assert.Equal("HIGH", .lblNAMUR.Text)

                           ' Text that is not a number; polling goes on after the message.
                           .txtLOALSP.Text = "abc"
                           ' Text that is not a number stops Apply with a "Write error" box. The
                           ' reading count is then checked to confirm the timer polls again
                           ' afterwards.
                           .btnAPPLY.PerformClick()
                           Ui.Wait(2.5)
                           Assert.Equal({"Write error"}, Ui.Titles)
                           .txtLOALSP.Text = "19.5"
                           Dim Readings As Long = Forms.frmMAIN.NumberOfReadings
                           Ui.Wait(2.5)
                           Assert.True(Forms.frmMAIN.NumberOfReadings > Readings)

                           ' An hour edited by hand, then the PC's date and time.
                           .adjHOURS.Value = (Now.Hour + 1) Mod 24
                           ' Button2 takes the PC's clock and overrides the hour entered by hand.
                           ' The +1 Mod 24 keeps that hour inside 0 to 23, so 23 wraps to 0.
                           .Button2.PerformClick()
                           .btnAPPLY.PerformClick()
                           Ui.Wait(2.5)
                           Forms.frmMAIN.TimerGetDataProcess()
                           ' The instrument's date reads back as day/month/year less 2000, with no
                           ' zero padding.
                           Assert.Equal(Now.Day & "/" & Now.Month & "/" & (Now.Year - 2000), XTC601.GLOBALS.XTPVariables.InstrumentDate)
                           Assert.Equal(CStr(Now.Hour), .lblHOUR.Text)

                           .Button3.PerformClick()
                           Assert.True(Forms.frmREADONLYPARAMS.Visible)
                           .btnCLOSE.PerformClick()
                           ' Close hides the parameters window but leaves the read-only window
                           ' open.
                           Assert.False(.Visible)
                       End With
                   Finally
                       SetRegisterAndPoll(64, 5491)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AnAddressChangeWritesRegisterZeroAndReturnsToTheConsole()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnSETUP.PerformClick()
                   ' A new address makes Apply write register 0. The program then asks, reports
                   ' the change and returns to the console, as the two titles show.
                   Forms.frmPARAMETERS.adjID.Value = 2
                   Forms.frmPARAMETERS.btnAPPLY.PerformClick()
                   Ui.Wait(2.5)
                   Assert.Equal({"Address change", "Address changed"}, Ui.Titles)
                   Assert.True(Forms.frmCONNECT.Visible)
                   Assert.False(Forms.frmMAIN.tmrGETDATA.Enabled)
                   ' The analyser now answers only at address 2. Setting Address to 2 points
                   ' WriteRegister there, and the factory reset puts it back to address 1 for the
                   ' tests that follow.
                   Assert.True(XTC601.ModbusModule.ReadHOLDINGREGISTERS(2, 0, 1, 3, Nothing))
                   XTC601.GLOBALS.XTPVariables.Address = 2
                   Assert.True(XTC601.ModbusModule.WriteRegister(64, 5491))
               End Sub, "Yes", "OK")
    End Sub

    <Fact>
    Public Sub FactoryDefaultsNeedThePasswordAndConfirmation()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnSETUP.PerformClick()
                   Forms.frmPARAMETERS.btnSETDEFAULTS.PerformClick()
                   Assert.Equal({"Password"}, Ui.Titles)
                   ' With the wrong password the reset stays un-armed and nothing is written.
                   Assert.False(Forms.frmPARAMETERS.SetDefaultsPending)
               End Sub, "=wrong", "OK", "Cancel")
        Ui.Run(Sub()
                   ' Register 7 is moved off its factory value first, so the defaults have
                   ' something to undo before Alarm2Sp is checked.
                   SetRegisterAndPoll(7, 24000)
                   Forms.frmPARAMETERS.btnSETDEFAULTS.PerformClick()
                   Ui.Wait(2.5)
                   Assert.Equal({"Defaults", "Defaults"}, Ui.Titles)
                   Assert.Equal("Factory defaults have been set", Ui.Texts(1))
                   Forms.frmMAIN.TimerGetDataProcess()
                   ' The second of the two "Defaults" boxes carries the confirmation text checked
                   ' just above.
                   Assert.Equal(23.5, XTC601.GLOBALS.XTPVariables.Alarm2Sp, 3)
                   Forms.frmPARAMETERS.btnCLOSE.PerformClick()
               End Sub, "=xtc601", "OK", "OK")
    End Sub

    <Fact>
    Public Sub CalibrationWindowShowsTheFieldCalibrationEachPoll()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnSETUP.PerformClick()
                   Forms.frmPARAMETERS.btnCALIBRATION.PerformClick()
                   Assert.True(Forms.frmCALIBRATION.Visible)
                   Forms.frmMAIN.TimerGetDataProcess()
                   With XTC601.GLOBALS.XTPVariables
                       Assert.Equal(CStr(.O2FieldCalRef1), Forms.frmCALIBRATION.lblREF1.Text)
                       Assert.Equal(CStr(.O2FieldCalActual2), Forms.frmCALIBRATION.lblACT2.Text)
                       Assert.Equal(CStr(.O2pcnt_NO_Hsr), Forms.frmCALIBRATION.lblLIVEO2.Text)
                   End With
                   Forms.frmCALIBRATION.btnCLOSE.PerformClick()
                   Forms.frmPARAMETERS.btnCLOSE.PerformClick()
               End Sub, "=xtc601")
    End Sub

    <Fact>
    Public Sub ReadOnlyParametersRefreshCopyAndShowTheRegisters()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnSETUP.PerformClick()
                   Forms.frmPARAMETERS.Button3.PerformClick()
                   Forms.frmPARAMETERS.btnCLOSE.PerformClick()
                   With Forms.frmREADONLYPARAMS
                       Forms.frmMAIN.TimerGetDataProcess()
                       Assert.Equal("1.05", .lblFIRMWARE.Text)
                       Assert.Equal("Off", .lblCAL02REF3.Text)
                       Assert.Equal("Field", .lblLASTCALMETHOD.Text)
                       Assert.Equal("O2 range zero", .lblGASZERO.Text)
                       ' The bridge pot wiper value stands beside its own caption.
                       Assert.InRange(.Label23.Top - .lblBRIDGEPOTWIPERVAL.Top, -5, 5)

                       ' The clipboard is cleared first so the image found afterwards can only
                       ' have come from the Copy button.
                       Clipboard.Clear()
                       ClickButton(Forms.frmREADONLYPARAMS, "btnCOPY")
                       ' The register dump lists "index: value" pairs split by tabs. Register 0
                       ' holds the address, 1.
                       Assert.True(Clipboard.ContainsImage())

                       ClickButton(Forms.frmREADONLYPARAMS, "btnMODBUS")
                       Assert.Equal({"modBUS registers"}, Ui.Titles)
                       Assert.StartsWith("0: 1" & vbTab & "1: ", Ui.Texts(0))
                       .btnCLOSE.PerformClick()
                   End With
               End Sub, "=xtc601")
    End Sub

    <Fact>
    Public Sub ConnectButtonAsksThenStopsAndShowsTheConsole()
        Ui.Run(Sub()
                   Connect()
                   ' The first prompt is answered "Cancel", so polling and the main window stay.
                   ' The second is answered "OK" and goes through to ConnectMe.
                   Forms.frmMAIN.btnCONNECT.PerformClick()
                   Assert.True(Forms.frmMAIN.Visible)
                   Assert.True(Forms.frmMAIN.tmrGETDATA.Enabled)
                   Forms.frmMAIN.btnCONNECT.PerformClick()
                   Assert.Equal({"Connection console", "Connection console"}, Ui.Titles)
                   Assert.False(Forms.frmMAIN.Visible)
                   Assert.False(Forms.frmMAIN.tmrGETDATA.Enabled)
                   Assert.True(Forms.frmCONNECT.Visible)
               End Sub, "Cancel", "OK")
    End Sub

    <Fact>
    Public Sub AboutNamesTheSoftwareAndItsNumber()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnABOUT.PerformClick()
                   Assert.Equal({"About"}, Ui.Titles)
                   Assert.Contains("XTC 601 Application Software", Ui.Texts(0))
                   Assert.Contains("36247", Ui.Texts(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub QuitAndTheCloseBoxAskFirst()
        Ui.Run(Sub()
                   Connect()
                   Forms.frmMAIN.btnQUIT.PerformClick()
                   ' Both the Quit button and the form's close box ask first. Both are answered
                   ' "No", so the window stays visible.
                   Forms.frmMAIN.Close()
                   Assert.Equal({"Quit", "Quit"}, Ui.Titles)
                   Assert.True(Forms.frmMAIN.Visible)
               End Sub, "No", "No")
    End Sub

    <Fact>
    Public Sub HelpButtonsNameTheHelpFileBesideTheProgram()
        Ui.Run(Sub()
                   Connect()
                   ' The help path is built with a backslash after StartupPath. Pressing the help
                   ' buttons must not raise any message box.
                   Assert.Equal(Application.StartupPath & "\XTC601.chm", Forms.frmCONNECT.HelpProvider1.HelpNamespace)
                   Forms.frmMAIN.btnHELP.PerformClick()
                   Forms.frmMAIN.btnSETUP.PerformClick()
                   Forms.frmPARAMETERS.Button1.PerformClick()
                   Forms.frmPARAMETERS.btnCLOSE.PerformClick()
                   Assert.Empty(Ui.Titles)
               End Sub)
    End Sub

    <Fact>
    Public Sub DraggingTheHeaderPictureMovesTheWindow()
        Ui.Run(Sub()
                   Connect()
                   With Forms.frmMAIN
                       Dim Start As Point = .Location
                       ' The cursor moves from (50, 20) to (80, 60) within the picture box, an
                       ' offset of (30, 40), and the window is expected to shift by that same
                       ' offset.
                       Cursor.Position = New Point(.Left + 50, .Top + 20)
                       Raise(.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 50, 20, 0))
                       Cursor.Position = New Point(.Left + 80, .Top + 60)
                       Raise(.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 80, 60, 0))
                       Raise(.PictureBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 80, 60, 0))
                       Assert.Equal(New Point(Start.X + 30, Start.Y + 40), .Location)
                   End With
               End Sub)
    End Sub
End Class
