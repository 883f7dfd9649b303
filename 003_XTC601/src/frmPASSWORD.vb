''' <summary>
''' Service password box. ShowMe is handed the button that asked for it and, once the right
''' password is given, carries out what that button stands for.
''' </summary>
Public Class frmPASSWORD

    Private Const ServicePassword As String = "xtc601"

    ''' <summary>
    ''' Modal. The buttons are told apart by name, since btnMODBUS is not reachable from here.
    ''' Cancel, or closing the box, does nothing.
    ''' </summary>
    Public Sub ShowMe(ByVal WhichButton As Button)
        txtPASSWORD.Text = ""
        If Me.ShowDialog() <> DialogResult.OK Then Exit Sub

        Select Case WhichButton.Name
            Case "btnCALIBRATION"
                frmCALIBRATION.Show()
                frmCALIBRATION.BringToFront()
            Case "btnSETDEFAULTS"
                ' The defaults write is made by the apply, which asks for confirmation first.
                frmPARAMETERS.SetDefaultsPending = True
                WhichButton.Enabled = False
                frmPARAMETERS.tmrCHECKBUSY.Enabled = True
            Case "btnMODBUS"
                ShowRegisters()
        End Select
    End Sub

    ''' <summary>
    ''' The raw register block behind the read-only values, six registers to a line.
    ''' </summary>
    Private Sub ShowRegisters()
        Dim S As String = ""
        Dim Reg As Integer
        For Reg = 0 To 91
            S = S & CStr(Reg) & ": " & CStr(modBUSRegisters(Reg)) & If((Reg + 1) Mod 6 = 0, vbCr, vbTab)
        Next
        MsgBox(S, MsgBoxStyle.OkOnly, "modBUS registers")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtPASSWORD.Text = ServicePassword Then
            Me.DialogResult = DialogResult.OK
        Else
            MsgBox("The password is not correct.", MsgBoxStyle.Critical, "Password")
            txtPASSWORD.Text = ""
        End If
    End Sub

End Class
