''' <summary>
''' Field calibration view, reached through the service password. frmMAIN.UpdateCalWindow fills
''' the reference, actual and live labels on every poll.
''' </summary>
Public Class frmCALIBRATION

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

End Class
