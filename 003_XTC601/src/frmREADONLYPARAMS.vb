''' <summary>
''' A Windows form with buttons that hide it, open a help topic, copy its on-screen image to the
''' clipboard, and pass the Modbus button to frmPASSWORD.ShowMe. It also holds helpers for turning
''' text red, reporting a write failure, and splitting a Single into 16-bit integers.
''' </summary>
Public Class frmREADONLYPARAMS

    ''' <summary>
    ''' Defaults to True, so ToRed changes nothing unless a caller sets this to False first.
    ''' </summary>
    Public DontMakeTextRed As Boolean = True

    Private Sub ToRed(ByVal mControl As Control)

        If DontMakeTextRed Then
            'do nothing
        Else
            mControl.ForeColor = Color.Red
        End If

    End Sub
    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        ' Hiding rather than closing keeps the form instance and its control values for the next
        ' time it is shown.
        Me.Hide()
    End Sub
    Private Sub WriteError()
        MsgBox("An error occured when attempting to write the value to the instrument." & vbCr & "Please try again." & vbCr & vbCr & _
                "If multiple re-tries do not yield success then it is likely there is a" & vbCr & _
                 "communications hardware problem.", MsgBoxStyle.Critical, "Write error")
    End Sub
    Private Function Write32BitVal(ByVal Addr As Integer, ByVal Ints() As Integer) As Boolean

        Dim RewriteCount As Integer = 0
        Dim ReWrite As Boolean

        Do Until ReWrite
            Delay(2)
            RewriteCount += 1
            If RewriteCount > 3 Then Exit Do
        Loop

        'If write failed exit!
        If ReWrite = True Then

            RewriteCount = 0
            Do Until ReWrite
                Delay(2)
                RewriteCount += 1
                If RewriteCount > 3 Then Exit Do
            Loop

        Else
            Return False

        End If

        If ReWrite = True Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Function ConvertSingleToInts(ByVal SngValue As Single) As Integer()

        Dim IntegerArray(2) As Integer
        Dim ByteArray As Byte()

        ' On a little-endian machine the low byte comes first, so 1.0 (bytes 00 00 80 3F) gives
        ' word 0 = 0 and word 1 = 3F80 hex = 16256.
        ByteArray = System.BitConverter.GetBytes(SngValue)

        IntegerArray(0) = ByteArray(0) + (ByteArray(1) * 256)
        IntegerArray(1) = ByteArray(2) + (ByteArray(3) * 256)

        Return IntegerArray

    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Takes the help file from frmCONNECT's HelpProvider, so both forms share one help file.
        Help.ShowHelp(Me, frmCONNECT.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "160")
    End Sub

    Private Sub frmREADONLYPARAMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnCOPY_Click(sender As Object, e As EventArgs) Handles btnCOPY.Click
        'save current screen to bitmap
        Dim ss As Graphics = Nothing
        Try
            Dim b As Bitmap = New Bitmap(Me.Width, Me.Height)
            ss = Graphics.FromImage(b)
            ' Copies the screen area under the form's outer bounds, so any window lying over the
            ' form is captured as well.
            ss.CopyFromScreen(Me.Left, Me.Top, 0, 0, b.Size)
            Clipboard.SetImage(b)
        Finally
            ss.Dispose()
        End Try
    End Sub

    Private Sub SaveImage(ByVal b As Bitmap)
    End Sub

    Private Sub btnMODBUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMODBUS.Click
        frmPASSWORD.ShowMe(btnMODBUS)
    End Sub
End Class
