''' <summary>
''' Form where the user picks a combination of radio options and then opens the matching window. On
''' load, only optCSimples and frameCS are active. The option handlers then switch frames and cmdOk
''' depending on which pair of options is checked. cmdOk_Click tests the same pairs: optCSimples
''' with optEscPermanente opens frmEscoamentoPermanente, while optCCompostos with either
''' optRMalhadas or optRRamifacadas shows an information message.
''' </summary>
Public Class frmCondutosForcados

    Private Sub frmCondutosForcados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If this changes the checked state, optCSimples_CheckedChanged runs and turns frameFinal
        ' and cmdOk on; the lines below then switch them off again.
        optCSimples.Checked = True
        optCCompostos.Enabled = False
        optRMalhadas.Enabled = False
        optRRamifacadas.Enabled = False
        frameCS.Enabled = True
        frameCC.Enabled = False
        frameFinal.Enabled = False
        cmdOk.Enabled = False

    End Sub

    Private Sub optCCompostos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCCompostos.CheckedChanged

        'Condutos Forçados:

        If sender.checked = True Then

            ' Reached only when the option becomes checked; unchecking also raises CheckedChanged
            ' but is ignored here.
            frameCC.Enabled = False
            frameCS.Enabled = True
            frameFinal.Enabled = True
            ' cmdOk stays off until optRMalhadas or optRRamifacadas is chosen, and their handlers
            ' enable it only while optCCompostos is checked.
            cmdOk.Enabled = False

            ' Clearing optEscPermanente keeps the pair tested in cmdOk_Click from matching
            ' alongside optCCompostos.
            optEscPermanente.Checked = False

        End If

    End Sub

    Private Sub optCSimples_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCSimples.CheckedChanged

        'Condutos Forçados:

        If sender.checked = True Then

            frameCS.Enabled = True
            frameCC.Enabled = False
            frameFinal.Enabled = True
            cmdOk.Enabled = True

            optRRamifacadas.Checked = False

        End If

    End Sub

    Private Sub optRMalhadas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRMalhadas.CheckedChanged

        'Condutos Forçados:

        If sender.checked = True And optCCompostos.Checked Then

            ' And evaluates both operands, so the check is valid whichever option changed last.
            cmdOk.Enabled = True

        End If

    End Sub

    Private Sub optRRamifacadas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRRamifacadas.CheckedChanged

        'Condutos Forçados:

        If sender.checked = True And optCCompostos.Checked Then

            cmdOk.Enabled = True

        End If

    End Sub

    Private Sub optEscPermanente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEscPermanente.CheckedChanged

        If sender.checked = True And optCSimples.Checked Then

            cmdOk.Enabled = True
            frameFinal.Enabled = True

        End If

    End Sub

    Private Sub optEscTransitorio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If sender.checked = True And optCSimples.Checked Then

            frameFinal.Enabled = True

        End If

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' Each pair is tested in its own If; when no pair matches, the click does nothing.
        If optRRamifacadas.Checked And optCCompostos.Checked Then

            MessageBox.Show("Módulo em fase de desenvolvimento!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        If optEscPermanente.Checked And optCSimples.Checked Then

            ' Show opens the default instance modelessly, leaving this form open.
            frmEscoamentoPermanente.Show()

        End If

        If optRMalhadas.Checked And optCCompostos.Checked Then

            MessageBox.Show("Módulo em fase de desenvolvimento!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click

        Me.Close()

    End Sub

End Class
