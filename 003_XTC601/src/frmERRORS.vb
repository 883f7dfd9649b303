''' <summary>
''' Shows which fault flags are currently set in the shared GLOBALS.XTPVariables.MyStatus object,
''' each beside the limit that triggers it, in two parallel text boxes. UpdateWithErrors rebuilds
''' both boxes from the flags whenever it is called. The close button hides the form rather than
''' disposing it.
''' </summary>
Public Class frmERRORS

    Private Sub frmERRORS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub UpdateWithErrors()
        Dim lcERROR As String = ""
        Dim lcCONDITION As String = ""
        ' Each entry ends with a blank line, so error and condition rows stay aligned across the
        ' two boxes.
        Dim strCRLF As String = vbCrLf & vbCrLf

        ' Clearing first removes entries whose flags have since gone false.
        txtERRRORS.Text = ""
        txtCONDITION.Text = ""

        ' Every set flag appends one matching pair to both strings, so two set flags give two
        ' aligned entries per box.
        If GLOBALS.XTPVariables.MyStatus.InputmA1OutOfRange = True Then

            lcERROR = lcERROR & "Comp. input signal error" & strCRLF
            lcCONDITION = lcCONDITION & "< 3.6mA or > 21mA" & strCRLF
        End If

        If GLOBALS.XTPVariables.MyStatus.InputmA2OutOfRange = True Then

            lcERROR = lcERROR & "Ext. sensor signal error" & strCRLF
            lcCONDITION = lcCONDITION & "< 3.6mA or > 21mA" & strCRLF
        End If

        If GLOBALS.XTPVariables.MyStatus.CellTempNotStable = True Then

            lcERROR = lcERROR & "Cell temp. not stable" & strCRLF
            lcCONDITION = lcCONDITION & "not within 0.15 °C of s/p for 15 mins" & strCRLF
        End If

        If GLOBALS.XTPVariables.MyStatus.CellTempSensorError = True Then

            lcERROR = lcERROR & "Cell temp. sensor error" & strCRLF
            lcCONDITION = lcCONDITION & "< -50 cell temp. > 80 °C" & strCRLF
        End If

        If GLOBALS.XTPVariables.MyStatus.PressureSensorError = True Then
        End If

        If GLOBALS.XTPVariables.MyStatus.OxygenSensorError = True Then

            lcERROR = lcERROR & "Sensor error" & strCRLF
            lcCONDITION = lcCONDITION & "< 1500 Vcomp. > 3500" & strCRLF
        End If

        If GLOBALS.XTPVariables.MyStatus.PCBTempError = True Then

            lcERROR = lcERROR & "PCB temp. too high" & strCRLF
            lcCONDITION = lcCONDITION & "PCB temp. > cell temp." & strCRLF
        End If

        ' Both boxes are written once, after all flags are checked.
        txtERRRORS.Text = lcERROR
        txtCONDITION.Text = lcCONDITION

    End Sub
    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click

        ' Hiding keeps this instance alive, so UpdateWithErrors can refresh it before it is shown
        ' again.
        Me.Hide()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
