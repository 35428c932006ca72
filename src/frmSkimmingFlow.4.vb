Partial Friend Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

    ' Limite adotado para a velocidade no início da aeração (m/s)
    Const Vcra As Double = 15

    Sub Calculo_Escadas()

        txtVazao_Escadas.Text = Configuração_PV_Escadas(txtVazao_Escadas.Text)
        txtLargura_Escadas.Text = Configuração_PV_Escadas(txtLargura_Escadas.Text)
        txtAltura_degr_Escadas.Text = Configuração_PV_Escadas(txtAltura_degr_Escadas.Text)
        txtComprimento_Escada.Text = Configuração_PV_Escadas(txtComprimento_Escada.Text)
        txtAltura_Escadas.Text = Configuração_PV_Escadas(txtAltura_Escadas.Text)

        Dim Q, B, S, L, H_dam As Double
        Q = CDbl(txtVazao_Escadas.Text)
        B = CDbl(txtLargura_Escadas.Text)
        S = CDbl(txtAltura_degr_Escadas.Text)
        L = CDbl(txtComprimento_Escada.Text)
        H_dam = CDbl(txtAltura_Escadas.Text)

        If B <= 0 Or S <= 0 Then
            SSTabEscadas.SelectedIndex = 0
            MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Escadas.Focus()
            controleSkimming = 1
            Exit Sub
        End If

        'Ângulo, vazão unitária e profundidade crítica
        Dim teta_rad, teta_graus, q_unit, dc, S_dc As Double
        teta_rad = Math.Atan(S / L)
        teta_graus = teta_rad * 180 / Math.PI
        q_unit = Q / B
        dc = Prof_critica_Escadas(Q, B)
        S_dc = S / dc

        'Verificação do regime Skimming Flow
        If Not (S_dc < Lim_superior_Escadas(teta_rad) And teta_graus >= 5.7 And teta_graus <= 55) Then
            SSTabEscadas.SelectedIndex = 0
            MessageBox.Show("O escoamento não ocorre no regime Skimming Flow para os dados fornecidos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleSkimming = 1
            Exit Sub
        End If

        'Classificação do escoamento
        imgTipoA19.Visible = False
        imgTipoB.Visible = False
        imgTipoA55.Visible = False
        If teta_graus <= 19 Then
            If S_dc < Curva_limite_Escadas(teta_rad) Then
                Classificação = "Tipo A"
                imgTipoA19.Visible = True
            Else
                Classificação = "Tipo B"
                imgTipoB.Visible = True
            End If
        Else
            Classificação = "Tipo A"
            imgTipoA55.Visible = True
        End If
        lblClassificacao_Escadas.Text = "Skimming Flow - " & Classificação

        'Parâmetros hidráulicos
        Dim f, hw, C, Y90, Alt_parede, He_dc, H_res As Double
        Dim caso As String
        If S_dc < 0.5 Then
            f = coef_atrito_Escadas(teta_graus, "Coef_max_A", S_dc)
        Else
            f = coef_atrito_Escadas(teta_graus, "Coef_max", S_dc)
        End If
        hw = Prof_representativa_Escadas(dc, f, teta_rad)
        C = Conc_media_ar_Escadas(teta_graus, S_dc)
        Y90 = Prof_escoamento_Escadas(hw, C)
        Alt_parede = Altura_muro_Escadas(Y90)
        He_dc = Altura_relativa_Escadas(teta_graus, S_dc)
        If H_dam >= He_dc * dc Then
            caso = "Aproxi_uniforme"
        Else
            caso = "Nao_uniforme"
        End If
        H_res = Energ_residual_Escadas(hw, dc, teta_graus, teta_rad, He_dc, H_dam, Classificação, caso)

        'Profundidade final: raiz supercrítica de y³ - Hres.y² + q²/2g = 0
        Dim raizes(3) As String
        Dim y_final As Double
        resolve_equacao(1, -H_res, 0, q_unit ^ 2 / (2 * 9.81), raizes, 0, y_final)

        'Início do escoamento aerado (CHANSON, 1994)
        Dim k, F_rug, La, Ya, Va As Double
        k = S * Math.Cos(teta_rad)
        F_rug = q_unit / Math.Sqrt(9.81 * Math.Sin(teta_rad) * k ^ 3)
        La = 9.719 * k * Math.Sin(teta_rad) ^ 0.0796 * F_rug ^ 0.713
        Ya = 0.4034 * k * Math.Sin(teta_rad) ^ (-0.04) * F_rug ^ 0.592
        Va = q_unit / Ya

        'Resultados
        lblResp_Angulo_Escadas.Text = Math.Round(teta_graus, 2)
        lblResp_q_Escadas.Text = Math.Round(q_unit, 3)
        lblResp_Yc_Escadas.Text = Math.Round(dc, 3)
        lblResp_Atrito_Escadas.Text = Math.Round(f, 3)
        lblResp_Concent_Escadas.Text = Math.Round(C, 3)
        lblResp_Y09_Escadas.Text = Math.Round(Y90, 3)
        lblResp_Alt_parede_Escadas.Text = Math.Round(Alt_parede, 3)
        lblResp_Energia_Escadas.Text = Math.Round(H_res, 3)
        lblProfFinalEscResp.Text = Math.Round(y_final, 3)
        lblResp_Veloc_Escadas.Text = Math.Round(q_unit / y_final, 3)
        lblVelocidadeAeradoResp.Text = Math.Round(q_unit / Y90, 3)

        'Visualização
        lblProf_critica2_Escadas.Text = Math.Round(dc, 3)
        lblProfVertice2_Escadas.Text = Math.Round(Y90, 3)
        lblAngulo2_Escadas.Text = Math.Round(teta_graus, 2)
        lblAlt_Total2_Escadas.Text = txtAltura_Escadas.Text
        lblHw2_Escadas.Text = Math.Round(Alt_parede, 3)
        lblS2_Escadas.Text = txtAltura_degr_Escadas.Text
        lblL2_Escadas.Text = txtComprimento_Escada.Text

        'Início do escoamento
        lblkResp.Text = Math.Round(k, 3)
        lblLaResp.Text = Math.Round(La, 3)
        lblYaResp.Text = Math.Round(Ya, 3)

        'Risco de cavitação
        lblVelocidadeInicioAeracaoResp.Text = Math.Round(Va, 2)
        lblVelocidadeCriticaAeracaoResp.Text = Vcra
        marcacaoPontoSkimming(Va)
        If Va < Vcra Then
            lblcondicaoProjeto.Text = "Sem risco de cavitação no início da aeração"
            lblcondicaoProjeto.BackColor = Color.Green
        Else
            lblcondicaoProjeto.Text = "Risco de cavitação no início da aeração"
            lblcondicaoProjeto.BackColor = Color.Red
        End If

        Relatório_Escadas()

    End Sub

    Sub Relatório_Escadas()

        With GridRelatorioDados.DefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 11, Drawing.FontStyle.Regular)
            .ForeColor = Color.Black
        End With
        GridRelatorioDados.Rows.Clear()

        Dim titulos() As Label = {lblVazao_Escadas, lblLargura_Escadas, lblAltura_degr_Escadas, lblComprimento_Escadas, lblAltura_Total_Escadas}
        Dim entradas() As TextBox = {txtVazao_Escadas, txtLargura_Escadas, txtAltura_degr_Escadas, txtComprimento_Escada, txtAltura_Escadas}
        Dim rotulos() As Label = {lblAngulo_Escadas, lblq_Escadas, lblYc_Escadas, lblAtrito_Escadas, lblConcent_Escadas, lblY09_Escadas, _
                                  lblAlt_parede_Escadas, lblEnergia_Escadas, lblProfFinalEscText, lblVeloc_Escadas, lblVelocidadeAeradoText, _
                                  lblkText, lblLaText, lblYaText, lblVelocidadeInicioAeracaoText}
        Dim respostas() As Label = {lblResp_Angulo_Escadas, lblResp_q_Escadas, lblResp_Yc_Escadas, lblResp_Atrito_Escadas, lblResp_Concent_Escadas, lblResp_Y09_Escadas, _
                                    lblResp_Alt_parede_Escadas, lblResp_Energia_Escadas, lblProfFinalEscResp, lblResp_Veloc_Escadas, lblVelocidadeAeradoResp, _
                                    lblkResp, lblLaResp, lblYaResp, lblVelocidadeInicioAeracaoResp}
        Dim i As Integer

        TituloRelatorio("Dados de Entrada")
        For i = 0 To 4
            GridRelatorioDados.Rows.Add(titulos(i).Text, entradas(i).Text)
        Next i
        TituloRelatorio("   ")
        TituloRelatorio("Resultados")
        GridRelatorioDados.Rows.Add("Classificação", Classificação)
        For i = 0 To rotulos.Length - 1
            GridRelatorioDados.Rows.Add(rotulos(i).Text, respostas(i).Text)
        Next i
        GridRelatorioDados.Rows.Add(lblcondicaoProjeto.Text, "")
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub TituloRelatorio(ByVal titulo As String)
        Dim linha As Integer = GridRelatorioDados.Rows.Add()
        Dim newCell As HMergedCell
        For i As Integer = 0 To 1
            GridRelatorioDados.Rows(linha).Cells(i) = New HMergedCell
            newCell = CType(GridRelatorioDados.Rows(linha).Cells(i), HMergedCell)
            newCell.LeftColumn = 0
            newCell.RightColumn = 1
        Next i
        GridRelatorioDados(0, linha).Value = titulo
    End Sub

