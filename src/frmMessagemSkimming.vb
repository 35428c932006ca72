''' <summary>
''' Message window of the Risco de Cavitação button on the Início do Escoamento tab of
''' frmSkimmingFlow: what that form's cavitation tab shows.
''' </summary>
Friend Class frmMessagemSkimming

    Private Sub frmMessagemSkimming_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmSkimmingFlow
            lblTexto.Text = .lblVelocidadeInicioAeracaoText.Text & ": " & .lblVelocidadeInicioAeracaoResp.Text & vbCrLf & _
                            .lblVelocidadeCriticaAeracaoText.Text & ": " & .lblVelocidadeCriticaAeracaoResp.Text & vbCrLf & vbCrLf & _
                            .lblcondicaoProjeto.Text
        End With
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
