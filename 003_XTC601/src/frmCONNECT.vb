''' <summary>
''' Connection console, the first window. Connect opens the chosen port and hands over to frmMAIN;
''' frmMAIN.ConnectMe brings this window back. HelpProvider1 names the help file for every Help
''' button.
''' </summary>
Public Class frmCONNECT

    Private Sub frmCONNECT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HelpProvider1.HelpNamespace = Application.StartupPath & "\XTC601.chm"

        ' A name typed into the box is taken as well as one picked from the list.
        comboPORT.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        If comboPORT.Items.Count > 0 Then comboPORT.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' A port that cannot be opened is reported and the console stays. Otherwise the first poll
    ''' runs in InitMainScreen with the chosen address.
    ''' </summary>
    Private Sub btnCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONNECT.Click
        Try
            If CommPort.IsOpen Then CommPort.Close()
            CommPort.PortName = comboPORT.Text
            CommPort.Open()
        Catch ex As Exception
            MsgBox("The software could not open COMM port " & comboPORT.Text & "." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Connection error")
            Exit Sub
        End Try

        XTPVariables.Address = CByte(adjADDRESS.Value)
        Me.Hide()
        frmMAIN.Show()
        frmMAIN.InitMainScreen()
    End Sub

End Class
