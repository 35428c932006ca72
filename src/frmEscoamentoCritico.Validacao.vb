' Checks the critical-flow input before computing: a channel shape and one of depth or flow must
' be selected, and the text boxes that K requires must be filled. Complete input runs Cálculo.
' Incomplete input switches to the first tab, shows a warning and sets controleCritico to 1. When
' controleCritico is 0, the progress bar is reset and Timer1 is started.
Partial Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

#Region "Sub rotinas - Rotina de erro"
    Public Sub Rotina_de_erros()
        If Not (optcr_retangular.Checked = True Or optcr_trapezoidal.Checked = True Or optcr_triangular.Checked = True Or optcr_circular.Checked = True) Then GoTo Aviso Else

        If (optcr_retangular.Checked = True Or optcr_trapezoidal.Checked = True Or optcr_triangular.Checked = True Or optcr_circular.Checked = True) Then
            If Not (optcr_profundidade.Checked = True Or optcr_vazão.Checked = True) Then GoTo Aviso Else
            If (optcr_profundidade.Checked = True Or optcr_vazão.Checked = True) Then
                ' K sets how many boxes are checked: for 1, 3 or 4 it is two, and for 2 it is
                ' three; any other K falls through to the warning.
                Select Case K
                    Case Is = 1, Is = 3, Is = 4
                        numerotxt = 2
                        If txtcr_variável1.Text = vbNullString Or txtcr_variável2.Text = vbNullString Then GoTo Aviso Else GoTo Calcula
                    Case Is = 2
                        numerotxt = 3
                        If txtcr_variável1.Text = vbNullString Or txtcr_variável2.Text = vbNullString Or txtcr_variável3.Text = vbNullString Then GoTo Aviso Else GoTo Calcula
                End Select
            End If
        End If
Aviso:
        Select Case BT
            Case Is = 0
                SSTabcr.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleCritico = 1
            ' With BT 1 and the first tab already shown, no warning appears and controleCritico
            ' keeps its earlier value.
            Case Is = 1
                If SSTabcr.SelectedIndex = 0 Then GoTo Continuar Else
                SSTabcr.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleCritico = 1
        End Select
        GoTo Continuar
Calcula:
        Cálculo()
Continuar:
        ' Any value other than 0 or 1 also falls through into the progress-bar setup.
        If controleCritico = 0 Then GoTo Clausula5729 Else If controleCritico = 1 Then Exit Sub
Clausula5729:
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
    End Sub
#End Region

End Class
