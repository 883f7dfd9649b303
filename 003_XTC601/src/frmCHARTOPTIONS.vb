''' <summary>
''' Display selection for the strip chart: each check box shows or hides its channel. frmMAIN
''' renames chkOXYGEN_NOHSR after the gas on every poll. The form is hidden, not closed, so the
''' choices stay.
''' </summary>
Public Class frmCHARTOPTIONS

    Private Sub chkOXYGEN_NOHSR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOXYGEN_NOHSR.CheckedChanged
        frmMAIN.Chart.SetChannelVisible(0, chkOXYGEN_NOHSR.Checked)
    End Sub

    Private Sub chkCELLTEMP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCELLTEMP.CheckedChanged
        frmMAIN.Chart.SetChannelVisible(1, chkCELLTEMP.Checked)
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

End Class
