Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starting on tab 0 with cmdOk off and an empty bar means SSTabBueiros_SelectedIndexChanged
    ''' keeps every other tab closed until a calculation has run its full progress.
    ''' </summary>
    Private Sub frmBueiros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SSTabBueiros.SelectedIndex = 0
        cmdOk.Enabled = False
        ProgressBar1.Value = 0
        ' The designer leaves the Manning table button off and nothing else turns it on.
        cmdManning_bueiro.Enabled = True

    End Sub

    ''' <summary>
    ''' In a single-line If, the call after the colon also runs only when the button is checked, so
    ''' unchecking the previous button leaves opcao_tipo and the display alone.
    ''' </summary>
    Private Sub optTubular_Simples_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTubular_Simples.CheckedChanged
        If optTubular_Simples.Checked Then opcao_tipo = 1 : Apresentacao33()
    End Sub

    Private Sub optTubular_duplo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTubular_duplo.CheckedChanged
        If optTubular_duplo.Checked Then opcao_tipo = 2 : Apresentacao33()
    End Sub

    Private Sub optTubular_triplo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTubular_triplo.CheckedChanged
        If optTubular_triplo.Checked Then opcao_tipo = 3 : Apresentacao33()
    End Sub

    Private Sub optCelular_simples_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCelular_simples.CheckedChanged
        If optCelular_simples.Checked Then opcao_tipo = 4 : Apresentacao33()
    End Sub

    Private Sub optCelular_duplo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCelular_duplo.CheckedChanged
        If optCelular_duplo.Checked Then opcao_tipo = 5 : Apresentacao33()
    End Sub

    Private Sub optCelular_triplo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCelular_triplo.CheckedChanged
        If optCelular_triplo.Checked Then opcao_tipo = 6 : Apresentacao33()
    End Sub

    ''' <summary>
    ''' The tab check tests these buttons directly, while opcao_material only records which one was
    ''' last checked (1 concrete, 2 metal).
    ''' </summary>
    Private Sub optConcreto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optConcreto.CheckedChanged
        If optConcreto.Checked Then opcao_material = 1 : Apresentacao33()
    End Sub

    Private Sub optMetalico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMetalico.CheckedChanged
        If optMetalico.Checked Then opcao_material = 2 : Apresentacao33()
    End Sub

    ''' <summary>
    ''' Condition 1 makes the tab check require both coefficient boxes, and condition 2 requires
    ''' neither.
    ''' </summary>
    Private Sub optSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSim.CheckedChanged
        If optSim.Checked Then opcao_condição = 1 : Apresentacao33()
    End Sub

    Private Sub optNao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNao.CheckedChanged
        If optNao.Checked Then opcao_condição = 2 : Apresentacao33()
    End Sub

    Private Sub cbocs_TabCoefCe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbocs_TabCoefCe.SelectedIndexChanged

        ' Entrance loss coefficient of the chosen inlet (the concrete and the metal lists share some
        ' entries, with the same Ce).
        Select Case cbocs_TabCoefCe.Text
            Case "'Bolsa' saliente, com ou sem muro e alas", "Muro de testa, final do tudo arrendondado", "Tubo biselado"
                txtCoef_entrada.Text = "0,2"
            Case "'Ponta' saliente, com ou sem muro e alas", "Seção terminal conformada com aterro", "Saliente, com muro e alas", "Muro de testa,sem alas"
                txtCoef_entrada.Text = "0,5"
            Case "Saliente, sem muro e alas"
                txtCoef_entrada.Text = "0,9"
        End Select

    End Sub

    ''' <summary>
    ''' Clearing the progress and cmdOk before Rotina_erros_bueiros means a result from an earlier
    ''' click cannot open the results tab. cmdOk comes back only through Timer1_Tick once the bar is
    ''' full.
    ''' </summary>
    Private Sub cmdCalcular_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular_bueiro.Click

        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        Rotina_erros_bueiros()

    End Sub

    ''' <summary>
    ''' Cancelar and the three Terminar buttons all just close the form.
    ''' </summary>
    Private Sub cmdCancelar_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar_bueiro.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar1_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar1_bueiro.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar2_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2_bueiro.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar3_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar3_bueiro.Click
        Me.Close()
    End Sub

    Private Sub cmdNova_Tentativa_bueiros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNova_Tentativa_bueiros.Click

        ' Empties the data for a new alternative; type, material and condition stay as chosen.
        txtbueiro1.Text = ""
        txtbueiro2.Text = ""
        txtbueiro3.Text = ""
        txtbueiro4.Text = ""
        txtbueiro5.Text = ""
        txtbueiro6.Text = ""
        txtbueiro7.Text = ""
        txtbueiro8.Text = ""
        txtCoef_entrada.Text = ""
        txtCoef_saida.Text = ""
        ' Setting Text from code raises no KeyPress, so the progress reset done by the key filter
        ' has to be repeated here.
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        ' Returning to tab 0 runs the tab check with index 0, which shows no message.
        SSTabBueiros.SelectedIndex = 0
        txtbueiro1.Focus()

    End Sub

    ''' <summary>
    ''' The tab check still runs, so this lands on tab 2 only when the input is complete and cmdOk
    ''' is enabled.
    ''' </summary>
    Private Sub cmdVisualizar_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVisualizar_bueiro.Click
        SSTabBueiros.SelectedIndex = 2
    End Sub

    Private Sub cmdRelatorio1_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio1_bueiro.Click
        SSTabBueiros.SelectedIndex = 3
    End Sub

    Private Sub cmdRelatorio2_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio2_bueiro.Click
        SSTabBueiros.SelectedIndex = 3
    End Sub

    Private Sub cmdManning_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdManning_bueiro.Click
        ' Show rather than ShowDialog leaves this form usable while the table is open.
        frmCoefManningBueiros.Show()
    End Sub

    Private Sub cmdbueiro_Coef_entrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbueiro_Coef_entrada.Click

        ' Only box culverts enable this button; their Ce is typed.
        MessageBox.Show("Coeficientes de perda de carga na entrada (Ce) de bueiros celulares:" & vbCrLf & vbCrLf &
                        "Muro de testa paralelo ao aterro, arestas vivas: 0,5" & vbCrLf &
                        "Muro de testa, arestas arredondadas ou biseladas: 0,2" & vbCrLf &
                        "Alas a 30° a 75°, aresta superior viva: 0,4" & vbCrLf &
                        "Alas a 10° a 25°, aresta superior viva: 0,5" & vbCrLf &
                        "Alas paralelas (prolongamento das paredes): 0,7", "Coeficiente de entrada", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Only shows the value, and txtCoef_saida is left for the user to fill.
    ''' </summary>
    Private Sub cmdbueiro_Coef_saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbueiro_Coef_saida.Click

        MessageBox.Show("Coeficiente de perda de carga na saída (Cs): 1,0 (perda da carga cinética na saída do bueiro).", "Coeficiente de saída", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' One handler serves all ten boxes; casting sender finds the box being typed in, so the
    ''' one-comma rule applies to each box separately.
    ''' </summary>
    Private Sub txtCoef_entrada_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCoef_entrada.KeyPress, txtCoef_saida.KeyPress,
            txtbueiro1.KeyPress, txtbueiro2.KeyPress, txtbueiro3.KeyPress, txtbueiro4.KeyPress, txtbueiro5.KeyPress, txtbueiro6.KeyPress, txtbueiro7.KeyPress, txtbueiro8.KeyPress

        ' Digits, backspace and one comma (a point becomes a comma); any key resets the progress.
        If e.KeyChar = "."c Then e.KeyChar = ","c
        ' Example: a point typed into "2,5" becomes a comma, finds the comma already there and is
        ' dropped. This path skips the progress reset below.
        If e.KeyChar = ","c And InStr(CType(sender, TextBox).Text, ",") <> 0 Then
            ' A null KeyChar inserts nothing into the box.
            e.KeyChar = Chr(0)
        Else
            ' Backspace is let through so deleting still works. A rejected key such as "a" is
            ' dropped but still falls through to the reset below.
            If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> ChrW(8) And e.KeyChar <> ","c Then
                e.KeyChar = Chr(0)
            End If
            ' Any accepted or rejected key except a second comma invalidates the last calculation:
            ' the tab check then blocks the results until Calcular is run again.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Exports the grid as it stands, so its content is whatever the last Relatório_bueiros call
    ''' built.
    ''' </summary>
    Private Sub exportarExcel()
        Exportar_relatorio(GridRelatorioDados, "Estruturas Hidráulicas - Bueiros")
    End Sub

End Class
