''' <summary>
''' On OK, opens the uniform tunnel sections form when the uniform option is checked, testing the
''' options in order.
''' </summary>
Public Class frmTuneis

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        If optUniforme.Checked = True Then
            frmSecoesTuneisUniforme.Show()

        ElseIf optCritico.Checked = True Then
        ElseIf optGradVariado.Checked = True Then
        ElseIf optCurvasDescarga.Checked = True Then
        End If
    End Sub
End Class
