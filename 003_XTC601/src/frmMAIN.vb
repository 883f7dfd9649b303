' Polls an instrument over Modbus, decodes its holding registers into the shared XTPVariables
' state and pushes those values to this window, its strip chart and several companion windows.
' Each tmrGETDATA tick runs TimerGetDataProcess, which calls DoWholeProcess: read 92 registers
' with retries, then ProcessModBUS decodes them, the Update methods fill the screens and
' ProcessAlarms sets the alarm state. Other timers render from that shared state: tmrLEDS drives
' the error and alarm LEDs, tmrSECOND charts and logs at most once per wall-clock second, and
' tmrRX_LED turns the comms LED off after each successful read. InitMainScreen does the first poll
' and enables the timers, and ConnectMe stops them again when returning to the connection console.
#Region "Options"
Option Explicit On
#End Region

Public Class frmMAIN

    ''' <summary>
    ''' Toggled on every tmrLEDS tick. When the only problem is an mA input out of range, the error
    ''' LED follows this value, so it changes state on each tick.
    ''' </summary>
    Private Flasher As Boolean = False

    ''' <summary>
    ''' Cursor for the chart area. Each toolbar mode button stores its own cursor here, and the
    ''' chart mouse-down and mouse-move handlers reapply it on every event.
    ''' </summary>
    Private ChartCursor As Cursor = Cursors.Default

    ''' <summary>
    ''' Wall-clock second seen on the previous tmrSECOND pass. Comparing against it lets the
    ''' charting and logging counters advance at most once per second, however often the timer
    ''' fires.
    ''' </summary>
    Private PreviousSecond As Integer = 0
    ''' <summary>
    ''' Month abbreviations at indexes 0 to 11, so a 1-based month number m is looked up as
    ''' ShortMonths(m - 1); month 3 gives "Mar".
    ''' </summary>
    Public ShortMonths() As Object = New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    'counts OK messages received from the instrument
    Public NumberOfReadings As Long = 0
    Public ForcedUpdate As Boolean = True
    ''' <summary>
    ''' Raised by TimerGetDataProcess for the whole length of a poll and lowered once the poll has
    ''' finished.
    ''' </summary>
    Public BusyGettingData As Boolean

    ''' <summary>
    ''' Selects which LED to switch. COMMS and ERRORS are handled only by LEDState, and ALARM1 and
    ''' ALARM2 only by LEDStateAlarms; passing the other kind to either method changes nothing.
    ''' </summary>
    Private Enum LED
        COMMS = 1
        ALARM1 = 2
        ALARM2 = 3
        ERRORS = 4
    End Enum

    ''' <summary>
    ''' Each LED is drawn as two overlapping images, an ON one and an OFF one, and exactly one of
    ''' them is made visible. LOW and HIGH light the same ON image, so only the label text tells
    ''' them apart. A Condition outside the three cases leaves both the images and the label as they
    ''' were.
    ''' </summary>
    Private Sub LEDStateAlarms(ByVal WhichLED As LED, ByVal Condition As AlarmCondition)

        If WhichLED = LED.ALARM1 Then

            Select Case Condition

                Case AlarmCondition.OFF
                    LED_LOALARM_ON.Visible = False
                    LED_LOALARM_OFF.Visible = True
                    lblAL1.Text = "Off"
                Case AlarmCondition.LOW
                    LED_LOALARM_OFF.Visible = False
                    LED_LOALARM_ON.Visible = True
                    lblAL1.Text = "Low"
                Case AlarmCondition.HIGH
                    LED_LOALARM_OFF.Visible = False
                    LED_LOALARM_ON.Visible = True
                    lblAL1.Text = "High"
            End Select
        End If

        If WhichLED = LED.ALARM2 Then

            Select Case Condition

                Case AlarmCondition.OFF
                    LED_HIALARM_ON.Visible = False
                    LED_HIALARM_OFF.Visible = True
                    lblAL2.Text = "Off"
                Case AlarmCondition.LOW
                    LED_HIALARM_OFF.Visible = False
                    LED_HIALARM_ON.Visible = True
                    lblAL2.Text = "Low"
                Case AlarmCondition.HIGH
                    LED_HIALARM_OFF.Visible = False
                    LED_HIALARM_ON.Visible = True
                    lblAL2.Text = "High"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same two-image scheme as LEDStateAlarms, here for the comms and error LEDs with a plain
    ''' on/off flag.
    ''' </summary>
    Private Sub LEDState(ByVal WhichLed As LED, ByVal OnOff As Boolean)

        If WhichLed = LED.COMMS Then
            If OnOff = False Then
                LED_COMMS_ON.Visible = False
                LED_COMMS_OFF.Visible = True
            Else
                LED_COMMS_OFF.Visible = False
                LED_COMMS_ON.Visible = True
            End If
        End If

        If WhichLed = LED.ERRORS Then
            If OnOff = False Then
                LED_ERRORS_ON.Visible = False
                LED_ERRORS_OFF.Visible = True
            Else
                LED_ERRORS_OFF.Visible = False
                LED_ERRORS_ON.Visible = True
            End If
        End If

        ' Repaints at once so the LED change appears even while the caller carries on with more
        ' work on the UI thread, as DoWholeProcess does after a read.
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Start-up order: clear the display, run one synchronous poll so the screens hold real values,
    ''' enable the polling and LED timers, then set up the chart. tmrSECOND is not enabled here;
    ''' DoWholeProcess switches it on after a successful read.
    ''' </summary>
    Public Sub InitMainScreen()
        BlankMainScreenValues()

        DoWholeProcess()
        tmrGETDATA.Enabled = True
        tmrLEDS.Enabled = True
        Init()
        InitChart()
    End Sub

    Public Sub InitChart()
        ' Channel visibility and stored data are reset only when FirstLoad is True. Calls with it
        ' False keep the traces already plotted.
        If FirstLoad = True Then
            Chart.SetChannelVisible(0, True)
            Chart.SetChannelVisible(1, True)
            Chart.ClearData()
        End If

        'this should be plot all
        Chart.XAxisMax = 10 / 60 / 24
        ' The maximum set above is 10 / 60 / 24, which is 10 minutes as a fraction of a day (about
        ' 0.00694), and the minimum is zero.
        Chart.XAxisMin = 0.0#
        Chart.EnableDataDrawMinMax = True
        Chart.AddIndexTimeNow()
        Chart.RepaintAll()
        ' Puts the chart in plot mode and highlights the Plot button so the toolbar matches the
        ' chart's mode.
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modePlot
        MakeWhiteForeColor(btnPLOT)
    End Sub

    ''' <summary>
    ''' Any close not started by Application.Exit, such as the title-bar button, is cancelled and
    ''' handed to ExitApp instead. Closes caused by an Application.Exit call pass through untouched,
    ''' so this handler does not block the final shutdown.
    ''' </summary>
    Private Sub frmMAIN_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        e.Cancel = True
        ExitApp()

    End Sub

    Private Sub frmMAIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Builds a log path of the form folder + "dd-MM-yy HH.mm.ss.log"; at 14:07:09 the time part is
    ''' "14.07.09". A caller-supplied LogPath is joined without adding a separator, so it must
    ''' already end with a backslash.
    ''' </summary>
    Public Function GetLogFile(Optional LogPath As String = Nothing) As String

        'http://www.10tec.com/articles/why-datetime-is-not-supported-in-reports2005.aspx

        '--- if we don't pass a specific path, assume current project folder
        Dim TimeNow As String

        ' With no argument, the log goes into a "Log files" folder under the application's own
        ' directory.
        If LogPath Is Nothing Then LogPath = My.Application.Info.DirectoryPath & "\Log files\"

        ' Dots separate the time fields because a colon cannot appear in a Windows file name.
        TimeNow = (Format(Now.Hour, "00")) & "." & Format(Now.Minute, "00") & "." & Format(Now.Second, "00")

        GetLogFile = Format(Now.Date, "dd-MM-yy") & " " & TimeNow & ".log"
        GetLogFile = LogPath & GetLogFile

    End Function

    ''' <summary>
    ''' Drives the ERRORS and alarm LEDs from the status flags decoded by GetMyStatus and
    ''' ProcessAlarms. It does no communication itself, so the LEDs show the state of the latest
    ''' successful poll.
    ''' </summary>
    Private Sub tmrLEDS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLEDS.Tick

        Flasher = Not Flasher

        With XTPVariables.MyStatus
            ' Hard sensor faults take priority: any one of them gives a steady error LED, even if
            ' an mA input is also out of range.
            If .PressureSensorError Or _
               .OxygenSensorError Or _
               .CellTempSensorError Or _
               .CellTempNotStable Or _
               .PCBTempError Then
                'solid red
                LEDState(LED.ERRORS, True)
                lblERRLINK.Visible = True

            ' Out-of-range mA inputs on their own make the LED blink by following Flasher.
            ElseIf .InputmA1OutOfRange Or .InputmA2OutOfRange Then
                'flash red
                LEDState(LED.ERRORS, Flasher)
                lblERRLINK.Visible = True
            Else
                'off
                LEDState(LED.ERRORS, False)
                lblERRLINK.Visible = False

            End If
        End With

        ' The alarm LEDs are refreshed on each tick from the alarm states that ProcessAlarms last
        ' decoded.
        LEDStateAlarms(LED.ALARM1, XTPVariables.MyStatus.Alarm1)
        LEDStateAlarms(LED.ALARM2, XTPVariables.MyStatus.Alarm2)

    End Sub

    ''' <summary>
    ''' One poll cycle: read the live register block, then either decode and distribute it, or stop
    ''' charting and tell the user. Called both from InitMainScreen and from TimerGetDataProcess.
    ''' </summary>
    Private Sub DoWholeProcess()

        Dim RetVal As Boolean

        'Assume am reading the LIVE values
        Dim RegAddress As Integer = 0
        ' 92 registers starting at address 0 cover array indexes 0 to 91, and 91 is the highest
        ' index ProcessModBUS reads.
        Dim NumberOfRegisters As Integer = 92

        Dim Counter As Integer = 0

        ' Up to 16 attempts, with Delay(3) after each failure. The loop exits on the first
        ' success, so afterwards RetVal holds the result of the last attempt made.
        For Counter = 0 To 15

            RetVal = ReadHOLDINGREGISTERS(XTPVariables.Address, RegAddress, NumberOfRegisters, 3, Nothing)

            If RetVal = True Then Exit For

            Delay(3)

        Next

        If RetVal = True Then

            CommsError = False
            LEDState(LED.COMMS, True)
            tmrRX_LED.Enabled = True

            ' Counts successful polls only; failed cycles leave it unchanged.
            NumberOfReadings += 1

            '--- now save the Flash placeholder registers into the corresponding XTP variables
            ProcessModBUS()

            ' ProcessModBUS has to run before these updates, because every window below reads the
            ' values it stores. ProcessAlarms runs after UpdateParamsWindow, so the alarm names
            ' written into the parameters window are the ones decoded on the previous poll.
            UpdateMainValues()
            UpdateParamsWindow()

            ProcessAlarms()

            UpdateReadOnlyWindow()
            UpdateCalWindow()

            '--- start the timer regardless
            If tmrSECOND.Enabled = False Then tmrSECOND.Enabled = True

        Else

            ' A failed poll stops tmrSECOND, so charting and logging pause until a later
            ' successful poll re-enables it.
            tmrSECOND.Enabled = False

            CommsError = True
            ShowCommsError()

            LEDState(LED.COMMS, False)

            ' The message box is modal. When this is reached from TimerGetDataProcess, tmrGETDATA
            ' is already disabled, so no second poll starts while the box is open.
            MsgBox("Despite trying several times, the software could not communicate with the instrument." & vbCr & _
            "NOTE: Logging & charting ceases during communications problems." & vbCr & vbCr & _
            "Check communications hardware (cable/RS485|RS232 converter), COMM port and device address number.", _
             MsgBoxStyle.Critical, "Communications error")

        End If

    End Sub

    ''' <summary>
    ''' Both alarm states are packed into register index 27: bits 0-1 give alarm 1 and bits 2-3 give
    ''' alarm 2. For example, a value of 6 gives 2 for alarm 1 (HIGH) and 4 for alarm 2 (LOW). A
    ''' field value of 3 (or 12) matches no case and leaves that alarm unchanged.
    ''' </summary>
    Private Sub ProcessAlarms()

        With XTPVariables.MyStatus
            'Alarm1
            'Register 28
            Select Case (modBUSRegisters(27) And 3)

                Case 0
                    .Alarm1 = AlarmCondition.OFF
                Case 1
                    .Alarm1 = AlarmCondition.LOW
                Case 2
                    .Alarm1 = AlarmCondition.HIGH
            End Select


            'Alarm2
            'Register 28
            Select Case (modBUSRegisters(27) And 12)

                Case 0
                    .Alarm2 = AlarmCondition.OFF
                Case 4
                    .Alarm2 = AlarmCondition.LOW
                Case 8
                    .Alarm2 = AlarmCondition.HIGH
            End Select


        End With

    End Sub

    ''' <summary>
    ''' Copies the decoded values into frmREADONLYPARAMS as text. It reads
    ''' LastCalDateFieldOrFactory, which GetLastCalDate sets inside ProcessModBUS, so it must run
    ''' after that decode.
    ''' </summary>
    Private Sub UpdateReadOnlyWindow()
        'this is the popup that appears when the ^ y-axis in readonly params is clicked

        With frmREADONLYPARAMS


            .lblBACKGVCOMPADC.Text = CStr(XTPVariables.BackGVcompADC)

            .lblBACKGZERO.Text = CStr(XTPVariables.BackGZero)
            .lblBACKGSPAN.Text = CStr(XTPVariables.BackGSpan)
            .lblBACKGCALVAL.Text = CStr(XTPVariables.BackGCalVal)


            .lblCELLTSP.Text = CStr(XTPVariables.CelTempSP)

            .lblPIDPROP.Text = CStr(XTPVariables.PIDProp)
            .lblPIDINT.Text = CStr(XTPVariables.PIDInt)
            .lblPIDDERIV.Text = CStr(XTPVariables.PIDDer)
            .lblBRIDGEPOTWIPERVAL.Text = CStr(XTPVariables.BridgePotWiperVal)
            .lblGAINPOTWIPERVAL.Text = CStr(XTPVariables.GainPotWiperVal)
            .lblCAL02REF1.Text = CStr(XTPVariables.CalO2Ref1)

            'these are all percentages that are >100 when SETTING is OFF
            '--- or if the 2 point span is not detected - v1.0.0.5
            If XTPVariables.CalO2Ref2 > 100 Then
                .lblCAL02REF2.Text = "Off"
            Else
                .lblCAL02REF2.Text = CStr(XTPVariables.CalO2Ref2)
            End If

            ' Same test as for Ref2: a stored 150 shows "Off", while exactly 100 still shows as a
            ' number. Ref1 and Ref5 are always shown as numbers.
            If XTPVariables.CalO2Ref3 > 100 Then
                .lblCAL02REF3.Text = "Off"
            Else
                .lblCAL02REF3.Text = CStr(XTPVariables.CalO2Ref3)
            End If

            If XTPVariables.CalO2Ref4 > 100 Then
                .lblCAL02REF4.Text = "Off"
            Else
                .lblCAL02REF4.Text = CStr(XTPVariables.CalO2Ref4)
            End If

            .lblCAL02REF5.Text = CStr(XTPVariables.CalO2Ref5)
            .lblCAL02ADC1.Text = CStr(XTPVariables.CalO2ADC1)
            .lblCAL02ADC2.Text = CStr(XTPVariables.CalO2ADC2)
            .lblCAL02ADC3.Text = CStr(XTPVariables.CalO2ADC3)
            .lblCAL02ADC4.Text = CStr(XTPVariables.CalO2ADC4)
            .lblCAL02ADC5.Text = CStr(XTPVariables.CalO2ADC5)
            .lblMAIP14MA.Text = CStr(XTPVariables.mAInput1_4mACalPoint)
            .lblMAIP120MA.Text = CStr(XTPVariables.mAInput1_20mACalPoint)
            .lblMAIP24MA.Text = CStr(XTPVariables.mAInput2_4mACalPoint)
            .lblMAIP220MA.Text = CStr(XTPVariables.mAInput2_20mACalPoint)
            .lblMAOP14MA.Text = CStr(XTPVariables.mAOutput1_4mACalPoint)
            .lblMAOP120MA.Text = CStr(XTPVariables.mAOutput1_20mACalPoint)
            .lblMAOP24MA.Text = CStr(XTPVariables.mAOutput2_4mACalPoint)
            .lblMAOP220MA.Text = CStr(XTPVariables.mAOutput2_20mACalPoint)
            .lblLASTCALDATE.Text = XTPVariables.LastCalDate
            .lblTEMPOS.Text = CStr(XTPVariables.PCBTempOffset)
            .lblHRSOFOP.Text = CStr(XTPVariables.HoursOfOperation)
            .lblVCOMP.Text = CStr(XTPVariables.Vcomp)
            .lblFIRMWARE.Text = XTPVariables.Firmware

            .lblLIVEADC2.Text = CStr(XTPVariables.LiveADC2_O2)
            .lblLIVEADCMAIP1.Text = CStr(XTPVariables.LiveADC_mAInput1)
            .lblLIVEADCMAIP2.Text = CStr(XTPVariables.LiveADC_mAInput2)
            .lblLIVEADCCELLTEMP.Text = CStr(XTPVariables.LiveADC_CellTemp)
            .lblLIVEADCPRESSURE.Text = CStr(XTPVariables.LiveADC_Pressure)
            .lblLIVEADCPCBTEMP.Text = CStr(XTPVariables.LiveADC_PcbTemp)
            .lblN2VCOMPADC.Text = CStr(XTPVariables.N2VcompADC)
            .lblO2RANGEZERO.Text = CStr(XTPVariables.O2RangeZero)
            .lblO2RANGESPAN.Text = CStr(XTPVariables.O2RangeSpan)
            .lblBACKGCOMP.Text = XTPVariables.MySettings.InterferenceGasCompOn

            'Galvedor or field   - v1.0.0.5
            If XTPVariables.LastCalDateFieldOrFactory = LastCalType.Factory Then
                .lblLASTCALMETHOD.Text = "Galvedor"
            Else
                .lblLASTCALMETHOD.Text = "Field"
            End If


        End With

    End Sub

    ''' <summary>
    ''' Fills frmPARAMETERS. Because of On Error Resume Next, a failing statement is skipped and the
    ''' rest still run, so a malformed instrument date or time leaves only the affected labels at
    ''' their previous text.
    ''' </summary>
    Private Sub UpdateParamsWindow()

        On Error Resume Next

        Dim MonthValue As Integer

        With frmPARAMETERS

            .txtTEMPUNIT.Text = XTPVariables.Units.TempUnit

            .txtLOALARM.Text = CStr(XTPVariables.Alarm1Sp)
            .txtHIALARM.Text = CStr(XTPVariables.Alarm2Sp)
            .txtCHNL2OUTZERO.Text = CStr(XTPVariables.Ch2OutputZero)
            .txtCHNL2OUTSPAN.Text = CStr(XTPVariables.Ch2OutputSpan)

            .txt20PCNT.Text = CStr(XTPVariables.Ch1Comp20pcnt)
            .txt40PCNT.Text = CStr(XTPVariables.Ch1Comp40pcnt)
            .txt60PCNT.Text = CStr(XTPVariables.Ch1Comp60pcnt)
            .txt80PCNT.Text = CStr(XTPVariables.Ch1Comp80pcnt)
            .txt100PCNT.Text = CStr(XTPVariables.Ch1Comp100pcnt)


            .lblEXTSENSORTYPE.Text = XTPVariables.Units.ExtSensorParameter
            .lblWHOLEDATE.Text = XTPVariables.InstrumentDate
            .lblWHOLETIME.Text = XTPVariables.InstrumentTime

            ' InstrumentDate comes from GetInstrumentDate as day/month/year, so splitting on "/"
            ' gives those three parts in that order.
            .lblDAY.Text = XTPVariables.InstrumentDate.Split("/"c).ElementAt(0)
            MonthValue = CInt(XTPVariables.InstrumentDate.Split("/"c).ElementAt(1))

            ' Turns the month number into its abbreviation: month 3 reads ShortMonths(2), "Mar".
            ' Month 0 or anything above 12 indexes out of range, and the error handler then skips
            ' this line.
            .lblMONTH.Text = CStr(ShortMonths(MonthValue - 1))
            .lblYEAR.Text = XTPVariables.InstrumentDate.Split("/"c).ElementAt(2)
            ' The "HH:mm:ss" time text is parsed by CDate, and the hour and minute are shown as
            ' plain integers, so 09:05 appears as 9 and 5.
            .lblHOUR.Text = CStr(CDate(XTPVariables.InstrumentTime).Hour)
            .lblMINS.Text = CStr(CDate(XTPVariables.InstrumentTime).Minute)

            .lblID.Text = CStr(XTPVariables.Address)
            .lblFIELDCAL.Text = XTPVariables.MySettings.FieldCalOn
            .lblEXTCOMP.Text = XTPVariables.MySettings.Ch1CompOn
            .lblGASNOW.Text = XTPVariables.GasTypeAsString
            .lblBACKGAS.Text = XTPVariables.BackGasAsString

            ' Enum.GetName turns each alarm state into its member name, for example "LOW"; a value
            ' not defined in AlarmCondition gives Nothing.
            .txtALARM1.Text = System.Enum.GetName(GetType(AlarmCondition), XTPVariables.MyStatus.Alarm1)
            .txtALARM2.Text = System.Enum.GetName(GetType(AlarmCondition), XTPVariables.MyStatus.Alarm2)

            'call the procedure manually
            frmPARAMETERS.ProcessPressure(False)

            '--- v1.0.0.5
            .lblNAMUR.Text = XTPVariables.Namurlevel

        End With

    End Sub

    ''' <summary>
    ''' Returns the GasType member name for display; for a value not defined in GasType,
    ''' Enum.GetName returns Nothing.
    ''' </summary>
    Private Function GetGasType(ByVal GasT As GasType) As String

        GetGasType = System.Enum.GetName(GetType(GasType), GasT)

    End Function

    ''' <summary>
    ''' Pushes the two field-calibration reference/actual pairs and the live gas value to
    ''' frmCALIBRATION.
    ''' </summary>
    Private Sub UpdateCalWindow()

        With frmCALIBRATION

            .lblACT1.Text = CStr(XTPVariables.O2FieldCalActual1)
            .lblACT2.Text = CStr(XTPVariables.O2FieldCalActual2)
            .lblREF1.Text = CStr(XTPVariables.O2FieldCalRef1)
            .lblREF2.Text = CStr(XTPVariables.O2FieldCalRef2)
            .lblLIVEO2.Text = CStr(XTPVariables.O2pcnt_NO_Hsr)

        End With
    End Sub

    Private Sub UpdateSetupWindow()


    End Sub

    ''' <summary>
    ''' Wraps one poll. It sets BusyGettingData and clears MyCommsStatus.CanIWrite for the duration,
    ''' and keeps tmrGETDATA disabled so no further tick can start a poll while this one runs. The
    ''' interval is set to 2000 ms on every call, so from the first tick on, the poll period is two
    ''' seconds whatever it was before.
    ''' </summary>
    Public Sub TimerGetDataProcess()

        BusyGettingData = True

        'added v1.0.0.2
        MyCommsStatus.CanIWrite = False

        tmrGETDATA.Interval = 2000
        tmrGETDATA.Enabled = False

        DoWholeProcess()

        tmrGETDATA.Enabled = True

        'added v1.0.0.2
        MyCommsStatus.CanIWrite = True

        tmrGETDATA.Enabled = True
        BusyGettingData = False
    End Sub

    Private Sub tmrGETDATA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGETDATA.Tick
        ' Skips a tick that is handled after the timer has been switched off.
        If tmrGETDATA.Enabled = False Then Exit Sub

        TimerGetDataProcess()

    End Sub

    ''' <summary>
    ''' Adds one sample per channel at the current time: channel 0 gets the gas percentage and
    ''' channel 1 the cell temperature. Exceptions are only written to the debug output, so a chart
    ''' failure does not propagate into tmrSECOND_Tick.
    ''' </summary>
    Private Sub UpdateChart()


        Try

            Chart.BeginUpdate()
            'sets the channel data on channel 0 to be the current gas % value
            Chart.SetChannelData(0, -1, XTPVariables.O2pcnt_NO_Hsr)

            'sets the channel data on channel 1 to be the XTPVariables.CellTemp value
            Chart.SetChannelData(1, -1, XTPVariables.CellTemp)

            'set the time on the x axis to be now
            Chart.AddIndexTimeNow()

            ' Channel 0 gets dashed control-limit lines: the upper one at the alarm 2 setpoint in
            ' QBColor 12 (light red) and the lower one at the alarm 1 setpoint in QBColor 10
            ' (light green). They are set again on every sample, so a setpoint change shows at the
            ' next chart update.
            Chart.SetChannelControlLimitUpperColor(0, QBColor(12))
            Chart.SetChannelControlLimitLowerColor(0, QBColor(10))
            Chart.SetChannelControlLimits(0, True, XTPVariables.Alarm2Sp, iStripChartXControl.TxiChannelLineStyle.lineStyleDash, True, XTPVariables.Alarm1Sp, iStripChartXControl.TxiChannelLineStyle.lineStyleDash)
            Chart.EndUpdate()

        Catch ex As Exception
            Debug.Print("Chart error: " & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Turns a string of 8 hex digits, most significant byte first, into an IEEE single. Each pair
    ''' of characters becomes one byte, so "3f800000" gives the bytes 3F 80 00 00.
    ''' </summary>
    Private Function ConvertHexToSingle(ByVal hexValue As String) As Single
        Try
            Dim i As Integer = 0
            Dim j As Integer = 0
            Dim bytVals(3) As Byte

            For i = 0 To hexValue.Length - 1 Step 2
                bytVals(j) = Byte.Parse(hexValue(i) & hexValue(i + 1), System.Globalization.NumberStyles.HexNumber)
                j += 1
            Next

            ' BitConverter reads bytes in the machine's order, which is little-endian on usual
            ' Windows hosts, so the bytes are reversed first. The example becomes 00 00 80 3F and
            ' yields 1.0.
            Array.Reverse(bytVals)

            Return BitConverter.ToSingle(bytVals, 0)

        Catch ex As Exception
            Throw New FormatException("Error processing floating-point value", ex)

        End Try


    End Function

    ''' <summary>
    ''' Bits 0 to 4 of the settings register each map to an "On" or "Off" string. For example, a
    ''' value of 5 turns FieldCalOn and Ch1CompOn on and the other three off.
    ''' </summary>
    Private Sub GetSettings(ByVal RegVal As Integer)
        'global settings

        If (RegVal And 1) <> 0 Then
            XTPVariables.MySettings.FieldCalOn = "On"
        Else
            XTPVariables.MySettings.FieldCalOn = "Off"
        End If

        If (RegVal And 2) <> 0 Then
            XTPVariables.MySettings.PressureCompOn = "On"
        Else
            XTPVariables.MySettings.PressureCompOn = "Off"
        End If

        If (RegVal And 4) <> 0 Then
            XTPVariables.MySettings.Ch1CompOn = "On"
        Else
            XTPVariables.MySettings.Ch1CompOn = "Off"
        End If

        If (RegVal And 8) <> 0 Then
            XTPVariables.MySettings.InterferenceGasCompOn = "On"
        Else
            XTPVariables.MySettings.InterferenceGasCompOn = "Off"
        End If

        If (RegVal And 16) <> 0 Then
            XTPVariables.MySettings.HSROn = "On"
        Else
            XTPVariables.MySettings.HSROn = "Off"
        End If

    End Sub

    ''' <summary>
    ''' Splits a 16-bit register into bytes. "high" masks with &amp;HFF00 and divides by 256, "low"
    ''' masks with &amp;HFF, so &amp;H3C64 gives 60 high and 100 low. Any other selector returns 0.
    ''' There is no declared return type, so the result is an Object.
    ''' </summary>
    Private Function RegC(ByVal Val As Integer, ByVal WhichByte As String)

        If WhichByte = "high" Then
            RegC = (Val And &HFF00) \ 256

        ElseIf WhichByte = "low" Then
            RegC = Val And &HFF

        Else
            RegC = 0

        End If

    End Function

    ''' <summary>
    ''' Decodes the units register. Bits 0-1 give the temperature unit, bits 2-3 the external
    ''' pressure unit, bit 4 the field calibration type, bits 5 and 6 the date format, and bits
    ''' 11-13 the external sensor type. A field value with no matching branch, such as 3 in bits
    ''' 0-1, leaves the previous text in place.
    ''' </summary>
    Private Sub GetUnits(ByVal RegVal As Integer)

        If (RegVal And 3) = 0 Then
            XTPVariables.Units.TempUnit = "°C"

        ElseIf (RegVal And 3) = 1 Then
            XTPVariables.Units.TempUnit = "°F"

        ElseIf (RegVal And 3) = 2 Then
            XTPVariables.Units.TempUnit = "°K"
        End If

        'paragraph 3.2.3.2.2
        If (RegVal And 12) = 0 Then
            XTPVariables.Units.ExPressureUnit = "psia"

        ElseIf (RegVal And 12) = 4 Then
            XTPVariables.Units.ExPressureUnit = "bara"

        ElseIf (RegVal And 12) = 8 Then
            XTPVariables.Units.ExPressureUnit = "kPa"
        End If

        If (RegVal And 16) = 0 Then
            XTPVariables.Units.FieldCalType = "1 point"
        Else
            XTPVariables.Units.FieldCalType = "2 point"
        End If


        ' DateFormat is assigned both by this bit 5 test and by the bit 6 test below; the later
        ' assignment is the one that remains.
        If (RegVal And 32) = 0 Then
            XTPVariables.Units.DateFormat = "Non US"
        Else
            XTPVariables.Units.DateFormat = "US"
        End If

        'paragraph 3.2.12.4.3
        If (RegVal And 64) = 0 Then
            XTPVariables.Units.DateFormat = "Non US"
        Else
            XTPVariables.Units.DateFormat = "US"
        End If


        ' Bits 11-13 are compared as a group, so &H1800 gives "Pressure", while &H2800, &H3000 and
        ' &H3800 match no branch.
        If (RegVal And &H3800) = 0 Then
            XTPVariables.Units.ExtSensorParameter = "None"

        ElseIf (RegVal And &H3800) = &H800 Then
            XTPVariables.Units.ExtSensorParameter = "Dew point"

        ElseIf (RegVal And &H3800) = &H1000 Then
            XTPVariables.Units.ExtSensorParameter = "Temperature"

        ElseIf (RegVal And &H3800) = &H1800 Then
            XTPVariables.Units.ExtSensorParameter = "Pressure"

        ElseIf (RegVal And &H3800) = &H2000 Then
            XTPVariables.Units.ExtSensorParameter = "Other"

        End If

    End Sub

    ''' <summary>
    ''' Removes an offset of 20000 and scales by 100 in Single arithmetic: 22050 gives 20.5 and
    ''' 19900 gives -1.
    ''' </summary>
    Private Function RegG(ByVal RegVal As Integer) As Single

        RegG = (RegVal - 20000.0F) / 100.0F

    End Function

    ''' <summary>
    ''' Same 20000 offset with one decimal place: 20250 gives 25 and 19850 gives -15.
    ''' </summary>
    Private Function RegF(ByVal RegVal As Integer) As Single

        Dim TempValue As Single = RegVal

        TempValue = TempValue - 20000
        TempValue = TempValue / 10
        RegF = TempValue

    End Function

    ''' <summary>
    ''' Values are stored around 32767: 32790 gives 23 and 32767 gives 0.
    ''' </summary>
    Private Function RegK(ByVal RegVal As Integer) As Integer

        RegK = RegVal - 32767

    End Function

    ''' <summary>
    ''' Sets the field/factory flag from bit 8 of the year register before any formatting, so the
    ''' flag is stored even if formatting later fails. The text joins the upper part of the first
    ''' register, ShortMonths indexed by its low byte minus one, and the year byte with hyphens. A
    ''' low byte of 0 or above 12 raises an error, and the handler then returns "None".
    ''' </summary>
    Private Function GetLastCalDate(ByVal RegDate_Month As Integer, ByVal RegDate_Year As Integer) As String

        Dim Year As Integer
        Dim Month As Integer
        Dim Day As Integer

        On Error GoTo Err_GetLastCalDate


        If (RegDate_Year And &H100) <> 0 Then
            XTPVariables.LastCalDateFieldOrFactory = LastCalType.Field
        Else
            XTPVariables.LastCalDateFieldOrFactory = LastCalType.Factory
        End If


        ' The upper part comes from dividing by 256 and masking with 255: &H0C05 (3077) gives 12,
        ' with 5 in the low byte, so the text starts "12-May-".
        Month = CInt((RegDate_Month / 256) And 255)
        Day = RegDate_Month And 255

        ' Masking with 255 keeps bit 8, the field/factory flag, out of the year value.
        Year = RegDate_Year And 255

        GetLastCalDate = CStr(Month) & "-" & ShortMonths(Day - 1) & "-" & Year

        Exit Function
