' Sets up the shared serial port and a 100 ms timer, and offers a blocking delay and a
' control-tree search. Initialise must run before Delay, because it attaches the tick handler that
' counts Pause down.
Option Explicit On
Option Strict On

Imports System.Windows.Forms 'This is used for the delay timer
Imports System.IO.Ports
Imports System.Text

Module GlobalModule
#Region "Properties"
    Private DoneInit As Boolean = False
    ''Timer Properties
    Private WithEvents DelayTimer As New Timer
    Private Pause As Byte
#End Region

    Public WithEvents CommPort As New SerialPort

#Region "Methods"

#Region "Methods.Public Sub Initialise()"
    Public Sub Initialise()
        DelayTimer.Interval = 100
        DelayTimer.Enabled = False
        AddHandler DelayTimer.Tick, AddressOf DelayTimer_tick

        CommPort.Encoding = Encoding.GetEncoding(1252)
        CommPort.RtsEnable = True
        CommPort.DtrEnable = True

    End Sub
#End Region

#Region "Methods.Private Sub DelayTimer_tick(ByVal sender As Object, ByVal e As System.EventArgs)"
    ''Responds to the event 
    Private Sub DelayTimer_tick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The guard stops the Byte going below zero, where CByte would overflow.
        If (Pause > 0) Then Pause = CByte(Pause - 1)
    End Sub
#End Region

#Region "Methods.Public Sub Delay(ByVal DelayVal As Byte)"
    Public Sub Delay(ByVal DelayVal As Byte)
        Dim DelayCount As Integer = 0
        ' Each tick takes one from Pause, so a DelayVal of 5 waits about 500 ms.
        Pause = DelayVal
        DelayTimer.Enabled = True
        Do
            DelayCount = DelayCount + 1
            If DelayCount > 20 Then
                ' The timer's Tick only runs through the message loop, so without DoEvents Pause
                ' would never reach zero.
                Application.DoEvents()
                DelayCount = 0
            End If
        Loop Until Pause = 0
        DelayTimer.Enabled = False
    End Sub
#End Region

#Region "Methods.Public Function GetChildControls(ByVal ctrl As Control, Optional ByVal ctrlType As Type = Nothing) As Control()"
    Public Function GetChildControls(ByVal ctrl As Control, Optional ByVal ctrlType As Type = Nothing) As Control()
        Dim ret As New ArrayList
        Dim x As Control
        For Each x In ctrl.Controls
            If Not ctrlType Is Nothing AndAlso Not ctrlType.IsAssignableFrom(x.GetType) Then Continue For
            ret.Add(x)
            ' The recursion passes no type, so only direct children are filtered and every
            ' descendant of a match is added.
            ret.AddRange(GetChildControls(x))
        Next x
        Return CType(ret.ToArray(GetType(Control)), Control())
    End Function
#End Region

#End Region

End Module