#Region "Salvar Como..."

    Private Sub Salvar_como_Escadas()


    End Sub

#End Region

    Private Sub exportarExcel()

        Dim msgResult As DialogResult
        msgResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
        If msgResult = Windows.Forms.DialogResult.Yes Then

            Dim appExcel As New Excel.Application
            appExcel.Application.Visible = True
            Dim wb As Excel.Workbook
            wb = appExcel.Workbooks.Add
            Dim plan As Excel.Worksheet
            plan = wb.Sheets(1)

            plan.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            plan.Cells(2, 1) = "                                    Escoamentos em Degraus - Regime Skimming Flow                                    "
            plan.Range(plan.Cells(3, 1), plan.Cells(3, 7)).Merge()

            'Cópia das linhas do relatório
            Dim i As Integer
            For i = 0 To GridRelatorioDados.Rows.Count - 1
                plan.Cells(i + 4, 1) = GridRelatorioDados(0, i).Value
                plan.Range(plan.Cells(i + 4, 1), plan.Cells(i + 4, 6)).Merge()
                plan.Cells(i + 4, 7) = GridRelatorioDados(1, i).Value
            Next i

            plan = Nothing
            wb = Nothing
            appExcel = Nothing

        Else

            Exit Sub

        End If

        GC.Collect()

    End Sub

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    Private Sub SSTabEscadas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabEscadas.SelectedIndexChanged
        If txtVazao_Escadas.Text = "" Or txtLargura_Escadas.Text = "" Or txtAltura_degr_Escadas.Text = "" Or txtComprimento_Escada.Text = "" Or txtAltura_Escadas.Text = "" Then
            If SSTabEscadas.SelectedIndex <> 0 Then
                SSTabEscadas.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf cmdOk.Enabled = False Then
            If SSTabEscadas.SelectedIndex <> 0 Then
                SSTabEscadas.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

End Class
