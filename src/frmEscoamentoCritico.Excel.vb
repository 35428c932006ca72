Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

#Region "exportarExcel()"
    'Esta rotina exporta o relatório (dados de entrada e resultados) para o Excel

    Private Sub exportarExcel()
        Exportar_relatorio(GridRelatorioDados, "Escoamentos Livres - Regime Crítico")
    End Sub

#End Region

#Region "Botão OK"
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Index 1 is the results tab.
        SSTabcr.SelectedIndex = 1
    End Sub
#End Region

#Region "Temporizador para a barra de progresso"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rotina_de_erros starts the bar at 0 of 100, so 20 ticks of 5 reach the maximum exactly.
        Me.ProgressBar1.Value += 5
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            Me.Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub
#End Region

End Class