Err_GetLastCalDate:

        GetLastCalDate = "None"

    End Function


    ''' <summary>
    ''' Bits 4 to 10 each set one status flag, and every flag is written on each call, so a cleared
    ''' bit clears its flag. For example, &amp;H240 sets CellTempNotStable and OxygenSensorError and
    ''' clears the other five. Bits 0 to 3 are not read here.
    ''' </summary>
    Private Sub GetMyStatus(ByVal RegVal As Integer)

        If (RegVal And &H10) <> 0 Then
            XTPVariables.MyStatus.InputmA1OutOfRange = True
        Else
            XTPVariables.MyStatus.InputmA1OutOfRange = False
        End If

        If (RegVal And &H20) <> 0 Then
            XTPVariables.MyStatus.InputmA2OutOfRange = True
        Else
            XTPVariables.MyStatus.InputmA2OutOfRange = False
        End If

        If (RegVal And &H40) <> 0 Then
            XTPVariables.MyStatus.CellTempNotStable = True
        Else
            XTPVariables.MyStatus.CellTempNotStable = False
        End If

        If (RegVal And &H80) <> 0 Then
            XTPVariables.MyStatus.CellTempSensorError = True
        Else
            XTPVariables.MyStatus.CellTempSensorError = False
        End If

        If (RegVal And &H100) <> 0 Then
            XTPVariables.MyStatus.PressureSensorError = True
        Else
            XTPVariables.MyStatus.PressureSensorError = False
        End If


        If (RegVal And &H200) <> 0 Then
            XTPVariables.MyStatus.OxygenSensorError = True
        Else
            XTPVariables.MyStatus.OxygenSensorError = False
        End If

        If (RegVal And &H400) <> 0 Then
            XTPVariables.MyStatus.PCBTempError = True
        Else
            XTPVariables.MyStatus.PCBTempError = False
        End If

    End Sub

    ''' <summary>
    ''' Hours come from RegVal divided by 256 and masked to 0-255, minutes from its low byte, and
    ''' seconds from SecReg divided by 256. Each field is padded to two digits, so &amp;H0A1E (2590)
    ''' gives "10:30" followed by the seconds.
    ''' </summary>
    Private Function GetInstrumentTime(ByVal RegVal As Integer, ByVal SecReg As Integer) As String

        Dim Hour As Integer
        Dim Mins As Integer
        Dim Secs As Integer

        Hour = CInt((RegVal / 256) And 255)
        Mins = RegVal And 255
        Secs = CInt((SecReg / 256) And 255)

        GetInstrumentTime = Format(Hour, "00") & ":" & Format(Mins, "00") & ":" & Format(Secs, "00")

    End Function

    ''' <summary>
    ''' The day is the low byte of DayRegVal, the same register whose upper part GetInstrumentTime
    ''' uses for seconds. The month comes from MonthYrReg divided by 256, and the year is its low
    ''' byte. Nothing is padded, so day 5, month 3 and year byte 7 give "5/3/7"; UpdateParamsWindow
    ''' splits this text on "/".
    ''' </summary>
    Private Function GetInstrumentDate(ByVal DayRegVal As Integer, ByVal MonthYrReg As Integer) As String

        Dim Day As Integer
        Dim Month As Integer
        Dim Year As Integer

        Day = DayRegVal And 255
        Month = CInt((MonthYrReg / 256) And 255)
        Year = MonthYrReg And 255

        Try
            GetInstrumentDate = CStr(Day) & "/" & CStr(Month) & "/" & CStr(Year)
        Catch ex As Exception
            GetInstrumentDate = "error"
        End Try

    End Function

    ''' <summary>
    ''' Decodes the register array into XTPVariables; some indexes are named through RegisterMap and
    ''' others are written as numbers. Scaling depends on the kind of value: RegG for offset/100
    ''' values, RegF for offset/10, RegK for values around 32767, and raw copies for ADC counts,
    ''' calibration points and hours. It reads only modBUSRegisters, so it belongs right after a
    ''' successful read.
    ''' </summary>
    Private Sub ProcessModBUS()

        '--------------------------------------------------
        'Docking register section in the LiveViewData section
        '--------------------------------------------------
        '#1
        XTPVariables.Address = CByte(modBUSRegisters(RegisterMap.ADDRESS))
        GetSettings(modBUSRegisters(RegisterMap.SETTINGS))

        ' The display register packs contrast in its low byte and brightness in its high byte.
        XTPVariables.Contrast = RegC(modBUSRegisters(RegisterMap.DISPLAY), "low")
        XTPVariables.Brightness = RegC(modBUSRegisters(RegisterMap.DISPLAY), "high")

        GetUnits(modBUSRegisters(RegisterMap.UNITS))

        ' CByte raises OverflowException for register values above 255, and that exception leaves
        ' both ProcessModBUS and DoWholeProcess.
        XTPVariables.ChartInterval = CByte(modBUSRegisters(RegisterMap.CHART_INTERVAL))

        XTPVariables.BackGasType = CType(modBUSRegisters(5), GasType)

        ' The XXXX member is mapped to an empty string instead of its name, so the gas labels stay
        ' blank for it.
        If XTPVariables.BackGasType = GasType.XXXX Then
            XTPVariables.BackGasAsString = ""
        Else
            XTPVariables.BackGasAsString = GetGasType(XTPVariables.BackGasType)
        End If

        'start of alarms

        XTPVariables.Alarm1Sp = RegG(modBUSRegisters(RegisterMap.ALARM_1))
        XTPVariables.Alarm2Sp = RegG(modBUSRegisters(RegisterMap.ALARM_2))

        XTPVariables.O2RangeZero = RegG(modBUSRegisters(RegisterMap.O2RANGE_ZERO))
        XTPVariables.O2RangeSpan = RegG(modBUSRegisters(RegisterMap.O2RANGE_SPAN))

        XTPVariables.Ch1Comp20pcnt = RegG(modBUSRegisters(RegisterMap.CH1COMP_20pcnt))
        XTPVariables.Ch1Comp40pcnt = RegG(modBUSRegisters(RegisterMap.CH1COMP_40pcnt))
        XTPVariables.Ch1Comp60pcnt = RegG(modBUSRegisters(RegisterMap.CH1COMP_60pcnt))
        XTPVariables.Ch1Comp80pcnt = RegG(modBUSRegisters(RegisterMap.CH1COMP_80pcnt))
        XTPVariables.Ch1Comp100pcnt = RegG(modBUSRegisters(RegisterMap.CH1COMP_100pcnt))

        ' ADC counts are copied unscaled.
        XTPVariables.N2VcompADC = modBUSRegisters(RegisterMap.N2VCOMPADC)
        XTPVariables.BackGVcompADC = modBUSRegisters(RegisterMap.BACKG_VCOMP_ADC)

        XTPVariables.BackGZero = RegG(modBUSRegisters(RegisterMap.BACKG_ZERO))
        XTPVariables.BackGSpan = RegG(modBUSRegisters(RegisterMap.BACKG_SPAN))
        XTPVariables.BackGCalVal = RegG(modBUSRegisters(RegisterMap.BACKG_CAL_VAL))

        ' Channel 2 input zero and span use the one-decimal RegF scaling, unlike the RegG scaling
        ' used for the output pair.
        XTPVariables.Ch2InputZero = RegF(modBUSRegisters(RegisterMap.CH2_INP_ZERO))
        XTPVariables.Ch2InputSpan = RegF(modBUSRegisters(RegisterMap.CH2_INP_SPAN))

        XTPVariables.MyGasType = CType(modBUSRegisters(22), GasType)

        If XTPVariables.MyGasType = GasType.XXXX Then
            XTPVariables.GasTypeAsString = ""
        Else
            XTPVariables.GasTypeAsString = GetGasType(XTPVariables.MyGasType)
        End If

        XTPVariables.CelTempSP = CByte(modBUSRegisters(RegisterMap.CELL_TEMP_SP))
        XTPVariables.PIDProp = modBUSRegisters(RegisterMap.PID_PROP)
        XTPVariables.PIDInt = modBUSRegisters(RegisterMap.PID_INT)
        XTPVariables.PIDDer = modBUSRegisters(RegisterMap.PID_DER)

        'v1.0.0.2 change
        If (modBUSRegisters(27) And &H10) = &H10 Then
            ' Bit 4 (&H10) of register index 27, the same register that holds the alarm bits,
            ' selects the NAMUR level.
            XTPVariables.Namurlevel = "HIGH"
        Else
            XTPVariables.Namurlevel = "LOW"
        End If

        'end of alarm

        XTPVariables.O2FieldCalRef1 = RegG(modBUSRegisters(29))
        XTPVariables.O2FieldCalActual1 = RegG(modBUSRegisters(30))
        XTPVariables.O2FieldCalRef2 = RegG(modBUSRegisters(31))
        XTPVariables.O2FieldCalActual2 = RegG(modBUSRegisters(37))

        XTPVariables.PressureAtCal = RegF(modBUSRegisters(32))
        ' Rounds the pressure to one decimal with FormatNumber; the resulting text is converted
        ' back on assignment to whatever type PressureAtCal has.
        XTPVariables.PressureAtCal = FormatNumber(CSng(XTPVariables.PressureAtCal), 1, TriState.True, TriState.False, TriState.UseDefault)

        ' The atmospheric offset uses the RegK scaling, so it can be negative.
        XTPVariables.AtmosPressureOffset = RegK(modBUSRegisters(33))
        XTPVariables.BridgePotWiperVal = modBUSRegisters(34)
        XTPVariables.GainPotWiperVal = modBUSRegisters(35)

        '--------------------------------------------
        'non-docking register section
        '--------------------------------------------
        'page 41
        XTPVariables.CalO2Ref1 = RegG(modBUSRegisters(38))
        ' For Ref2 to Ref4, values above 100 are shown as "Off" by UpdateReadOnlyWindow.
        XTPVariables.CalO2Ref2 = RegG(modBUSRegisters(39))
        XTPVariables.CalO2Ref3 = RegG(modBUSRegisters(40))
        XTPVariables.CalO2Ref4 = RegG(modBUSRegisters(41))
        XTPVariables.CalO2Ref5 = RegG(modBUSRegisters(42))

        XTPVariables.CalO2ADC1 = modBUSRegisters(43)
        XTPVariables.CalO2ADC2 = modBUSRegisters(44)
        XTPVariables.CalO2ADC3 = modBUSRegisters(45)
        XTPVariables.CalO2ADC4 = modBUSRegisters(46)
        XTPVariables.CalO2ADC5 = modBUSRegisters(47)

        XTPVariables.mAInput1_4mACalPoint = modBUSRegisters(48)
        XTPVariables.mAInput1_20mACalPoint = modBUSRegisters(49)
        XTPVariables.mAInput2_4mACalPoint = modBUSRegisters(50)
        XTPVariables.mAInput2_20mACalPoint = modBUSRegisters(51)

        XTPVariables.mAOutput1_4mACalPoint = modBUSRegisters(52)
        XTPVariables.mAOutput1_20mACalPoint = modBUSRegisters(53)
        XTPVariables.mAOutput2_4mACalPoint = modBUSRegisters(54)
        XTPVariables.mAOutput2_20mACalPoint = modBUSRegisters(55)

        XTPVariables.Ch2OutputZero = RegG(modBUSRegisters(56))
        XTPVariables.Ch2OutputSpan = RegG(modBUSRegisters(57))

        ' Indexes 58 and 59 carry the packed last-calibration date and the field/factory flag
        ' decoded by GetLastCalDate.
        XTPVariables.LastCalDate = GetLastCalDate(modBUSRegisters(58), modBUSRegisters(59))
        XTPVariables.PCBTempOffset = RegK(modBUSRegisters(60))

        XTPVariables.HoursOfOperation = modBUSRegisters(63)

        ' The live gas percentage feeds the main display, chart channel 0 and the calibration
        ' window.
        XTPVariables.O2pcnt_NO_Hsr = RegG(modBUSRegisters(70))

        ' The cell temperature feeds the main display and chart channel 1.
        XTPVariables.CellTemp = RegF(modBUSRegisters(72))

        XTPVariables.PCBTemp = RegK(modBUSRegisters(73))
        XTPVariables.AtmosPressure = modBUSRegisters(74)
        XTPVariables.mA1InputIn_pcnt = RegF(modBUSRegisters(75))
        XTPVariables.mA2Input = RegF(modBUSRegisters(76))

        ' Status bits from index 77 drive the error LED, the heater flash and the error window.
        GetMyStatus(modBUSRegisters(77))

        ' Index 79 is read twice: its upper part gives the seconds here, and its low byte gives
        ' the day in the date.
        XTPVariables.InstrumentTime = GetInstrumentTime(modBUSRegisters(78), modBUSRegisters(79))
        XTPVariables.InstrumentDate = GetInstrumentDate(modBUSRegisters(79), modBUSRegisters(80))


        XTPVariables.Vcomp = modBUSRegisters(83)
        ' Firmware text uses RegG scaling, so 20105 gives "1.05".
        XTPVariables.Firmware = CStr(RegG(modBUSRegisters(84)))

        XTPVariables.LiveADC2_O2 = modBUSRegisters(85)
        XTPVariables.LiveADC_mAInput1 = modBUSRegisters(86)
        XTPVariables.LiveADC_mAInput2 = modBUSRegisters(87)
        XTPVariables.LiveADC_CellTemp = modBUSRegisters(88)
        XTPVariables.LiveADC_Pressure = modBUSRegisters(89)
        XTPVariables.LiveADC_PcbTemp = modBUSRegisters(90)

        ' Index 91 is the last of the 92 registers read.
        XTPVariables.PcntO2NoFieldCal = RegG(modBUSRegisters(91))

    End Sub

    Private Sub ProcessPressure()

    End Sub

    ''' <summary>
    ''' Shows "err" when the cell temperature sensor is flagged. A unit of "°K" contains K and is
    ''' shown as a plain "K", while °C and °F are shown as stored.
    ''' </summary>
    Private Sub ProcessCellTemp()

        If XTPVariables.MyStatus.CellTempSensorError = True Then
            lblCELLTEMP.Text = "err"
        Else
            lblCELLTEMP.Text = FormatNumber(XTPVariables.CellTemp, 1, TriState.True, TriState.False, TriState.UseDefault)
        End If

        If InStr(XTPVariables.Units.TempUnit, "K") <> 0 Then
            lblCELL_T_UNITS.Text = "K"
        Else
            lblCELL_T_UNITS.Text = XTPVariables.Units.TempUnit
        End If

    End Sub

    ''' <summary>
    ''' Shows the external sensor on mA input 2. The unit is chosen from the sensor type and then
    ''' followed by the type in lower case, so Pressure with bara shows "bara (pressure)". An
    ''' out-of-range flag replaces the value with "Err".
    ''' </summary>
    Private Sub ProcessmA2Input()
        '--- assume mA2 is always an external sensor

        If XTPVariables.Units.ExtSensorParameter = "None" Then
            lblEXTSENVALUE.Text = "Off"
            lblEXTSENSORUNIT.Visible = False

        Else

            If XTPVariables.Units.ExtSensorParameter = "Dew point" _
            Or XTPVariables.Units.ExtSensorParameter = "Temperature" Then
                lblEXTSENSORUNIT.Text = XTPVariables.Units.TempUnit

            ElseIf XTPVariables.Units.ExtSensorParameter = "Pressure" Then
                lblEXTSENSORUNIT.Text = XTPVariables.Units.ExPressureUnit

            ElseIf XTPVariables.Units.ExtSensorParameter = "Other" Then
                lblEXTSENSORUNIT.Text = "%"

            End If

            lblEXTSENSORUNIT.Text = lblEXTSENSORUNIT.Text & " (" & LCase(XTPVariables.Units.ExtSensorParameter) & ")"
            lblEXTSENSORUNIT.Visible = True

            If XTPVariables.MyStatus.InputmA2OutOfRange = True Then
                lblEXTSENVALUE.Text = "Err"
            Else

                lblEXTSENVALUE.Text = FormatNumber(CSng(XTPVariables.mA2Input), 1, TriState.True, TriState.False, TriState.UseDefault)
            End If

        End If

    End Sub

    Private Sub ProcessmA1Input()
        '--- if channel 1 external compensation is switched off, display Off
        If XTPVariables.MySettings.Ch1CompOn = "Off" Then
            lblCOMPINPUT.Text = "Off"

        Else
            'display error state or formatted value
            If XTPVariables.MyStatus.InputmA1OutOfRange = True Then
                lblCOMPINPUT.Text = "Err"
            Else
                lblCOMPINPUT.Text = FormatNumber(CSng(XTPVariables.mA1InputIn_pcnt), 1, TriState.True, TriState.False, TriState.UseDefault)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the main screen from the decoded values. It also renames chart channel 0 and
    ''' labels in frmCHARTOPTIONS and frmREADONLYPARAMS after the gas name, so they follow the
    ''' instrument's gas type.
    ''' </summary>
    Private Sub UpdateMainValues()

        lblGAS.Text = XTPVariables.GasTypeAsString
        lblBACKGAS.Text = XTPVariables.BackGasAsString

        '--- rename channel1 in the chart to the gas name - v1.0.0.5
        Chart.SetChannelTitle(0, lblGAS.Text)
        'refresh this - v1.0.0.5
        Chart.Refresh()

        '--- update dynamic labels in display selection frmChartOptions - v1.0.0.5
        frmCHARTOPTIONS.chkOXYGEN_NOHSR.Text = "Show " & lblGAS.Text

        '--- update dynamic labels in live parameters frmReadOnly - v1.0.0.5
        frmREADONLYPARAMS.lblGASZERO.Text = lblGAS.Text & " range zero"
        frmREADONLYPARAMS.lblGASSPAN.Text = lblGAS.Text & " range span"

        Dim NumDPs As Integer

        ' Below 10 the value gets two decimals, so 9.876 shows as "9.88"; from 10 up it gets one,
        ' so 20.94 shows as "20.9".
        If XTPVariables.O2pcnt_NO_Hsr < 10 Then
            '--- always show 2 dp's when under 10.00%
            NumDPs = 2
        Else
            '--- 1 dp once at 10% O2 and above
            NumDPs = 1
        End If

        lblOXYGEN.Text = FormatNumber(XTPVariables.O2pcnt_NO_Hsr, NumDPs, TriState.True, TriState.False, TriState.UseDefault)

        ProcessCellTemp()

        ' The PCB temperature is shown as a whole number, with the same plain "K" rule for its
        ' unit as the cell temperature.
        lblPCBTEMP.Text = FormatNumber(XTPVariables.PCBTemp, 0, TriState.True, TriState.False, TriState.UseDefault)

        If InStr(XTPVariables.Units.TempUnit, "K") <> 0 Then
            lblPCB_T_UNITS.Text = "K"
        Else
            lblPCB_T_UNITS.Text = XTPVariables.Units.TempUnit
        End If


        ProcessPressure()

        ProcessmA1Input()

        ProcessmA2Input()

        ' The error window is updated on every successful poll, whether it is shown or not.
        frmERRORS.UpdateWithErrors()

    End Sub

    ''' <summary>
    ''' Formats with a leading zero for values below 1, a minus sign rather than parentheses for
    ''' negatives, and the default digit grouping.
    ''' </summary>
    Private Function FormatReal(ByVal Value As Single, ByVal NumDps As Integer) As String

        FormatReal = FormatNumber(Value, NumDps, TriState.True, TriState.False, TriState.UseDefault)

    End Function

    Private Sub GetOxygen(ByVal Value As Single)


    End Sub

    ''' <summary>
    ''' Joins two 16-bit registers into one 32-bit pattern, high register first, as 8 lowercase hex
    ''' digits for ConvertHexToSingle. High 16256 (&amp;H3F80) with low 0 gives "3f800000" and so
    ''' 1.0, returned in its string form.
    ''' </summary>
    Private Function ConvertRegsToSingle(ByVal HighReg As Long, ByVal LowReg As Long) As String

        Dim HexValue As String
        Dim SingleVal As String


        'get the 8 digit HexValue from the high and low regs

        HexValue = ((HighReg * 65536) + LowReg).ToString("x8")

        SingleVal = ConvertHexToSingle(HexValue)

        ConvertRegsToSingle = SingleVal


    End Function

    ''' <summary>
    ''' Lets the form be dragged by PictureBox1. On press it stores the cursor's offset from the
    ''' form's top-left corner; with Left at 100 and the cursor at X 150, Mousex becomes 50.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Drag = True
        Mousex = Cursor.Position.X - Left
        Mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Only while the button is held; the form moves so the offset stays the same, so moving
        ' the cursor to X 200 sets Left to 150.
        If Drag Then
            Top = Cursor.Position.Y - Mousey
            Left = Cursor.Position.X - Mousex
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        Drag = False
    End Sub

    ''' <summary>
    ''' Dims all six chart toolbar buttons, then makes the chosen one white and gives it focus, so
    ''' exactly one button looks active.
    ''' </summary>
    Private Sub MakeWhiteForeColor(ByVal WhichButton As Button)

        btnPLOT.ForeColor = Color.DarkGray
        btnSCROLLX.ForeColor = Color.DarkGray
        btnSCROLLY.ForeColor = Color.DarkGray
        btnSIZEX.ForeColor = Color.DarkGray
        btnSIZEY.ForeColor = Color.DarkGray
        btnZOOM.ForeColor = Color.DarkGray

        WhichButton.ForeColor = Color.White
        WhichButton.Focus()

    End Sub
    ''' <summary>
    ''' Each mode button sets the chart toolbar mode, highlights itself and stores the cursor that
    ''' matches the mode.
    ''' </summary>
    Private Sub btnPLOT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPLOT.Click

        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modePlot
        MakeWhiteForeColor(btnPLOT)
        ChartCursor = Cursors.Default

    End Sub

    Private Sub btnSCROLLX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSCROLLX.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modeScrollX
        MakeWhiteForeColor(btnSCROLLX)
        ChartCursor = Cursors.SizeWE
    End Sub

    ''' <summary>
    ''' Returns to the connection console. It hides the companion windows, optionally asks for
    ''' confirmation, then stops logging along with the polling, per-second and LED timers, so no
    ''' poll, log entry or LED tick runs while disconnected. If the prompt is cancelled, everything
    ''' keeps running, but those three windows stay hidden.
    ''' </summary>
    Public Sub ConnectMe(ByVal ShowAreYouSure As Boolean)

        Dim Response As MsgBoxResult

        frmLOGGING.Hide()
        frmCONNECT.Hide()
        frmCHARTOPTIONS.Hide()

        If ShowAreYouSure = True Then
            Response = MsgBox("Are you sure you want to launch the connection console?" & _
            vbCr & vbCr & "Click OK to launch the connection console.", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Connection console")
        Else
            Response = MsgBoxResult.Ok
        End If

        ' vbOK has the same value as MsgBoxResult.Ok, so both paths pass this comparison.
        If Response = vbOK Then

            frmLOGGING.StopLogging()

            tmrLEDS.Enabled = False
            tmrSECOND.Enabled = False
            tmrGETDATA.Enabled = False

            Me.Hide()
            frmCONNECT.Show()

        End If

    End Sub

    Private Sub btnCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONNECT.Click
        ConnectMe(True)
    End Sub

    Private Sub btnSCROLLY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSCROLLY.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modeScrollY
        MakeWhiteForeColor(btnSCROLLY)
        ChartCursor = Cursors.SizeNS
    End Sub

    Private Sub btnSIZEX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSIZEX.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modeSizeX
        MakeWhiteForeColor(btnSIZEX)
        ChartCursor = Cursors.SizeWE
    End Sub

    Private Sub btnSIZEY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSIZEY.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modeSizeY
        MakeWhiteForeColor(btnSIZEY)
        ChartCursor = Cursors.SizeNS
    End Sub

    Private Sub btnZOOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZOOM.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modeZoomBox
        MakeWhiteForeColor(btnZOOM)
        ChartCursor = Cursors.Cross
    End Sub

    Private Sub btnQUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQUIT.Click
        ExitApp()
    End Sub

    Private Sub Chart_MouseCaptureChanged(sender As Object, e As EventArgs) Handles Chart.MouseCaptureChanged

    End Sub

    Private Sub Chart_OnModeChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart.OnModeChange

    End Sub

    ''' <summary>
    ''' Reapplies the current mode's cursor. Button value 2 is the right button in the ActiveX mouse
    ''' convention, and it opens the chart context menu at the click point in chart coordinates.
    ''' </summary>
    Private Sub Chart_OnMouseDown(ByVal sender As System.Object, ByVal e As AxiStripChartXControl.IiStripChartXEvents_OnMouseDownEvent) Handles Chart.OnMouseDown

        Cursor.Current = ChartCursor
        If e.button = 2 Then
            popupMenuCHART.Show(Chart, e.x, e.y)
        End If

    End Sub

    Private Sub Chart_OnMouseMove(ByVal sender As Object, ByVal e As AxiStripChartXControl.IiStripChartXEvents_OnMouseMoveEvent) Handles Chart.OnMouseMove
        Cursor.Current = ChartCursor

    End Sub

    Private Sub btnOPTIONS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOPTIONS.Click
        frmCHARTOPTIONS.Show()
        frmCHARTOPTIONS.BringToFront()
    End Sub

    ''' <summary>
    ''' Per-second worker. It disables itself while working and acts only when the wall-clock second
    ''' differs from the last pass. Each new second advances the chart counter, checks the delayed
    ''' start and stop, and advances the logging counter.
    ''' </summary>
    Private Sub tmrSECOND_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSECOND.Tick

        If tmrSECOND.Enabled = False Then Exit Sub

        tmrSECOND.Enabled = False

        If Now.Second <> Me.PreviousSecond Then

            ' With ChartInterval at 5, the chart gets a sample on every fifth distinct second.
            ChartingCounter = ChartingCounter + 1

            If ChartingCounter >= ChartInterval Then
                ChartingCounter = 0
                UpdateChart()
            End If

            ' A delayed start fires when it is armed and logging has not started yet, as soon as
            ' the current date, hour and minute all equal the start time. Because the minute must
            ' match exactly, the start does not happen if no pass lands in that minute.
            If XTPLogging.DelayedStart = True And XTPLogging.LoggingStarted = False And XTPLogging.LoggingStartTriggered = True Then

                If XTPLogging.DelayStartTime.Date = Now.Date And _
                    XTPLogging.DelayStartTime.Hour = Now.Hour And _
                    XTPLogging.DelayStartTime.Minute = Now.Minute Then
                    XTPLogging.LoggingStarted = True
                    txtLOGGING_INFO.Text = "LOGGING"
                    txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen

                    frmLOGGING.Label6.ForeColor = Color.MediumSeaGreen
                    frmLOGGING.Label6.Text = "LOGGING"

                    frmLOGGING.InitLogFile(XTPLogging.LogFileName)

                    frmLOGGING.btnVIEWLOG.Enabled = True
                End If
            End If

            If XTPLogging.LoggingStarted = True Then

                If XTPLogging.DelayedStop = True Then

                    ' The delayed stop needs the same date and hour, but its minute only needs to
                    ' be at or after the stop minute, so it can fire at any later point within
                    ' that hour.
                    If Now.Date = XTPLogging.DelayStopTime.Date And _
                        Now.Hour = XTPLogging.DelayStopTime.Hour And _
                        Now.Minute >= XTPLogging.DelayStopTime.Minute Then

                        frmLOGGING.StopLogging()

                        frmLOGGING.btnVIEWLOG.Enabled = False

                        ' Returns before PreviousSecond is updated and before the timer is
                        ' re-enabled, so tmrSECOND stays off; the next successful poll in
                        ' DoWholeProcess switches it back on.
                        Exit Sub

                    End If
                End If
            End If


            If XTPLogging.LoggingStarted = True Then
                XTPLogging.LoggingCounter += 1
                ' With LoggingInterval at 10, one log line is written for every 10 counted
                ' seconds.
                If XTPLogging.LoggingCounter >= XTPLogging.LoggingInterval Then
                    XTPLogging.LoggingCounter = 0
                    'LastDate,LogDate (string), LastTime,LogTime (string)
                    XTPLogging.LogDate = Now.Date
                    ' The time fields are not padded, so five past nine and three seconds becomes
                    ' "9:5:3".
                    XTPLogging.LogTime = CStr(Now.TimeOfDay.Hours) & ":" & CStr(Now.TimeOfDay.Minutes) & ":" & CStr(Now.TimeOfDay.Seconds)

                    AppendToLogFile("")
                End If
            End If

        End If

        ' Stored on every pass, including passes where the second had not changed.
        PreviousSecond = Now.Second

        tmrSECOND.Enabled = True

    End Sub

    Private Sub btnLOGGING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLOGGING.Click
        frmLOGGING.Show()
        frmLOGGING.PrepareLogWindow(XTPLogging.LoggingStartTriggered)
        frmLOGGING.BringToFront()
    End Sub

    ''' <summary>
    ''' One-shot timer. A successful poll enables it, and its first tick turns the comms LED off and
    ''' disables itself, giving one short blink per read.
    ''' </summary>
    Private Sub tmrRX_LED_Tick(sender As Object, e As EventArgs) Handles tmrRX_LED.Tick

        tmrRX_LED.Enabled = False
        LEDState(LED.COMMS, False)

    End Sub


    Private Sub btnSETUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSETUP.Click
        'just show it without being modal
        frmPARAMETERS.Show()
        frmPARAMETERS.BringToFront()
        frmPARAMETERS.ParamWindowLoaded = True
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter

    End Sub

    Private Sub btnHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHELP.Click

        ' Opens help topic "130" from the help file set on frmCONNECT.HelpProvider1.
        Help.ShowHelp(Me, frmCONNECT.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "130")

    End Sub

    Private Sub btnABOUT_Click(sender As Object, e As EventArgs) Handles btnABOUT.Click

        Dim S As String

        ' The About text is built with tabs between captions and values, and the version comes
        ' from Application.ProductVersion.
        S = "Software name" & vbTab & "XTC 601 Application Software" & _
        vbCr & vbCr & "Software number" & vbTab & "36247" & _
        vbCr & vbCr & "Software version" & vbTab & Application.ProductVersion.Trim

        MsgBox(S, MsgBoxStyle.OkOnly, "About")


    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        frmCHARTOPTIONS.Show()
    End Sub

    ''' <summary>
    ''' Same axis reset as InitChart without clearing channels, plus an explicit Refresh and a
    ''' return to the default cursor.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'this is plot all
        Chart.XAxisMax = 10 / 60 / 24
        Chart.XAxisMin = 0.0#
        Chart.EnableDataDrawMinMax = True
        Chart.AddIndexTimeNow()
        Chart.RepaintAll()
        Chart.Refresh()
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.modePlot
        ChartCursor = Cursors.Default
        MakeWhiteForeColor(btnPLOT)
    End Sub

    ''' <summary>
    ''' While the cell is not yet stable, the heater picture's visibility flips on each tick. A
    ''' sensor error or a stable cell hides it, and the error case is checked first.
    ''' </summary>
    Private Sub tmrFLASH_HEATING_Tick(sender As Object, e As EventArgs) Handles tmrFLASH_HEATING.Tick

        '--- flashes the cell temp heater orange whilst cell is busy warming up
        If XTPVariables.MyStatus.CellTempSensorError = True Then
            picHEATER.Visible = False
        ElseIf XTPVariables.MyStatus.CellTempNotStable = True Then
            picHEATER.Visible = Not picHEATER.Visible
        Else
            picHEATER.Visible = False
        End If

    End Sub

    Private Sub lblERRLINK_Click(sender As Object, e As EventArgs) Handles lblERRLINK.Click

        frmERRORS.Show()
        frmERRORS.BringToFront()

    End Sub

    Private Sub lblEXTSENVALUE_Click(sender As Object, e As EventArgs) Handles lblEXTSENVALUE.Click

    End Sub

End Class
