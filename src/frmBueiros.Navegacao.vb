' Leaving page 0 of SSTabBueiros is only allowed once the inputs are complete and the calculation
' has run. cmdOk_Click requests page 1, and SSTabBueiros_SelectedIndexChanged checks three things:
' that one of the six optTubular_/optCelular_ options and one material option are selected, and
' that the text boxes needed for the current opcao_tipo and opcao_condição are filled. If any
' check fails, it sends the user back to page 0 with a warning. Timer1 advances ProgressBar1 and
' enables cmdOk only when the bar is full, so a premature move is rejected through the clique_ok
' path.
Partial Class frmBueiros
    Inherits System.Windows.Forms.Form


    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()

    End Sub

    Private Sub SSTabBueiros_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabBueiros.SelectedIndexChanged

        Static SSTab1_SelectedItem As Short = SSTabBueiros.SelectedIndex

        ' The check runs after the index has already changed, on any tab switch, and each failing
        ' path below sets it back to 0.
        If (optTubular_Simples.Checked = True Or optTubular_duplo.Checked = True Or optTubular_triplo.Checked = True Or optCelular_simples.Checked = True Or optCelular_duplo.Checked = True Or optCelular_triplo.Checked = True) And (optConcreto.Checked = True Or optMetalico.Checked = True) Then
            ' opcao_tipo 4–6 requires one more field than 1–3 (txtbueiro8 with condition 1,
            ' txtbueiro7 with condition 2), and opcao_condição 1 also requires both coefficient
            ' boxes; any other value of either variable falls through to Exit Sub and the new tab
            ' is kept.
            Select Case opcao_tipo
                Case 1, 2, 3
                    Select Case opcao_condição
                        Case 1
                            If txtCoef_entrada.Text = vbNullString Or txtCoef_saida.Text = vbNullString Or txtbueiro1.Text = vbNullString Or txtbueiro2.Text = vbNullString Or txtbueiro3.Text = vbNullString Or txtbueiro4.Text = vbNullString Or txtbueiro5.Text = vbNullString Or txtbueiro6.Text = vbNullString Or txtbueiro7.Text = vbNullString Then GoTo entrada_incompleta
                            ' Inputs are complete but cmdOk is still disabled, so the Timer1
                            ' progress has not finished and the move is refused.
                            If cmdOk.Enabled = False Then GoTo clique_ok
                        Case 2
                            If txtbueiro1.Text = vbNullString Or txtbueiro2.Text = vbNullString Or txtbueiro3.Text = vbNullString Or txtbueiro4.Text = vbNullString Or txtbueiro5.Text = vbNullString Or txtbueiro6.Text = vbNullString Then GoTo entrada_incompleta
                            If cmdOk.Enabled = False Then GoTo clique_ok
                    End Select
                Case 4, 5, 6
                    Select Case opcao_condição
                        Case 1
                            If txtCoef_entrada.Text = vbNullString Or txtCoef_saida.Text = vbNullString Or txtbueiro1.Text = vbNullString Or txtbueiro2.Text = vbNullString Or txtbueiro3.Text = vbNullString Or txtbueiro4.Text = vbNullString Or txtbueiro5.Text = vbNullString Or txtbueiro6.Text = vbNullString Or txtbueiro7.Text = vbNullString Or txtbueiro8.Text = vbNullString Then GoTo entrada_incompleta
                            If cmdOk.Enabled = False Then GoTo clique_ok
                        Case 2
                            If txtbueiro1.Text = vbNullString Or txtbueiro2.Text = vbNullString Or txtbueiro3.Text = vbNullString Or txtbueiro4.Text = vbNullString Or txtbueiro5.Text = vbNullString Or txtbueiro6.Text = vbNullString Or txtbueiro7.Text = vbNullString Then GoTo entrada_incompleta
                            If cmdOk.Enabled = False Then GoTo clique_ok
                    End Select
            End Select
        Else
            GoTo entrada_incompleta
        End If
        Exit Sub

entrada_incompleta:
        ' Setting SelectedIndex to 0 re-raises this handler; on that nested call the index is
        ' already 0, so both the reset and the message are skipped, avoiding a loop and a
        ' duplicate warning.
        If SSTabBueiros.SelectedIndex <> 0 Then
            SSTabBueiros.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Exit Sub

clique_ok:
        If SSTabBueiros.SelectedIndex <> 0 Then
            SSTabBueiros.SelectedIndex = 0
            MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
        End If

    End Sub


    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' This only changes the tab; the SelectedIndexChanged handler decides whether the move
        ' stands.
        SSTabBueiros.SelectedIndex = 1


    End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

		' Each tick adds 5, so a bar going from 0 to a Maximum of 100 fills after 20 ticks, and
		' cmdOk stays disabled until then.
		ProgressBar1.Value += 5

		If ProgressBar1.Value = ProgressBar1.Maximum Then
			Timer1.Enabled = False
			cmdOk.Enabled = True
		End If
	End Sub

    Private Sub lblResposta6_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblResposta6_bueiro.Click

    End Sub

    Private Sub lblResposta7_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
