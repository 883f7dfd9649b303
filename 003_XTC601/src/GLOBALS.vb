Option Strict On
Option Explicit On

Imports XTC601.GlobalModule
Imports System.Reflection

''' <summary>
''' Shared state for the whole tool: the single instrument record, the comms flags and the logging
''' settings, all reached by module name from the forms.
''' </summary>
Module GLOBALS

    Public Const SIMULATE = 0

    Public Structure CommsStatus
        Dim CanIWrite As Boolean 'True if we can try to read the serial port 
        Dim CanIRead As Boolean  'True if a successful read has happened, then we can read. 
    End Structure

    ''' <summary>
    ''' Register numbers are not contiguous: 5 and 22 have no member, so keep each value as written
    ''' rather than renumbering by position.
    ''' </summary>
    Public Enum RegisterMap
        ADDRESS = 0
        SETTINGS = 1
        DISPLAY = 2
        UNITS = 3
        CHART_INTERVAL = 4
        ALARM_1 = 6
        ALARM_2 = 7
        O2RANGE_ZERO = 8
        O2RANGE_SPAN = 9
        CH1COMP_20pcnt = 10
        CH1COMP_40pcnt = 11
        CH1COMP_60pcnt = 12
        CH1COMP_80pcnt = 13
        CH1COMP_100pcnt = 14
        N2VCOMPADC = 15
        BACKG_VCOMP_ADC = 16
        BACKG_ZERO = 17
        BACKG_SPAN = 18
        BACKG_CAL_VAL = 19
        CH2_INP_ZERO = 20
        CH2_INP_SPAN = 21
        CELL_TEMP_SP = 23
        PID_PROP = 24
        PID_INT = 25
        PID_DER = 26
        HSR_VAR1 = 27
        O2FIELDCAL_ACTUAL1 = 28
        O2FIELDCAL_REF2 = 29
    End Enum

    Public Enum OutputType
        Log = 1
        Lin = 0
    End Enum

    Public Enum OxyUnit
        Percent = 1
        Ppm = 2
    End Enum


    Public Structure strStatus
        Dim O2OutOfRange As Boolean
        Dim Alarm1 As AlarmCondition '(OFF = 0, LOW = 1, HIGH = 2)
        Dim Alarm2 As AlarmCondition '(OFF = 0, LOW = 1, HIGH = 2)
        Dim InputmA1OutOfRange As Boolean
        Dim InputmA2OutOfRange As Boolean
        Dim CellTempNotStable As Boolean
        Dim CellTempSensorError As Boolean
        Dim PressureSensorError As Boolean
        Dim OxygenSensorError As Boolean
        Dim PCBTempError As Boolean
    End Structure

    Public Structure strMySettings
        Dim FieldCalOn As String
        Dim PressureCompOn As String
        Dim Ch1CompOn As String
        Dim InterferenceGasCompOn As String
        Dim HSROn As String
    End Structure

    Public Structure strMyUnits
        Dim TempUnit As String
        Dim ExPressureUnit As String
        Dim FieldCalType As String
        Dim DateFormat As String
        Dim ExtSensorParameter As String
    End Structure

    ''' <summary>
    ''' One shared copy lives in XTPVariables; because this is a structure, copying it into a local
    ''' makes a separate copy that does not write back.
    ''' </summary>
    Structure InstVars
        Dim Address As Byte
        Dim Settings As UInt16 ' 16 bit unsigned integer
        Dim Contrast As Byte 'Variable A

        Dim Units As strMyUnits

        Dim Brightness As Byte ' Variable C
        Dim ChartInterval As Byte 'Byte 5
        Dim Alarm1Sp As Single
        Dim Alarm2Sp As Single
        Dim O2RangeZero As Single
        Dim O2RangeSpan As Single
        Dim Ch1Comp20pcnt As Single
        Dim Ch1Comp40pcnt As Single
        Dim Ch1Comp60pcnt As Single
        Dim Ch1Comp80pcnt As Single
        Dim Ch1Comp100pcnt As Single
        Dim N2VcompADC As UInt16 'Variable R
        Dim BackGVcompADC As UInt16 'Variable S
        Dim BackGZero As Single
        Dim BackGSpan As Single
        Dim BackGCalVal As Single 'Background gas expected calibration value
        Dim Ch2InputZero As String
        Dim Ch2InputSpan As String
        Dim CelTempSP As Byte
        Dim PIDProp As Integer
        Dim PIDInt As Integer
        Dim PIDDer As Integer

        Dim HSRVal1 As Integer 'Variable Z
        Dim HSRVarB As Integer


        Dim O2FieldCalActual1 As Single
        Dim O2FieldCalRef2 As Single
        Dim O2FieldCalRef1 As Single
        Dim PressureAtCal As String 'Atmos pressure at time of field cal, milliBars
        Dim AtmosPressureOffset As Integer 'Atmos offset, for manual pressure override
        'Parameters that are updated when we get a  'dp' 62 command
        Dim BridgePotWiperVal As Integer 'Variable DU()
        Dim GainPotWiperVal As Integer

        Dim O2FieldCalActual2 As Single 'variable DV
        Dim CalO2Ref1 As Single
        Dim CalO2Ref2 As Single
        Dim CalO2Ref3 As Single
        Dim CalO2Ref4 As Single
        Dim CalO2Ref5 As Single
        Dim CalO2ADC1 As Integer
        Dim CalO2ADC2 As Integer
        Dim CalO2ADC3 As Integer
        Dim CalO2ADC4 As Integer
        Dim CalO2ADC5 As Integer
        Dim mAInput1_4mACalPoint As Integer
        Dim mAInput1_20mACalPoint As Integer
        Dim mAInput2_4mACalPoint As Integer
        Dim mAInput2_20mACalPoint As Integer
        Dim mAOutput1_4mACalPoint As Integer
        Dim mAOutput1_20mACalPoint As Integer
        Dim mAOutput2_4mACalPoint As Integer
        Dim mAOutput2_20mACalPoint As Integer

        Dim Ch2OutputZero As Single
        Dim Ch2OutputSpan As Single

        Dim LastCalDate As String 'last user field O2 cal date
        Dim LastCalDateFieldOrFactory As LastCalType ' BOOL: 1=field cal, 0=factory cal
        Dim PCBTempOffset As Integer
        Dim HoursOfOperation As Long

        'these variables stores time read from analyzer via modbus
        Dim InstrumentDate As String 'must keep as string as contains '/' as a text
        Dim InstrumentTime As String 'must keep as string as contains ':' as text

        Dim O2pcnt_NO_Hsr As Single 'Oxygen % with no HSR
        Dim O2pcnt_WITH_Hsr As Single 'Oxygen % with HSR
        Dim CellTemp As Single
        Dim PCBTemp As Single
        Dim AtmosPressure As Integer
        Dim mA1InputIn_pcnt As String 'Input dependant on which input is used either 0mA-20mA or 4mA-20mA
        Dim mA2Input As String 'Input dependant on which input is used either 0mA-20mA or 4mA-20mA
        Dim Status As String 'Binary Status flags
        Dim Vcomp As Integer
        Dim Firmware As String

        Dim LiveADC2_O2 As Integer
        Dim LiveADC_mAInput1 As Integer
        Dim LiveADC_mAInput2 As Integer
        Dim LiveADC_CellTemp As Integer
        Dim LiveADC_Pressure As Integer
        Dim LiveADC_PcbTemp As Integer

        Dim MySettings As strMySettings
        Dim MyStatus As strStatus

        Dim PcntO2NoFieldCal As Single
        Dim GasTypeAsString As String
        Dim MyGasType As GasType 'Currently set target gas type
        Dim BackGasType As GasType 'Currently selected background gas type
        Dim BackGasAsString As String
        Dim Namurlevel As String

    End Structure

    Public FirstLoad As Boolean = True
    Public XTPVariables As InstVars
    Public CommsError As Boolean = False 'True if there has been a communication error
    Public MyCommsStatus As CommsStatus
    Public Drag As Boolean
    Public Mousex As Integer
    Public Mousey As Integer
    Public ChartingCounter As Integer = 0
    Public ChartInterval As Integer = 2 'Default minimum value, defined in INI file as startup minimum val
    Public CanStartLogging As Boolean = False 'This will be true once we have determined if the login has worked, or not.

    Public Enum LastCalType
        Factory = 0
        Field = 1
    End Enum

    
    Public Enum GasType
        Air = 0
        Ar = 1
        BioG = 2
        C2H4 = 3
        C2H6 = 4
        C3H8 = 5
        C3H6 = 6
        C4H6 = 7
        CH4 = 8
        CO2 = 9
        CO = 10
        H2 = 11
        He = 12
        Kr = 13
        N2 = 14
        N2O = 15
        Ne = 16
        NH3 = 17
        NO = 18
        O2 = 19
        SF6 = 20
        SynG = 21
        Xe = 22
        HxCy = 23
        XXXX = 24
    End Enum

    Public Enum AlarmType
        Low = 0
        High = 1
    End Enum

    Public Enum AlarmCondition
        OFF = 0
        LOW = 1
        HIGH = 2
    End Enum

    'These variables are for logging to a file
    Structure Logging
        Dim DelayedStart As Boolean
        Dim DelayedStop As Boolean
        Dim DelayStartTime As Date
        Dim DelayStopTime As Date
        Dim LoggingStartTriggered As Boolean 'set to true when button is pressed after date/time set
        Dim LoggingCounter As Integer 'Counter to part the charting interval
        Dim LoggingInterval As Integer 'Interval we want to chart the data at (in Seconds)
        Dim LogFileName As String 'Logfile name 
        Dim LoggingStarted As Boolean 'False = logging not started, true = logging started
        Dim LogTime As String 'stores time
        Dim LogDate As String 'stores date
    End Structure

    Public XTPLogging As Logging

    ''' <summary>
    ''' The program's start: the serial port and delay timer are set up once, then the connection
    ''' console runs; frmMAIN is shown from it.
    ''' </summary>
    Public Sub Main()
        Initialise()
        Application.Run(frmCONNECT)
    End Sub

    ''' <summary>
    ''' DoubleBuffered is a protected member of Control, so it is set through reflection with
    ''' NonPublic; any control can then be double-buffered without subclassing it, which cuts redraw
    ''' flicker.
    ''' </summary>
    Public Sub SetDoubleBuffered(ByVal control As System.Windows.Forms.Control)
        GetType(System.Windows.Forms.Control).InvokeMember("DoubleBuffered", BindingFlags.SetProperty Or BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, control, New Object() {True})
    End Sub

    ''' <summary>
    ''' Resets logging to its idle state with a 2-second interval and no file name; logging is not
    ''' started here.
    ''' </summary>
    Public Sub Init()

        With XTPLogging
            .DelayedStart = False
            .DelayedStop = False
            .LoggingCounter = 0
            .LoggingInterval = 2
            .LoggingStartTriggered = False
            .LogFileName = ""
            .LoggingStarted = False
        End With

    End Sub

    ''' <summary>
    ''' Refresh and DoEvents let the wait cursor paint before the caller starts work that blocks the
    ''' UI thread; NormalCursor does the same when restoring it.
    ''' </summary>
    Public Sub HourGlass(ByVal WhichForm As Form)
        WhichForm.UseWaitCursor = True
        WhichForm.Refresh()
        Application.DoEvents()
    End Sub
    Public Sub NormalCursor(ByVal WhichForm As Form)
        WhichForm.UseWaitCursor = False
        WhichForm.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Application.Exit returns after closing the forms, so the following lines still run; End then
    ''' stops the process outright.
    ''' </summary>
    Sub ExitApp()
        Dim iAns As MsgBoxResult
        iAns = MsgBox("Are you sure you want to quit?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Quit")

        If iAns = MsgBoxResult.Yes Then
            On Error Resume Next 'If we've finished, then ignore any errors at final closedown
            frmMAIN.Chart.Dispose()
            Application.Exit()
            frmCONNECT = Nothing
            frmMAIN = Nothing
            End
        End If
    End Sub

#Region "Methods"

#Region "Methods.Private Sub ClearTextBoxValues(ByVal Page As Control)"
    ' Mark all locked user edit boxes
    Private Sub ClearTextBoxValues(ByVal Page As Control)
        Dim ctrl As Control
        For Each ctrl In Page.Controls
            ' If TextBox then mark it, else check for TextBox recursively
            If TypeOf ctrl Is TextBox Then
                ' If locked then show the comms error
                If ctrl.BackColor = Color.LightGray Then
                    ctrl.Text = "comms error!"
                End If
            Else
                ' If container has controls then check them
                If ctrl.Controls.Count > 0 Then
                    ClearTextBoxValues(ctrl)
                End If
            End If
        Next
    End Sub
#End Region

#Region "Methods.Public Sub ShowCommsError()"
    ''' <summary>
    ''' Blanks the main-screen labels and marks the parameter screen boxes; it does not stop
    ''' polling.
    ''' </summary>
    Public Sub ShowCommsError()

        'Here we just add the word 'comms error' to the relevant boxes.
        'Still try to read the data anyway because if the communications does come back on, we want to display new values
        BlankMainScreenValues()
        BlankMiscScreenValues()
    End Sub
#End Region

#Region "Methods.Public Sub BlankMiscScreenValues()"
    ' Blank any Maintenance screen values
    Public Sub BlankMiscScreenValues()
        ClearTextBoxValues(frmPARAMETERS)
    End Sub
#End Region

#Region "Methods.Public Sub BlankMainScreenValues()"
    ' Blank readbacks on btn press
    Public Sub BlankMainScreenValues()
        ' Every read-back label gets the same placeholder; other labels on frmMAIN are left as
        ' they are.
        Dim NoVal As String = "-.-"
        With frmMAIN
            .lblOXYGEN.Text = NoVal
            .lblCELLTEMP.Text = NoVal
            .lblPCBTEMP.Text = NoVal
            .lblCOMPINPUT.Text = NoVal
            .lblEXTSENVALUE.Text = NoVal
            .lblBACKGAS.Text = NoVal
        End With
    End Sub
#End Region

#Region "Methods.Public Sub CentreForm(ByVal WhichForm As Form)"
    Public Sub CentreForm(ByVal WhichForm As Form)
    End Sub
#End Region

#Region "Methods.Public Sub AppendToLogFile(Optional ByVal Comments As String = "")"
    ' Write Analyser data to file
    Public Sub AppendToLogFile(Optional ByVal Comments As String = "")
        Dim AppString As String = ""
        Dim TabSep As String = ControlChars.Tab
        Dim TimeString As String
        Dim Alarm1String As String = ""
        Dim Alarm2String As String = ""
        Dim InputmA2 As String = ""

        ' Parts are not zero-padded: at 09:05:07 this gives "9:5:7".
        TimeString = CStr(Now.TimeOfDay.Hours) & ":" & CStr(Now.TimeOfDay.Minutes) & ":" & CStr(Now.TimeOfDay.Seconds)

        ''Now let's create a string to append to the file
        If XTPVariables.Units.ExtSensorParameter = "None" Then
            InputmA2 = "n/a"
        Else
            InputmA2 = XTPVariables.mA2Input
        End If

        ' An alarm value other than OFF, LOW or HIGH matches no case and leaves the column empty.
        Select Case XTPVariables.MyStatus.Alarm1
            Case Is = 0
                Alarm1String = "Off"
            Case Is = AlarmCondition.LOW
                Alarm1String = "Lo"
            Case Is = AlarmCondition.HIGH
                Alarm1String = "Hi"
        End Select

        Select Case XTPVariables.MyStatus.Alarm2
            Case Is = 0
                Alarm2String = "Off"
            Case Is = AlarmCondition.LOW
                Alarm2String = "Lo"
            Case Is = AlarmCondition.HIGH
                Alarm2String = "Hi"
        End Select

        Try

            ' AppendText creates the file if it does not exist; any failure opening or writing it
            ' lands in the Catch, which shows a message, and that line is not written.
            Dim LogFile As IO.StreamWriter = IO.File.AppendText(XTPLogging.LogFileName)

            ' The status flag is inverted so this column reads True when the cell temperature is
            ' stable.
            Dim bTempStable As Boolean = Not XTPVariables.MyStatus.CellTempNotStable

            ' Alarm 2 is written before Alarm 1. In the date format, "/" becomes the current
            ' culture's date separator, so the date text can differ between machines.
            AppString = Now.Date.ToString("dd/MM/yy") & _
                        TabSep & TimeString & _
                        TabSep & CStr(XTPVariables.O2pcnt_NO_Hsr) & _
                        TabSep & XTPVariables.GasTypeAsString & _
                        TabSep & CStr(XTPVariables.CellTemp) & _
                        TabSep & Alarm2String & _
                        TabSep & Alarm1String & _
                        TabSep & CStr(XTPVariables.MyStatus.InputmA1OutOfRange) & _
                        TabSep & CStr(XTPVariables.MyStatus.InputmA2OutOfRange) & _
                        TabSep & CStr(bTempStable) & _
                        TabSep & CStr(XTPVariables.MyStatus.CellTempSensorError) & _
                        TabSep & CStr(XTPVariables.MyStatus.OxygenSensorError) & _
                        TabSep & XTPVariables.MySettings.FieldCalOn & _
                        TabSep & XTPVariables.MySettings.Ch1CompOn & _
                        TabSep & XTPVariables.MySettings.InterferenceGasCompOn & _
                        TabSep & InputmA2 & _
                        TabSep & Comments
            LogFile.WriteLine(AppString)
            ' The file is opened and closed on every call, so it is not held open between
            ' readings.
            LogFile.Flush()
            LogFile.Close()

        Catch ex As Exception
            MsgBox("Error occured when attempting to append to log file", MsgBoxStyle.Critical, "Log error")
        End Try

    End Sub

#End Region


#End Region

End Module
