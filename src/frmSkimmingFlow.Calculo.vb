Partial Friend Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

    ' Limite adotado para a velocidade no início da aeração (m/s)
    Const Vcra As Double = 15

    ''' <summary>
    ''' Runs the whole calculation from the five text boxes: it normalizes and parses them, checks
    ''' the flow regime, classifies the flow, computes the hydraulic results and the start of
    ''' aeration, and writes every result to labels before building the report. Each rejection sets
    ''' controleSkimming to 1 so that Rotina_erros_Escadas skips the progress bar and tab setup.
    ''' </summary>
    Sub Calculo_Escadas()

        ' Each field is rewritten through Configuração_PV_Escadas before CDbl reads it, so the
        ' report later copies the same text that was parsed.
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

        ' Width and step height are guarded here because q_unit divides by B and S_dc is built
        ' from S. The caller checks discharge, total height and length.
        If B <= 0 Or S <= 0 Then
            SSTabEscadas.SelectedIndex = 0
            MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Escadas.Focus()
            controleSkimming = 1
            Exit Sub
        End If

        'Ângulo, vazão unitária e profundidade crítica
        Dim teta_rad, teta_graus, q_unit, dc, S_dc As Double
        ' The slope comes from step rise over step run. For example, S = 0.6 and L = 1.2 give
        ' Atan(0.5) = 0.4636 rad, about 26.57 degrees.
        teta_rad = Math.Atan(S / L)
        teta_graus = teta_rad * 180 / Math.PI
        q_unit = Q / B
        dc = Prof_critica_Escadas(Q, B)
        ' The dimensionless ratio of step height to critical depth drives the regime check, the
        ' class split, the friction choice and the air concentration below.
        S_dc = S / dc

        'Verificação do regime Skimming Flow
        If Not (S_dc < Lim_superior_Escadas(teta_rad) And teta_graus >= 5.7 And teta_graus <= 55) Then
            ' Reached when S_dc is not below the upper limit or the angle lies outside 5.7 to 55
            ' degrees. Because VB's And does not short-circuit, Lim_superior_Escadas is evaluated
            ' in every case.
            SSTabEscadas.SelectedIndex = 0
            MessageBox.Show("O escoamento não ocorre no regime Skimming Flow para os dados fornecidos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleSkimming = 1
            Exit Sub
        End If

        'Classificação do escoamento
        imgTipoA19.Visible = False
        imgTipoB.Visible = False
        imgTipoA55.Visible = False
        ' The three images were all hidden just above, so after repeated runs only the one chosen
        ' here shows. A slope of 26.57 degrees skips the curve test and gives Tipo A with
        ' imgTipoA55.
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
        ' Classificação is not declared in this method, so the value set here is also what
        ' Energ_residual_Escadas receives and what Relatório_Escadas writes.
        lblClassificacao_Escadas.Text = "Skimming Flow - " & Classificação

        'Parâmetros hidráulicos
        Dim f, hw, C, Y90, Alt_parede, He_dc, H_res As Double
        Dim caso As String
        ' The ratio picks which friction variant is requested by its string key. For example, S_dc
        ' = 0.4 asks for "Coef_max_A".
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
        ' The total height is compared with He_dc times the critical depth. With dc = 0.5 and
        ' He_dc = 20 the threshold is 10, so H_dam = 15 selects "Aproxi_uniforme".
        If H_dam >= He_dc * dc Then
            caso = "Aproxi_uniforme"
        Else
            caso = "Nao_uniforme"
        End If
        H_res = Energ_residual_Escadas(hw, dc, teta_graus, teta_rad, He_dc, H_dam, Classificação, caso)

        'Profundidade final: raiz supercrítica de y³ - Hres.y² + q²/2g = 0
        Dim raizes(3) As String
        Dim y_final As Double
        ' The coefficients 1, -H_res, 0 and q²/2g map the cubic above onto resolve_equacao, which
        ' fills raizes and returns the depth in y_final. For q = 2 the constant term is 4 / 19.62,
        ' about 0.204.
        resolve_equacao(1, -H_res, 0, q_unit ^ 2 / (2 * 9.81), raizes, 0, y_final)

        'Início do escoamento aerado (CHANSON, 1994)
        Dim k, F_rug, La, Ya, Va As Double
        ' k is the step height projected normal to the slope. S = 0.6 at 26.57 degrees gives about
        ' 0.537, and the roughness Froude number below is built on it.
        k = S * Math.Cos(teta_rad)
        F_rug = q_unit / Math.Sqrt(9.81 * Math.Sin(teta_rad) * k ^ 3)
        La = 9.719 * k * Math.Sin(teta_rad) ^ 0.0796 * F_rug ^ 0.713
        Ya = 0.4034 * k * Math.Sin(teta_rad) ^ (-0.04) * F_rug ^ 0.592
        ' The velocity at the start of aeration is the unit discharge over the depth Ya. It is
        ' compared with Vcra further down.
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
        ' Both velocities are unit discharge over a depth: the final depth here and Y90 on the
        ' next line. For example, q = 2 over 0.25 gives 8.
        lblResp_Veloc_Escadas.Text = Math.Round(q_unit / y_final, 3)
        lblVelocidadeAeradoResp.Text = Math.Round(q_unit / Y90, 3)

        'Visualização
        lblProf_critica2_Escadas.Text = Math.Round(dc, 3)
        lblProfVertice2_Escadas.Text = Math.Round(Y90, 3)
        lblAngulo2_Escadas.Text = Math.Round(teta_graus, 2)
        ' These three labels copy the input text instead of a rounded number, so they show exactly
        ' the normalized entry.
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
        ' Va is marked on the chart and then compared with the 15 m/s limit. Va = 12.3 shows the
        ' green message, while a value of 15 or more shows the red one.
        lblVelocidadeCriticaAeracaoResp.Text = Vcra
        marcacaoPontoSkimming(Va)
        If Va < Vcra Then
            lblcondicaoProjeto.Text = "Sem risco de cavitação no início da aeração"
            lblcondicaoProjeto.BackColor = Color.Green
        Else
            lblcondicaoProjeto.Text = "Risco de cavitação no início da aeração"
            lblcondicaoProjeto.BackColor = Color.Red
        End If

        ' The report runs last because it reads the label texts set above, including
        ' lblcondicaoProjeto.
        Relatório_Escadas()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on each call and fills it from the current text of labels and
    ''' text boxes, so it must run after Calculo_Escadas has filled them.
    ''' </summary>
    Sub Relatório_Escadas()

        With GridRelatorioDados.DefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 11, Drawing.FontStyle.Regular)
            .ForeColor = Color.Black
        End With
        GridRelatorioDados.Rows.Clear()

        Dim titulos() As Label = {lblVazao_Escadas, lblLargura_Escadas, lblAltura_degr_Escadas, lblComprimento_Escadas, lblAltura_Total_Escadas}
        Dim entradas() As TextBox = {txtVazao_Escadas, txtLargura_Escadas, txtAltura_degr_Escadas, txtComprimento_Escada, txtAltura_Escadas}
        ' rotulos and respostas are parallel, with 15 entries each, and entry i of one names entry
        ' i of the other. Adding to only one misaligns rows or throws in the loop below.
        Dim rotulos() As Label = {lblAngulo_Escadas, lblq_Escadas, lblYc_Escadas, lblAtrito_Escadas, lblConcent_Escadas, lblY09_Escadas, _
                                  lblAlt_parede_Escadas, lblEnergia_Escadas, lblProfFinalEscText, lblVeloc_Escadas, lblVelocidadeAeradoText, _
                                  lblkText, lblLaText, lblYaText, lblVelocidadeInicioAeracaoText}
        Dim respostas() As Label = {lblResp_Angulo_Escadas, lblResp_q_Escadas, lblResp_Yc_Escadas, lblResp_Atrito_Escadas, lblResp_Concent_Escadas, lblResp_Y09_Escadas, _
                                    lblResp_Alt_parede_Escadas, lblResp_Energia_Escadas, lblProfFinalEscResp, lblResp_Veloc_Escadas, lblVelocidadeAeradoResp, _
                                    lblkResp, lblLaResp, lblYaResp, lblVelocidadeInicioAeracaoResp}
        Dim i As Integer

        Linha_titulo(GridRelatorioDados, "Dados de Entrada")
        ' The fixed bound 4 matches the five entries of titulos and entradas.
        For i = 0 To 4
            GridRelatorioDados.Rows.Add(titulos(i).Text, entradas(i).Text)
        Next i
        Linha_titulo(GridRelatorioDados, "   ")
        Linha_titulo(GridRelatorioDados, "Resultados")
        GridRelatorioDados.Rows.Add("Classificação", Classificação)
        For i = 0 To rotulos.Length - 1
            GridRelatorioDados.Rows.Add(rotulos(i).Text, respostas(i).Text)
        Next i
        GridRelatorioDados.Rows.Add(lblcondicaoProjeto.Text, "")
        ' Alignment is set on the column's default style, so it also covers rows added before this
        ' line.
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

#Region "Salvar Como..."

    Private Sub Salvar_como_Escadas()


    End Sub

#End Region

    Private Sub exportarExcel()
        ' The export contains only what the last Relatório_Escadas call left in the grid.
        Exportar_relatorio(GridRelatorioDados, "Escoamentos em Degraus - Regime Skimming Flow")
    End Sub

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    ''' <summary>
    ''' Any tab other than the data tab bounces back while a field is empty or while cmdOk is
    ''' disabled. Setting SelectedIndex to 0 raises this event again, but the inner index checks
    ''' then skip, so it does not loop.
    ''' </summary>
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
