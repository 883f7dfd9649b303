' Lets the user edit instrument parameters and writes the changed ones to modBUS registers. Load
' fills the editors from XTPVariables and modBUSRegisters, then attaches the change handlers, each
' of which paints its control red through Modified. Red marks what ApplyValues writes, except the
' settings register, which it writes on every run that gets that far. btnAPPLY only arms
' tmrCHECKBUSY, which waits for GLOBALS.MyCommsStatus.CanIWrite, stops frmMAIN.tmrGETDATA polling
' and runs ApplyValues. ApplyValues turns each written control black on success and restarts
' polling at a 10 ms interval, while a changed address ends the session through frmMAIN.ConnectMe
' instead.
Partial Public Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Armed by btnAPPLY and polled until communications allow a write, so ApplyValues never starts
    ''' while the link is busy.
    ''' </summary>
    Public WithEvents tmrCHECKBUSY As System.Windows.Forms.Timer

    Public ParamWindowLoaded As Boolean
    ''' <summary>
    ''' Only ever cleared in this class (in New and after a successful defaults write), so it is set
    ''' True from outside; while True, ApplyValues asks to write the factory-defaults register.
    ''' </summary>
    Public SetDefaultsPending As Boolean

    ''' <summary>
    ''' Writes every red control to its register and returns True when at least one write failed,
    ''' False when all succeeded, on exception, or after an address change. A control whose write
    ''' fails stays red, so the next Apply retries it. Text editors go through CDbl, so non-numeric
    ''' text throws and lands in the Catch, skipping the writes after it.
    ''' </summary>
    Private Function ApplyValues() As Boolean
        Try
            ' anyerror becomes the return value; ok is reused for every write.
            Dim ok As Boolean, anyerror As Boolean = False
            Dim newvalue As Integer = 0

            ' With defaults pending, the spinner is shown later, only once the user confirms the
            ' defaults prompt.
            If SetDefaultsPending = False Then
                picSPINNER.Visible = True
                lblAPPLYCHANGES.Visible = True
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------

            If AmIRed(comboGASTYPE) Then
                ' The combo's index is written unchanged, so the item order must match the
                ' instrument's numbering; register 5 below works the same way.
                ok = WriteRegister(22, comboGASTYPE.SelectedIndex)
                If ok Then
                    comboGASTYPE.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(comboBACKGASTYPE) Then
                ok = WriteRegister(5, comboBACKGASTYPE.SelectedIndex)
                If ok Then
                    comboBACKGASTYPE.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(comboNAMUR) Then
                'First - get the current value
                newvalue = modBUSRegisters(27)
                ' Any item containing "low" in any case clears bit 4 (&H10); anything else sets
                ' it. Example: register 27 holding 27 (&H1B) with "low" gives 27 And &HFFEF = 11.
                If InStr(LCase(comboNAMUR.SelectedItem), "low") > 0 Then
                    newvalue = newvalue And &HFFEF 'Clear the bit
                Else
                    newvalue = newvalue Or &H10
                End If
                ok = WriteRegister(27, newvalue)
                If ok Then
                    comboNAMUR.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------


            If AmIRed(comboTEMPUNIT) Then
                'First - get the current value
                newvalue = modBUSRegisters(RegisterMap.UNITS) And &HFFFC
                ' InStr returns a position, so any nonzero value counts as True. Bits 0-1 of UNITS
                ' hold the unit: an item with "F" gives 1, one with "C" but no "F" gives 0,
                ' anything else gives 2. Load reads the combo index from these same two bits.
                If InStr(comboTEMPUNIT.SelectedItem, "F") Then
                    ok = WriteRegister(RegisterMap.UNITS, newvalue Or 1)
                Else
                    If InStr(comboTEMPUNIT.SelectedItem, "C") Then
                        ok = WriteRegister(RegisterMap.UNITS, newvalue)
                    Else
                        ok = WriteRegister(RegisterMap.UNITS, newvalue Or 2)
                    End If
                End If
                If ok Then
                    comboTEMPUNIT.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            ' Alarm 1 occupies bits 0-1 and alarm 2 bits 2-3 of register 27; the one not edited
            ' keeps the value held in modBUSRegisters(27).
            If AmIRed(comboALARM1) Or AmIRed(comboALARM2) Then
                'First - get the current values
                If AmIRed(comboALARM1) And AmIRed(comboALARM2) Then 'Just apply the values to both ALs
                    ' Example: alarm 1 index 2 and alarm 2 index 1 give 2 + (1 << 2) = 6.
                    newvalue = comboALARM1.SelectedIndex + (comboALARM2.SelectedIndex << 2)
                Else
                    If AmIRed(comboALARM1) And (AmIRed(comboALARM2) = False) Then 'Apply this value AND get AL2 contents
                        newvalue = comboALARM1.SelectedIndex + (modBUSRegisters(27) And 12)
                    Else 'Apply this value and get AL1 contents
                        If (AmIRed(comboALARM1) = False) And AmIRed(comboALARM2) Then
                            newvalue = (modBUSRegisters(27) And 3) + (comboALARM2.SelectedIndex << 2)
                        End If
                    End If
                End If
                ' &HFFF0 keeps bit 4 (NAMUR) and everything above it, so only the four alarm bits
                ' change. Example: 6 with register 27 at &H13 gives 6 + &H10 = &H16.
                newvalue = newvalue + (modBUSRegisters(27) And &HFFF0) 'Keep NAMUR and the bits above the alarms
                ok = WriteRegister(27, newvalue)
                If ok Then
                    comboALARM1.ForeColor = Color.Black
                    comboALARM2.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txtLOALSP) Then
                ' Setpoints go out scaled by 100 and offset by 20000, so negative values stay
                ' positive: 12.5 becomes 21250 and -5 becomes 19500. CInt rounds any third
                ' decimal.
                ok = WriteRegister(RegisterMap.ALARM_1, CInt(CDbl(txtLOALSP.Text) * 100) + 20000)
                If ok Then
                    txtLOALSP.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txtHIALSP) Then
                ok = WriteRegister(RegisterMap.ALARM_2, CInt(CDbl(txtHIALSP.Text) * 100) + 20000)
                If ok Then
                    txtHIALSP.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If


            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            If AmIRed(txtCHN2OPZ) Then
                ' Channel 2 output zero (register 56) and span (register 57) use the same x100 +
                ' 20000 encoding as the alarm setpoints.
                ok = WriteRegister(56, CInt(CDbl(txtCHN2OPZ.Text) * 100) + 20000)
                If ok Then
                    txtCHN2OPZ.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txtCHN2OSPAN) Then
                ok = WriteRegister(57, CInt(CDbl(txtCHN2OSPAN.Text) * 100) + 20000)
                If ok Then
                    txtCHN2OSPAN.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------

            If AmIRed(txt20PCNTADJUST) Then
                ' The five compensation points use the same x100 + 20000 encoding; for example
                ' -0.25 becomes 19975.
                ok = WriteRegister(RegisterMap.CH1COMP_20pcnt, CInt(CDbl(txt20PCNTADJUST.Text) * 100) + 20000)
                If ok Then
                    txt20PCNTADJUST.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txt40PCNTADJUST) Then
                ok = WriteRegister(RegisterMap.CH1COMP_40pcnt, CInt(CDbl(txt40PCNTADJUST.Text) * 100) + 20000)
                If ok Then
                    txt40PCNTADJUST.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txt60PCNTADJUST) Then
                ok = WriteRegister(RegisterMap.CH1COMP_60pcnt, CInt(CDbl(txt60PCNTADJUST.Text) * 100) + 20000)
                If ok Then
                    txt60PCNTADJUST.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txt80PCNTADJUST) Then
                ok = WriteRegister(RegisterMap.CH1COMP_80pcnt, CInt(CDbl(txt80PCNTADJUST.Text) * 100) + 20000)
                If ok Then
                    txt80PCNTADJUST.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(txt100PCNTADJUST) Then
                ok = WriteRegister(RegisterMap.CH1COMP_100pcnt, CInt(CDbl(txt100PCNTADJUST.Text) * 100) + 20000)
                If ok Then
                    txt100PCNTADJUST.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            'This one is a bit of a faff
            If AmIRed(comboEXTSENSORTYPE) Then
                'First - get the current value
                newvalue = modBUSRegisters(RegisterMap.UNITS) And &HC7FF
                ' Bits 11-13 of UNITS hold the sensor type as a number shifted left 11: None 0,
                ' Dew point 1 (2048), Temperature 2 (4096), Pressure 3 (6144), Other 4 (8192). The
                ' &HC7FF mask clears those three bits first.
                If comboEXTSENSORTYPE.SelectedItem = "None" Then
                    ok = WriteRegister(RegisterMap.UNITS, newvalue)
                Else
                    If comboEXTSENSORTYPE.SelectedItem = "Dew point" Then
                        ok = WriteRegister(RegisterMap.UNITS, newvalue Or 2048)
                    Else
                        If comboEXTSENSORTYPE.SelectedItem = "Temperature" Then
                            ok = WriteRegister(RegisterMap.UNITS, newvalue Or 4096)
                        Else
                            If comboEXTSENSORTYPE.SelectedItem = "Pressure" Then
                                ok = WriteRegister(RegisterMap.UNITS, newvalue Or 6144)
                            Else
                                If comboEXTSENSORTYPE.SelectedItem = "Other" Then
                                    ok = WriteRegister(RegisterMap.UNITS, newvalue Or 8192)
                                End If
                            End If
                        End If
                    End If
                End If
                If ok Then
                    comboEXTSENSORTYPE.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If
            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            If AmIRed(comboPRESSUREUNIT) Then
                'First - get the current value
                newvalue = modBUSRegisters(RegisterMap.UNITS) And &HFFF3
                ' Bits 2-3 of UNITS hold the pressure unit: psia 0, bara 4, kPa 8; &HFFF3 clears
                ' them first.
                If comboPRESSUREUNIT.SelectedItem = "psia" Then
                    ok = WriteRegister(RegisterMap.UNITS, newvalue)
                Else
                    If comboPRESSUREUNIT.SelectedItem = "bara" Then
                        ok = WriteRegister(RegisterMap.UNITS, newvalue Or 4)
                    Else
                        If comboPRESSUREUNIT.SelectedItem = "kPa" Then
                            ok = WriteRegister(RegisterMap.UNITS, newvalue Or 8)
                        End If
                    End If
                End If
                If ok Then
                    comboPRESSUREUNIT.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If
            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            If AmIRed(txtPR_RANGE_MIN) Then
                ' The pressure range is scaled by 10, not 100, before the 20000 offset, so 14.5
                ' becomes 20145.
                ok = WriteRegister(RegisterMap.CH2_INP_ZERO, CInt(CDbl(txtPR_RANGE_MIN.Text) * 10) + 20000)
                If ok Then
                    txtPR_RANGE_MIN.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If
            If AmIRed(txtPR_RANGE_MAX) Then
                ok = WriteRegister(RegisterMap.CH2_INP_SPAN, CInt(CDbl(txtPR_RANGE_MAX.Text) * 10) + 20000)
                If ok Then
                    txtPR_RANGE_MAX.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If
            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------

            If AmIRed(adjDAY) Then
                ' Registers 65-69 hold hours, minutes, day, month and year as plain numbers.
                ok = WriteRegister(67, adjDAY.Value)
                If ok Then
                    adjDAY.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(comboMONTH) Then
                ' The month combo is zero-based while register 68 counts from 1, so January (index
                ' 0) is sent as 1.
                ok = WriteRegister(68, comboMONTH.SelectedIndex + 1)
                If ok Then
                    comboMONTH.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(adjYEAR) Then
                ' Only the years past 2000 are stored, so a year of 2000 + n goes out as n; Load
                ' adds 2000 back.
                ok = WriteRegister(69, CInt(adjYEAR.Value - 2000))
                If ok Then
                    adjYEAR.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(adjHOURS) Then
                ok = WriteRegister(65, CInt(adjHOURS.Value))
                If ok Then
                    adjHOURS.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            If AmIRed(adjMINS) Then
                ok = WriteRegister(66, CInt(adjMINS.Value))
                If ok Then
                    adjMINS.ForeColor = Color.Black
                Else
                    anyerror = True
                End If
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            'REGISTER 0 holds the address
            If AmIRed(adjID) Then
                'Changing address is tricky - all sudden, the software does NOT communicate!
                picSPINNER.Visible = False
                lblAPPLYCHANGES.Visible = False
                ' Lets the hidden spinner and label repaint before the modal prompt blocks the
                ' thread.
                Application.DoEvents()
                ' Shows the address in use now, taken from GLOBALS.XTPVariables.Address.
                Dim tres As MsgBoxResult = MsgBox("WARNING - the software is currently communicating with address " & GLOBALS.XTPVariables.Address & vbCr & vbCr & _
                    "Changing the instrument address now will mean the software will" & vbCr & _
                    "stop communicating, this session will stop and you will need to" & vbCr & _
                    "re-connect via the connection window." & vbCr & vbCr & _
                    "Are you sure you want to do this?", vbYesNo + vbQuestion, "Address change")
                If tres = vbYes Then
                    ' Keeps polling off, since the instrument will no longer answer at the old
                    ' address.
                    frmMAIN.tmrGETDATA.Enabled = False
                    picSPINNER.Visible = True
                    lblAPPLYCHANGES.Visible = True
                    ok = WriteRegister(RegisterMap.ADDRESS, adjID.Value)
                    If ok Then
                        picSPINNER.Visible = False
                        lblAPPLYCHANGES.Visible = False
                        adjID.ForeColor = Color.Black
                        MsgBox("The instrument modBUS address has been changed from " & GLOBALS.XTPVariables.Address & " to " & CStr(adjID.Value) & vbCr & vbCr & _
                               "The session will now stop and the connection window will appear.", vbInformation, "Address changed")
                        ' On success, the form closes and the connection is restarted; returning
                        ' False here skips the settings and defaults steps and the polling restart
                        ' below.
                        Me.Close()
                        frmMAIN.ConnectMe(False)
                        ApplyValues = False
                        Exit Function
                    Else
                        anyerror = True
                    End If
                Else
                    ' Declining clears the red without writing, so the next Apply does not ask
                    ' again unless the address is edited again.
                    adjID.ForeColor = Color.Black
                End If
            End If
            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            'Register 1
            Dim Aux = 0, newreg = 0
            ' SETTINGS takes field calibration in bit 0 and external compensation in bit 2; this
            ' block runs on every Apply, red or not, so both combos are always written.
            If comboFIELDCAL.SelectedItem = "On" Then Aux = 1
            If comboEXTCOMP.SelectedItem = "On" Then Aux = Aux + 4
            'IMPORTANT - clear bits 0/1/2/4, leave the other ones as they are
            newreg = modBUSRegisters(RegisterMap.SETTINGS) And &HFFE8
            ' Example: both "On" give Aux = 5; SETTINGS at &H33 masked by &HFFE8 leaves &H20, so
            ' &H25 is written.
            ok = WriteRegister(RegisterMap.SETTINGS, Aux Or newreg)
            If ok Then
                comboFIELDCAL.ForeColor = Color.Black
                comboEXTCOMP.ForeColor = Color.Black
            Else
                anyerror = True
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------
            If SetDefaultsPending Then
                ' Defaults are written last, after all user changes, so the factory values are
                ' what the instrument keeps.
                Dim tres As MsgBoxResult = MsgBox("WARNING!" & vbCr & vbCr & _
                                   "Re-setting the instrument to factory" & vbCr & _
                                   "defaults will overwrite all user settings." & vbCr & vbCr & _
                                   "Click OK to proceed or CANCEL to cancel this operation.", vbOKCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Defaults")
                If tres = MsgBoxResult.Ok Then
                    picSPINNER.Visible = True
                    lblAPPLYCHANGES.Visible = True
                    ' Register 64 takes the fixed value 5491 as the defaults command.
                    ok = WriteRegister(64, 5491)
                    If ok Then
                        ' SetDefaultsPending is cleared only on a successful write; after a
                        ' failure or Cancel it stays True, so the next Apply prompts again.
                        ' btnSETDEFAULTS is re-enabled in every outcome.
                        SetDefaultsPending = False
                        btnSETDEFAULTS.Enabled = True
                        picSPINNER.Visible = False
                        lblAPPLYCHANGES.Visible = False
                        MsgBox("Factory defaults have been set", vbInformation, "Defaults")
                    Else
                        MsgBox("There was a problem trying to set factory defaults. Please try again", vbInformation, _
                        "Defaults")
                        btnSETDEFAULTS.Enabled = True
                    End If
                Else
                    btnSETDEFAULTS.Enabled = True
                End If
            End If
            '-----------------------------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------------------------------------------

            frmMAIN.tmrGETDATA.Interval = 10
            ' A 10 ms interval makes polling fire almost at once, so the window's values refresh
            ' from the instrument straight after the writes.
            frmMAIN.tmrGETDATA.Enabled = True

            ApplyValues = anyerror

        Catch ex As Exception
            ' The message is shown here and False is returned, so tmrCHECKBUSY does not show a
            ' second one; polling is restarted as on the normal path.
            MsgBox("An error occured when attempting to write value(s)", vbExclamation, "Write error")
            frmMAIN.tmrGETDATA.Interval = 10
            frmMAIN.tmrGETDATA.Enabled = True
            ApplyValues = False
        End Try
    End Function

    ''' <summary>
    ''' Runs on each tick while armed; once CanIWrite allows it, polling and this timer both stop
    ''' before ApplyValues starts, so no read runs alongside the writes.
    ''' </summary>
    Private Sub tmrCHECKBUSY_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' A tick already queued when the timer was disabled is ignored.
        If tmrCHECKBUSY.Enabled = False Then Exit Sub

        Dim DidItWork As Boolean

        If GLOBALS.MyCommsStatus.CanIWrite Then
            frmMAIN.tmrGETDATA.Enabled = False
            tmrCHECKBUSY.Enabled = False 'De-activate the timer
            DidItWork = ApplyValues() 'DO THE UPDATE
            picSPINNER.Visible = False
            lblAPPLYCHANGES.Visible = False
            ' The failure message appears only when ApplyValues reports at least one failed write.
            If DidItWork Then MsgBox("Communication(s) error(s) occured while attempting to write new parameter values." & vbCr & vbCr & _
                                     "You may want to try again.", vbExclamation, "Write parameter(s) error(s)")
            Exit Sub
        End If

    End Sub


    Sub New()
        ' Both flags are set before InitializeComponent builds the controls.
        ParamWindowLoaded = False
        SetDefaultsPending = False
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub comboEXTSENSORTYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboEXTSENSORTYPE)
    End Sub

    Private Sub comboPRESSUREUNIT_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboPRESSUREUNIT)
    End Sub

    Private Sub txtPR_RANGE_MIN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(txtPR_RANGE_MIN)
    End Sub

    Private Sub txtPR_RANGE_MAX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(txtPR_RANGE_MAX)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copies the PC clock into the date and time editors; each one whose value actually
        ' changes is marked red through its handler. The month index is Now.Month - 1, matching
        ' the zero-based combo.
        adjDAY.Value = Now.Day
        comboMONTH.SelectedIndex = Now.Month - 1
        adjYEAR.Value = Now.Year
        adjHOURS.Value = Now.Hour
        adjMINS.Value = Now.Minute
    End Sub

    Private Sub datePC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub timePC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub adjDAY_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)

    End Sub


    Private Sub adjDAY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(adjDAY)
    End Sub

    Private Sub comboMONTH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboMONTH)
    End Sub

    Private Sub adjYEAR_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(adjYEAR)
    End Sub

    Private Sub adjHOURS_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(adjHOURS)
    End Sub

    Private Sub adjMINS_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(adjMINS)
    End Sub

    Private Sub adjID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(adjID)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows frmREADONLYPARAMS and brings it in front if it is already open.
        frmREADONLYPARAMS.Show()
        frmREADONLYPARAMS.BringToFront()
    End Sub


    Private Sub btnCALIBRATION_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The button itself is passed to frmPASSWORD.ShowMe, which is used both here and for the
        ' defaults button.
        frmPASSWORD.ShowMe(btnCALIBRATION)
    End Sub

    Private Sub comboFIELDCAL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboFIELDCAL)
    End Sub

    Private Sub comboPRESSURECOMP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub comboEXTCOMP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboEXTCOMP)
    End Sub

    Private Sub comboHSR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub btnSETDEFAULTS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clicking does not set defaults directly; the write happens in ApplyValues only once
        ' SetDefaultsPending is True.
        frmPASSWORD.ShowMe(btnSETDEFAULTS)
    End Sub


    Private Sub comboGASTYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboGASTYPE)
    End Sub

    Private Sub comboBACKGASTYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboBACKGASTYPE)
    End Sub


    Private Sub comboALARM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboALARM1)
    End Sub

    Private Sub comboALARM2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboALARM2)
    End Sub

    Private Sub txtLOALSP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(txtLOALSP)
    End Sub

    Private Sub txtHIALSP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(txtHIALSP)
    End Sub

    Private Sub comboNAMUR_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Modified(comboNAMUR)
    End Sub

    ''' <summary>
    ''' Fills the editing controls from the values last read, then joins the change handlers, so
    ''' that filling them marks nothing as modified.
    ''' </summary>
    Private Sub frmPARAMETERS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' As in frmMAIN.UpdateParamsWindow, a value that a control cannot take leaves that control
        ' as it is.
        On Error Resume Next

        ' Alarm setpoints, outputs and compensation values go in as already-scaled numbers from
        ' XTPVariables, not as raw register values.
        With XTPVariables
            comboGASTYPE.SelectedIndex = .MyGasType
            comboBACKGASTYPE.SelectedIndex = .BackGasType
            comboNAMUR.SelectedItem = .Namurlevel
            ' The temperature combo index is taken straight from bits 0-1 of UNITS, the same bits
            ' ApplyValues writes.
            comboTEMPUNIT.SelectedIndex = modBUSRegisters(RegisterMap.UNITS) And 3
            comboALARM1.SelectedIndex = .MyStatus.Alarm1
            comboALARM2.SelectedIndex = .MyStatus.Alarm2
            txtLOALSP.Text = CStr(.Alarm1Sp)
            txtHIALSP.Text = CStr(.Alarm2Sp)
            txtCHN2OPZ.Text = CStr(.Ch2OutputZero)
            txtCHN2OSPAN.Text = CStr(.Ch2OutputSpan)
            txt20PCNTADJUST.Text = CStr(.Ch1Comp20pcnt)
            txt40PCNTADJUST.Text = CStr(.Ch1Comp40pcnt)
            txt60PCNTADJUST.Text = CStr(.Ch1Comp60pcnt)
            txt80PCNTADJUST.Text = CStr(.Ch1Comp80pcnt)
            txt100PCNTADJUST.Text = CStr(.Ch1Comp100pcnt)
            comboEXTSENSORTYPE.SelectedItem = .Units.ExtSensorParameter
            comboFIELDCAL.SelectedItem = .MySettings.FieldCalOn
            comboEXTCOMP.SelectedItem = .MySettings.Ch1CompOn
            adjID.Value = .Address
            ' The date is "day/month/year" with a two-digit year, as frmMAIN builds it.
            adjDAY.Value = CInt(.InstrumentDate.Split("/"c)(0))
            comboMONTH.SelectedIndex = CInt(.InstrumentDate.Split("/"c)(1)) - 1
            adjYEAR.Value = 2000 + CInt(.InstrumentDate.Split("/"c)(2))
            adjHOURS.Value = CDate(.InstrumentTime).Hour
            adjMINS.Value = CDate(.InstrumentTime).Minute
        End With
        ' Runs before the AddHandler calls, so filling the pressure editors marks nothing red.
        ProcessPressure(True)

        AddHandler comboGASTYPE.SelectedIndexChanged, AddressOf comboGASTYPE_SelectedIndexChanged
        AddHandler comboBACKGASTYPE.SelectedIndexChanged, AddressOf comboBACKGASTYPE_SelectedIndexChanged
        AddHandler comboNAMUR.SelectedIndexChanged, AddressOf comboNAMUR_SelectedIndexChanged
        AddHandler comboALARM1.SelectedIndexChanged, AddressOf comboALARM1_SelectedIndexChanged
        AddHandler comboALARM2.SelectedIndexChanged, AddressOf comboALARM2_SelectedIndexChanged
        AddHandler txtLOALSP.TextChanged, AddressOf txtLOALSP_TextChanged
        AddHandler txtHIALSP.TextChanged, AddressOf txtHIALSP_TextChanged
        AddHandler comboEXTSENSORTYPE.SelectedIndexChanged, AddressOf comboEXTSENSORTYPE_SelectedIndexChanged
        AddHandler comboPRESSUREUNIT.SelectedIndexChanged, AddressOf comboPRESSUREUNIT_SelectedIndexChanged
        AddHandler txtPR_RANGE_MIN.TextChanged, AddressOf txtPR_RANGE_MIN_TextChanged
        AddHandler txtPR_RANGE_MAX.TextChanged, AddressOf txtPR_RANGE_MAX_TextChanged
        AddHandler comboFIELDCAL.SelectedIndexChanged, AddressOf comboFIELDCAL_SelectedIndexChanged
        AddHandler comboEXTCOMP.SelectedIndexChanged, AddressOf comboEXTCOMP_SelectedIndexChanged
        AddHandler adjDAY.ValueChanged, AddressOf adjDAY_ValueChanged
        AddHandler comboMONTH.SelectedIndexChanged, AddressOf comboMONTH_SelectedIndexChanged
        AddHandler adjYEAR.ValueChanged, AddressOf adjYEAR_ValueChanged
        AddHandler adjHOURS.ValueChanged, AddressOf adjHOURS_ValueChanged
        AddHandler adjMINS.ValueChanged, AddressOf adjMINS_ValueChanged
        AddHandler adjID.ValueChanged, AddressOf adjID_ValueChanged
        ' These have no handler of their own.
        AddHandler txt20PCNTADJUST.TextChanged, AddressOf Control_Changed
        AddHandler txt40PCNTADJUST.TextChanged, AddressOf Control_Changed
        AddHandler txt60PCNTADJUST.TextChanged, AddressOf Control_Changed
        AddHandler txt80PCNTADJUST.TextChanged, AddressOf Control_Changed
        AddHandler txt100PCNTADJUST.TextChanged, AddressOf Control_Changed
        AddHandler txtCHN2OPZ.TextChanged, AddressOf Control_Changed
        AddHandler txtCHN2OSPAN.TextChanged, AddressOf Control_Changed
        AddHandler comboTEMPUNIT.SelectedIndexChanged, AddressOf Control_Changed

        AddHandler Button2.Click, AddressOf Button2_Click
        AddHandler Button3.Click, AddressOf Button3_Click
        AddHandler btnCALIBRATION.Click, AddressOf btnCALIBRATION_Click
        AddHandler btnSETDEFAULTS.Click, AddressOf btnSETDEFAULTS_Click
        ' The timer's Tick is attached here too, so Apply has no effect before Load has run.
        AddHandler tmrCHECKBUSY.Tick, AddressOf tmrCHECKBUSY_Tick

    End Sub

    Private Sub Control_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender must be a Control, or CType throws.
        Modified(CType(sender, Control))
    End Sub

    ''' <summary>
    ''' A control in red is one that Apply still has to write.
    ''' </summary>
    Private Sub Modified(ByVal WhichControl As Control)
        ' Turning any control red enables Apply; ApplyValues turns it black again only after a
        ' successful write.
        WhichControl.ForeColor = Color.Red
        btnAPPLY.Enabled = True
    End Sub

    Private Function AmIRed(ByVal WhichControl As Control) As Boolean
        ' The red foreground is the flag ApplyValues tests for each editor.
        Return WhichControl.ForeColor = Color.Red
    End Function

    ''' <summary>
    ''' Shows the analyser's pressure unit and range; with FillEditors, as on Load, the editing
    ''' controls take the same values.
    ''' </summary>
    Public Sub ProcessPressure(ByVal FillEditors As Boolean)
        ' The labels always show the analyser's values, so the user can compare them with any
        ' edits still pending.
        lblPRESSUREUNIT.Text = XTPVariables.Units.ExPressureUnit
        lblPRRANGEMIN.Text = XTPVariables.Ch2InputZero
        lblPRRANGEMAX.Text = XTPVariables.Ch2InputSpan

        ' Once Load has attached the handlers, a call with True marks the pressure editors red
        ' through their TextChanged and SelectedIndexChanged handlers.
        If FillEditors Then
            comboPRESSUREUNIT.SelectedItem = XTPVariables.Units.ExPressureUnit
            txtPR_RANGE_MIN.Text = XTPVariables.Ch2InputZero
            txtPR_RANGE_MAX.Text = XTPVariables.Ch2InputSpan
        End If
    End Sub

    Private Sub btnAPPLY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAPPLY.Click
        ' Only arms the timer; the write waits in tmrCHECKBUSY_Tick until communications allow it.
        tmrCHECKBUSY.Enabled = True
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        ' Hiding keeps the form and its pending red edits for the next Show, and Load does not
        ' attach the handlers a second time.
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens help topic "150" from the help file set on frmCONNECT's HelpProvider1.
        Help.ShowHelp(Me, frmCONNECT.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "150")
    End Sub
End Class
