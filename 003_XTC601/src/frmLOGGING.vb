''' <summary>
''' Drives the logging settings window: a log filename is picked by auto-generation or a save
''' dialog, the START button arms logging with an interval and optional scheduled start and stop
''' times, and STOP resets the window. Run state lives outside the form in XTPLogging fields and the
''' CanStartLogging flag: the filename handlers set them, PrepareLogWindow reads them to enable the
''' buttons, btnSTART_Click checks and fills them, and StopLogging clears them. For an immediate
''' start the form writes the tab-delimited log file header itself. For a scheduled start it only
''' records the start time in XTPLogging and sets XTPLogging.DelayedStart. btnCLOSE and Button3 only
''' hide the form, so control states persist between showings.
''' </summary>
Public Class frmLOGGING

    ''' <summary>
    ''' Enabling also turns the text green; disabling leaves the colour as it was.
    ''' </summary>
    Private Sub StartButton(ByVal Enable As Boolean)
        If Enable = True Then
            btnSTART.ForeColor = Color.Green
            btnSTART.Enabled = True
        Else
            btnSTART.Enabled = False
        End If
    End Sub

    Private Sub frmLOGGING_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub frmLOGGING_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus

    End Sub

    ''' <summary>
    ''' Sets START and STOP from the logging state. While a start has been triggered, only STOP is
    ''' usable. Otherwise STOP is off and START follows CanStartLogging, which only a successfully
    ''' chosen filename sets to True.
    ''' </summary>
    Public Sub PrepareLogWindow(ByVal LoggingOrNot As Boolean)

        If LoggingOrNot = True Then
            btnSTART.Enabled = False
            btnSTOP.Enabled = True
        Else
            If CanStartLogging = True Then
                btnSTART.Enabled = True
            Else
                btnSTART.Enabled = False
            End If
            btnSTOP.Enabled = False

            If XTPLogging.LogFileName = "" Then
            Else
            End If
        End If

    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Asks the main form for a new filename, stores it as the shared log filename and shows it in
    ''' the text box. The text box is blanked first, so the old name is not shown while the new one
    ''' is fetched.
    ''' </summary>
    Private Sub btnAUTOGENERATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAUTOGENERATE.Click

        txtLOGFILENAME.Text = ""
        Delay(1)
        XTPLogging.LogFileName = frmMAIN.GetLogFile(Nothing)
        txtLOGFILENAME.Text = XTPLogging.LogFileName
        ' Only the first valid name after a stop re-enables START. A later regenerate just
        ' replaces the name, because CanStartLogging is then already True.
        If XTPLogging.LoggingStartTriggered = False And CanStartLogging = False Then
            CanStartLogging = True
            Call PrepareLogWindow(XTPLogging.LoggingStartTriggered)
        End If

    End Sub

    ''' <summary>
    ''' The tooltip is reset on each mouse entry so it always shows the filename currently in the
    ''' box.
    ''' </summary>
    Private Sub txtLOGFILENAME_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLOGFILENAME.MouseEnter

        ToolTip1.ToolTipTitle = "Log filename"
        ToolTip1.SetToolTip(txtLOGFILENAME, txtLOGFILENAME.Text)

    End Sub

    Private Sub txtLOGFILENAME_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtLOGFILENAME.MouseMove

    End Sub

    Private Sub txtLOGFILENAME_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLOGFILENAME.TextChanged

    End Sub

    ''' <summary>
    ''' Lets the user pick a log file path, starting in the "Log files" folder under the application
    ''' directory. Cancelling the dialog leaves everything unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        saveDIALOG.InitialDirectory = Application.StartupPath & "\Log files\"
        If saveDIALOG.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The chosen name is stored before the length test. A name of five characters or fewer
        ' still replaces the shared filename, but it neither appears in the text box nor enables
        ' START.
        XTPLogging.LogFileName = saveDIALOG.FileName
        ' This is the same over-five-characters rule that btnSTART_Click applies, so a name
        ' accepted here also passes the START check.
        If Len(XTPLogging.LogFileName) > 5 Then
            txtLOGFILENAME.Text = XTPLogging.LogFileName
            If XTPLogging.LoggingStartTriggered = False And CanStartLogging = False Then
                CanStartLogging = True
                Call PrepareLogWindow(XTPLogging.LoggingStartTriggered)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clearing first keeps the list from doubling if Load runs again. The preset must match a
    ''' GetLogInterval case exactly, because that function matches on the item text.
    ''' </summary>
    Private Sub frmLOGGING_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        comboINTERVAL.Items.Clear()
        comboINTERVAL.Items.Add("5 seconds")
        comboINTERVAL.Items.Add("10 seconds")
        comboINTERVAL.Items.Add("30 seconds")
        comboINTERVAL.Items.Add("1 minute")
        ' Selecting an item raises SelectedIndexChanged, so the shared logging interval becomes 5
        ' as soon as the form loads.
        comboINTERVAL.SelectedItem = "5 seconds"

    End Sub

    ''' <summary>
    ''' A checked radioSTART means start immediately, so the start picker is locked. Otherwise the
    ''' picker becomes editable.
    ''' </summary>
    Private Sub radioSTART_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTART.CheckedChanged

        If radioSTART.Checked = True Then
            dtPICK_START.Enabled = False
        Else
            dtPICK_START.Enabled = True
            ' The picker is preset a minute beyond the earliest start the START check accepts, so
            ' the preset still passes that check when START is clicked within the minute.
            dtPICK_START.Value = DateTime.Now.AddMinutes(2)
        End If

    End Sub

    ''' <summary>
    ''' A checked radioSTOP means no automatic stop. Otherwise the stop picker is preset one hour
    ''' ahead, well past the one-minute minimum checked at START.
    ''' </summary>
    Private Sub radioSTOP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTOP.CheckedChanged

        If radioSTOP.Checked = True Then
            dtPICK_STOP.Enabled = False
        Else
            dtPICK_STOP.Enabled = True
            dtPICK_STOP.Value = DateTime.Now.AddHours(1)
        End If

    End Sub

    ''' <summary>
    ''' Locks or unlocks every filename and schedule control together, so the settings cannot change
    ''' while logging is armed.
    ''' </summary>
    Private Sub DisableControls(ByVal Disable As Boolean)
        If Disable = True Then

            Panel1.Enabled = False
            Panel2.Enabled = False
            dtPICK_START.Enabled = False
            dtPICK_STOP.Enabled = False
            Button2.Enabled = False
            btnAUTOGENERATE.Enabled = False

        Else

            Panel1.Enabled = True
            Panel2.Enabled = True
            dtPICK_START.Enabled = True
            dtPICK_STOP.Enabled = True
            Button2.Enabled = True
            btnAUTOGENERATE.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Two checks run in turn: the text box must hold a real name, and then the shared state must
    ''' hold a usable filename with no start already triggered. If the second check fails, the click
    ''' does nothing and shows no message.
    ''' </summary>
    Private Sub btnSTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTART.Click
        'do start
        If Len(txtLOGFILENAME.Text) <= 5 Or txtLOGFILENAME.Text = "<none>" Then
            MsgBox("Invalid log filename", MsgBoxStyle.Critical, "Log filename error")
            Exit Sub
        End If
        If Len(XTPLogging.LogFileName) > 5 And XTPLogging.LogFileName <> "<none>" And XTPLogging.LoggingStartTriggered = False And CanStartLogging = True Then
            'we have a filename and have not triggered start command


            If radioSTOPDELAY.Checked Then
                ' With an automatic stop and an immediate start, only the stop time is tested
                ' against now. For example, at 10:00:30 a stop time of 10:01:10 is rejected
                ' because it is before 10:01:30.
                If radioSTART.Checked Then
                    If dtPICK_STOP.Value < DateTime.Now.AddMinutes(1) Then
                        MsgBox("Auto stop time must be at least 1 minute later than now.", MsgBoxStyle.Critical, "Auto stop error")
                        Exit Sub
                    End If
                Else
                    ' With both times scheduled, the start must be at least a minute ahead of now
                    ' and the stop at least a minute after the start. For example, a start of
                    ' 10:05 with a stop of 10:05:40 fails the second test.
                    If dtPICK_START.Value < DateTime.Now.AddMinutes(1) Then
                        MsgBox("Auto start time must be at least 1 minute later than now.", MsgBoxStyle.Critical, "Auto start error")
                        Exit Sub
                    End If
                    If dtPICK_STOP.Value < dtPICK_START.Value.AddMinutes(1) Then
                        MsgBox("Auto stop time must be at least 1 minute later than auto start time.", MsgBoxStyle.Critical, "Auto start/stop error")
                        Exit Sub
                    End If
                End If

            Else
                If radioSTARTDELAY.Checked Then
                    If dtPICK_START.Value < DateTime.Now.AddMinutes(1) Then
                        MsgBox("Auto start time must be at least 1 minute later than now.", MsgBoxStyle.Critical, "Auto start error")
                        Exit Sub
                    End If
                Else
                    'not measuring, start when start is clicked
                End If
            End If

            ' The interval is read again here, so the combo selection at the moment of clicking is
            ' the one used.
            XTPLogging.LoggingInterval = GetLogInterval()

            If radioSTOPDELAY.Checked Then
                'a stop time/date has been set

                XTPLogging.DelayStopTime = dtPICK_STOP.Value
                XTPLogging.DelayedStop = True
            Else
                XTPLogging.DelayedStop = False
            End If

            If radioSTARTDELAY.Checked Then
                'a start time/date has been set
                XTPLogging.DelayStartTime = dtPICK_START.Value
                XTPLogging.DelayedStart = True

                Label6.ForeColor = Color.Olive
                ' The minute is padded to two digits (9:05, not 9:5), but the hour is not.
                Label6.Text = "LOGGING DUE TO START ON:  " & XTPLogging.DelayStartTime.Date & "  at  " & XTPLogging.DelayStartTime.Hour & ":" & XTPLogging.DelayStartTime.Minute.ToString("00")

                frmMAIN.txtLOGGING_INFO.ForeColor = Color.Olive
                frmMAIN.txtLOGGING_INFO.Text = "LOGGING DUE TO START ON:" & vbNewLine & XTPLogging.DelayStartTime.Date & "  at  " & XTPLogging.DelayStartTime.Hour & ":" & XTPLogging.DelayStartTime.Minute.ToString("00")
            Else
                ' Immediate start: LoggingStarted is set and the log file is created now. A
                ' scheduled start leaves LoggingStarted untouched, does not write the file here
                ' and keeps the view button disabled.
                XTPLogging.DelayedStart = False
                XTPLogging.LoggingStarted = True

                frmMAIN.txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen
                frmMAIN.txtLOGGING_INFO.Text = "LOGGING"

                Label6.ForeColor = Color.MediumSeaGreen
                Label6.Text = "LOGGING"

                ' InitLogFile overwrites any existing file of that name. If the file cannot be
                ' created, the exception leaves this handler after the state above has already
                ' been set.
                Call InitLogFile(XTPLogging.LogFileName)
                btnVIEWLOG.Enabled = True
            End If


            ' Set for both immediate and scheduled starts. PrepareLogWindow and the filename
            ' handlers read it to stop a second arming until StopLogging clears it.
            XTPLogging.LoggingStartTriggered = True

            btnSTART.Enabled = False
            btnSTOP.Enabled = True

            DisableControls(True)

            Button3.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Creates or truncates the file, encoded with Windows code page 1252, and writes the header.
    ''' This is a title, the unit and gas settings, a key explaining each column, two blank lines
    ''' and a tab-separated header row of 17 columns from Date to Comments. The pressure-unit line
    ''' appears only when the external sensor parameter is exactly "Pressure", so the number of
    ''' header lines varies.
    ''' </summary>
    Public Sub InitLogFile(ByVal fileName As String)

        Dim objWriter As New System.IO.StreamWriter(fileName, False, System.Text.Encoding.GetEncoding(1252))

        Dim delimit As String
        delimit = vbTab

        objWriter.WriteLine("XTC log file")
        objWriter.WriteLine("")
        objWriter.WriteLine("Temperature unit:" & delimit & XTPVariables.Units.TempUnit)
        objWriter.WriteLine("Ext. sensor type:" & delimit & XTPVariables.Units.ExtSensorParameter)

        If XTPVariables.Units.ExtSensorParameter = "Pressure" Then
            objWriter.WriteLine("Ext. pressure unit:" & delimit & XTPVariables.Units.ExPressureUnit)
        End If
        objWriter.WriteLine("Back gas:" & delimit & XTPVariables.BackGasAsString)

        objWriter.WriteLine("")
        objWriter.WriteLine("KEY ------------------------------------------------------------------------------------------------------------------------------")
        objWriter.WriteLine("")

        objWriter.WriteLine("Cell T." & Chr(9) & Chr(9) & "Cell temperature in " & XTPVariables.Units.TempUnit)

        objWriter.WriteLine("AL2" & Chr(9) & Chr(9) & "Alarm 2 state (ON or OFF) ON = Measurement higher than Alarm 2 set point")
        objWriter.WriteLine("AL1" & Chr(9) & Chr(9) & "Alarm 1 state (ON or OFF) ON = Measurement lower than Alarm 1 set point")

        objWriter.WriteLine("Ext. comp. err." & Chr(9) & Chr(9) & "External compensation error (TRUE or FALSE) TRUE = ERROR")
        objWriter.WriteLine("Ext. sens. err." & Chr(9) & Chr(9) & "External sensor error (TRUE or FALSE) TRUE = ERROR")

        objWriter.WriteLine("Cell T. stable" & Chr(9) & Chr(9) & "Cell temperature stable (TRUE or FALSE) TRUE = STABLE")
        objWriter.WriteLine("Cell T. error" & Chr(9) & Chr(9) & "Cell temperature error (TRUE or FALSE) TRUE = ERROR")

        objWriter.WriteLine("Sens. err." & Chr(9) & Chr(9) & "Sensor error (TRUE or FALSE) TRUE = ERROR")

        objWriter.WriteLine("Field cal." & Chr(9) & Chr(9) & "Field calibration state (ON or OFF)")

        objWriter.WriteLine("Ext. comp." & Chr(9) & Chr(9) & "External compensation state (ON or OFF)")
        objWriter.WriteLine("Int. gas comp." & Chr(9) & Chr(9) & "Interference gas compensation state (ON or OFF)")
        objWriter.WriteLine("Ext. sens. val." & Chr(9) & Chr(9) & "External sensor value")


        objWriter.WriteLine("")
        objWriter.WriteLine("")

        objWriter.WriteLine("Date" & delimit & "Time" & delimit & "Gas value" & delimit & "Gas type" & delimit & _
                            "Cell T." & delimit & _
                            "AL2" & delimit & _
                            "AL1" & delimit & _
                            "Ext. comp. err." & delimit & _
                            "Ext. sens. err." & delimit & _
                            "Cell T. stable" & delimit & _
                            "Cell T. error" & delimit & _
                            "Sens. err." & delimit & _
                            "Field cal." & delimit & _
                            "Ext. comp." & delimit & _
                            "Int. gas comp." & delimit & _
                            "Ext. sens. val." & delimit & _
                            "Comments")


        objWriter.Flush()
        objWriter.Close()

    End Sub

    Public Sub StopLogging()
        CanStartLogging = False
        XTPLogging.LoggingStarted = False
        XTPLogging.LoggingStartTriggered = False
        frmMAIN.txtLOGGING_INFO.ForeColor = Color.Firebrick
        frmMAIN.txtLOGGING_INFO.Text = "NOT LOGGING"

        Label6.ForeColor = Color.Firebrick
        Label6.Text = "NOT LOGGING"

        txtLOGFILENAME.Text = "<none>"

        ' Checking these radios raises their CheckedChanged handlers, which lock the pickers and
        ' clear any scheduled-time editing.
        radioSTART.Checked = True
        radioSTOP.Checked = True

        DisableControls(False)
        ' These must follow DisableControls(False), which just re-enabled both pickers.
        dtPICK_START.Enabled = False
        dtPICK_STOP.Enabled = False

        btnSTOP.Enabled = False
        btnSTART.Enabled = False

        btnVIEWLOG.Enabled = False
    End Sub

    Private Sub btnSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTOP.Click

        ' Only a Yes answer stops logging; No leaves everything running.
        Dim q As MsgBoxResult = MsgBox("Are you sure you want to stop logging?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Logging")
        If q = MsgBoxResult.No Then

        Else

            Call StopLogging()

        End If

    End Sub

    Private Sub radioSTARTDELAY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTARTDELAY.CheckedChanged

    End Sub

    Private Sub btnAUTOGENERATE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAUTOGENERATE.MouseEnter

        ToolTip1.ToolTipTitle = "Auto generate filename"
        ToolTip1.SetToolTip(btnAUTOGENERATE, "Auto generates a log filename based on todays date/time." & vbCr & vbCr & "Auto generated logfiles are placed in: " & vbCr & Application.StartupPath & "\Log files\")


    End Sub

    Private Sub saveDIALOG_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles saveDIALOG.FileOk

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter

        ToolTip1.ToolTipTitle = "Choose filename"
        ToolTip1.SetToolTip(Button2, "Manually choose a log filename and path.")

    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter

        ToolTip1.ToolTipTitle = "Logfile viewer"
        ToolTip1.SetToolTip(Button3, "Launch the in-built logfile viewer window.")

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the help topic "140" from the help file configured on frmCONNECT's HelpProvider1.
        Help.ShowHelp(Me, frmCONNECT.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "140")
    End Sub

    Private Sub dtPICK_START_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtPICK_START.ValueChanged

    End Sub

    ''' <summary>
    ''' Maps the combo text to seconds, for example "1 minute" gives 60. If no listed item is
    ''' selected, no case matches and the function returns the Integer default of 0.
    ''' </summary>
    Private Function GetLogInterval() As Integer

        Select Case comboINTERVAL.SelectedItem
            Case "5 seconds"
                Return 5
            Case "10 seconds"
                Return 10
            Case "30 seconds"
                Return 30
            Case "1 minute"
                Return 60
        End Select

    End Function

    ''' <summary>
    ''' The shared interval follows the combo immediately, not only when START is clicked.
    ''' </summary>
    Private Sub comboINTERVAL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboINTERVAL.SelectedIndexChanged
        XTPLogging.LoggingInterval = GetLogInterval()
    End Sub

    ''' <summary>
    ''' Opens the current log file in Notepad. The outer Catch runs only if Notepad cannot be
    ''' launched, and then offers the log folder in Explorer instead.
    ''' </summary>
    Private Sub btnVIEWLOG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVIEWLOG.Click

        Try
            System.Diagnostics.Process.Start("notepad.exe", XTPLogging.LogFileName)
        Catch ex As Exception
            Dim q As MsgBoxResult = MsgBox("There was a problem opening Windows notepad." & vbCr & "Do you want to open a Windows explorer window and browse the logfiles instead?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Logfile viewer")
            If q = MsgBoxResult.Yes Then
                ' Reached only if notepad could not be started. Explorer is given the log folder.
                Try
                    System.Diagnostics.Process.Start("explorer.exe", Application.StartupPath & "\Log files\")
                Catch exExplorer As Exception
                    MsgBox("There was a problem opening Windows explorer.", MsgBoxStyle.Critical, "Logfile viewer")
                End Try
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The tooltip is rebuilt on each entry so it names whatever log file is current at that
    ''' moment.
    ''' </summary>
    Private Sub btnVIEWLOG_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVIEWLOG.MouseEnter

        ToolTip1.ToolTipTitle = "View logfile"
        ToolTip1.SetToolTip(btnVIEWLOG, "Click this button to launch Windows notepad and open the current logfile:" & vbCr & XTPLogging.LogFileName)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
