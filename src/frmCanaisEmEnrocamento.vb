''' <summary>
''' Sizes a riprap-lined trapezoidal channel in three steps that share state through the form's
''' fields. The user types discharge, bottom width, side slope, bed slope and Cu, and "Calcular"
''' picks a calculated D50 from two empirical equations chosen by slope. A 20-tick progress timer
''' then enables cmdOk, which unlocks the other tabs. The user adopts a D50 (which suggests D0 and
''' D100), then adopts D0 and D100, and the results step picks a Manning coefficient, solves a
''' degree-10 polynomial for normal depth, and derives area, velocity, top width and two layer
''' thicknesses into a report grid that can also be copied to a new Excel sheet. Typing in any input
''' clears every result that depends on it, and the tab handler refuses to leave tab 0 until the
''' chain has run in order.
''' </summary>
Public Class frmCanaisEmEnrocamento

    'Algumas variáveis globais
    Private existeErro As Boolean
    ''' <summary>
    ''' Set by verificaDeclividadeD50 when the slope is outside every D50 range, and reset at the
    ''' start of each "Calcular" click; while it is True the progress timer is not started, so cmdOk
    ''' stays disabled.
    ''' </summary>
    Private erroDeclividade As Boolean
    Private limiteColuna As Double = 1800
    Private tipoSecao As String = Nothing
    Private erroTab As Boolean
    ''' <summary>
    ''' The fields from here to velocidadeEscoamento that the calculations use are filled by
    ''' cmdCalcular_Click from the text boxes, or by the calculation routines, and are read by every
    ''' later step. Nothing recomputes them, so results always reflect the last successful
    ''' "Calcular" click.
    ''' </summary>
    Private vazaoProjeto As Double
    Private baseMenor As Double
    Private inclinacaoLateral As Double
    Private declividade As Double
    Private densidadeMedia As Double
    Private fatorCorrecao As Double
    ''' <summary>
    ''' Uniformity coefficient typed in txtCu; it only enters the second D50 equation, raised to
    ''' 0.7.
    ''' </summary>
    Private Cu As Double
    Private intensidadeTurbulencia As Double
    Private areaMolhada As Double
    Private velocidadeEscoamento As Double
    'atributos para criação do Excel
    Dim xl As Microsoft.Office.Interop.Excel.Application = Nothing
    Dim xlw As Microsoft.Office.Interop.Excel.Workbook = Nothing
    Dim xsheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
    Dim xrange As Microsoft.Office.Interop.Excel.Range = Nothing
    'Variáveis globais para o fom tabPage 1
    Private d50_1 As Double
    Private d50_2 As Double
    ''' <summary>
    ''' The calculated D50 chosen by verificaDeclividadeD50, shown rounded in lblD50Resp; it keeps
    ''' its previous value when the slope is rejected.
    ''' </summary>
    Private d50Abt As Double
    ''' <summary>
    ''' D50 typed by the user and accepted by cmdOkD50_Click. It feeds the Manning equations and the
    ''' 2×D50 thickness, not the calculated D50.
    ''' </summary>
    Private d50Adotado As Double
    Private d0Adotado As Double
    Private d100Adotado As Double
    ''' <summary>
    ''' Suggested D100 and D0 from cmdOkD50_Click; the adopted values typed by the user are kept
    ''' separately in d100Adotado and d0Adotado.
    ''' </summary>
    Private d100 As Double
    Private d0 As Double
    'Variável para o ponto anterior do tab
    Private PreviousTab As Short
    'Outras variáveis necessárias
    Private qEsp As Double
    ''' <summary>
    ''' Specific discharge (qEsp = Q / b) raised by the fixed factor 1.35; only the first D50
    ''' equation uses it.
    ''' </summary>
    Private qdesign As Double
    ''' <summary>
    ''' Normal depth returned by Calculo_Profundidade; area, velocity and top width are all computed
    ''' from it.
    ''' </summary>
    Private profNormal As Double
    Private Ct As Double
    Private Vb As Double
    Private U As Double
    Private bSuperficial As Double
    ''' <summary>
    ''' Layer thickness as 1.5 × adopted D100; eEnrocamento2 below is the alternative 2 × adopted
    ''' D50.
    ''' </summary>
    Private eEnrocamento As Double
    Private eEnrocamento2 As Double
    'Para manning
    Private manning_1 As Double
    Private manning_2 As Double
    ''' <summary>
    ''' Manning coefficient picked by verificaDeclividadeManning and used as the roughness in the
    ''' depth polynomial.
    ''' </summary>
    Private manningAbt As Double
    ''' <summary>
    ''' Records which Manning equation was picked (1 or 2) so cmdManningHelp_Click can name its
    ''' method; it is 0 before the first pick.
    ''' </summary>
    Private manningHelp As Integer


    ''' <summary>
    ''' Brings the form to its empty starting state on tab 0. cmdOk is disabled so the tab guard
    ''' blocks the other tabs, and the D0/D100 frame is disabled until a D50 is adopted.
    ''' </summary>
    Private Sub frmCanaisEmEnrocamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Verifica se existe erro
        cmdManningHelp.Enabled = True

        frameDmaxDmin.Enabled = False
        cmdCu.Enabled = True
        existeErro = False
        erroDeclividade = False
        SSTabCanaisEnrocamento.SelectedIndex = 0
        cmdOk.Enabled = False
        'Zera os campos
        txtVazaoProjeto.Text = Nothing
        txtBaseMenor.Text = Nothing
        txtInclinacaoLateral.Text = Nothing
        txtDeclividade.Text = Nothing
        txtCu.Text = Nothing
        txtVazaoProjeto.Focus()

    End Sub


    ''' <summary>
    ''' Runs after the tab has already changed, and sends the user back when an earlier step is
    ''' unfinished. Setting SelectedIndex here raises the event again, but the re-entry does
    ''' nothing: at index 0 every inner test needs a non-zero index, and at index 1 the later
    ''' branches allow tab 1.
    ''' </summary>
    Private Sub SSTabCanaisEnrocamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabCanaisEnrocamento.SelectedIndexChanged

        PreviousTab = SSTabCanaisEnrocamento.SelectedIndex
        ' In VB a string compared with Nothing is equal when it is empty, so the txtCu test works
        ' the same as the "" tests beside it.
        If txtVazaoProjeto.Text = "" Or txtBaseMenor.Text = "" Or txtInclinacaoLateral.Text = "" Or txtDeclividade.Text = "" Or txtCu.Text = Nothing Then
            If SSTabCanaisEnrocamento.SelectedIndex <> 0 Then
                SSTabCanaisEnrocamento.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        ElseIf (cmdOk.Enabled = False) Then
            If SSTabCanaisEnrocamento.SelectedIndex <> 0 Then
                SSTabCanaisEnrocamento.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        ElseIf txtd50Adotado.Text = "" Or txtd0Adotado.Text = "" Or txtd100Adotado.Text = "" Then
            ' Tab 1 stays reachable here because that is where the adopted diameters are typed;
            ' only a jump to tab 2 is redirected.
            If SSTabCanaisEnrocamento.SelectedIndex <> 0 And SSTabCanaisEnrocamento.SelectedIndex <> 1 Then
                SSTabCanaisEnrocamento.SelectedIndex = 1
                MessageBox.Show("Digite os valores de D50, D0 e D100!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        ElseIf lblNumeroManningResp.Text = "" Then
            If SSTabCanaisEnrocamento.SelectedIndex <> 0 And SSTabCanaisEnrocamento.SelectedIndex <> 1 Then
                SSTabCanaisEnrocamento.SelectedIndex = 1
                MessageBox.Show("Dados incompatíveis para execução dos cálculos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Filters keys typed into the discharge box and invalidates everything computed from it. The
    ''' four other input boxes below repeat this handler for their own text box.
    ''' </summary>
    Private Sub txtVazaoProjeto_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazaoProjeto.KeyPress
        ' A typed period becomes a comma, so either key enters the comma decimal separator that
        ' the later text-to-Double conversions receive.
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' InStr returns 0 when no comma is present yet, so only a second comma is suppressed.
        ' Setting KeyChar to ChrW(0) makes the text box insert nothing.
        If eventArgs.KeyChar = ","c And InStr(txtVazaoProjeto.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Only digits, backspace (code 8) and the comma survive, so a minus sign or a letter
            ' cannot be typed.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            ' This reset runs for every key that reaches the Else branch, even one just suppressed
            ' above. It clears adopted diameters and results and disables cmdOk, so the tab guard
            ' forces a new "Calcular" before the other tabs open.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            txtd50Adotado.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same key filter and result reset as txtVazaoProjeto_KeyPress, applied to the bottom width
    ''' box.
    ''' </summary>
    Private Sub txtBaseMenor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBaseMenor.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtBaseMenor.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            txtd50Adotado.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same key filter and result reset as txtVazaoProjeto_KeyPress, applied to the side slope box.
    ''' </summary>
    Private Sub txtInclinacaoLateral_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInclinacaoLateral.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtInclinacaoLateral.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            txtd50Adotado.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same key filter and result reset as txtVazaoProjeto_KeyPress, applied to the bed slope box.
    ''' </summary>
    Private Sub txtDeclividade_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDeclividade.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtDeclividade.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            txtd50Adotado.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same key filter and result reset as txtVazaoProjeto_KeyPress, applied to the Cu box.
    ''' </summary>
    Private Sub txtCu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCu.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtCu.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            txtd50Adotado.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Marks every key press as handled, so no typed character reaches the control.
    ''' </summary>
    Private Sub cboxIT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    'Após clicar botão calcular
    Private Sub rotinaErro()
        ' Any empty input stops the calculation at once; existeErro tells cmdCalcular_Click to
        ' skip all later steps.
        If txtVazaoProjeto.Text = Nothing Or txtBaseMenor.Text = Nothing Or txtInclinacaoLateral.Text = Nothing Or txtDeclividade.Text = Nothing Or txtCu.Text = Nothing Then
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            SSTabCanaisEnrocamento.SelectedIndex = 0
            txtVazaoProjeto.Focus()
            existeErro = True

        Else

            ' The text-to-Double assignments below use the current culture; text that does not
            ' parse, such as a lone comma, leaves its value at 0. Zero and negative values are
            ' rejected so that Q/b and the fractional powers stay defined.
            Dim f As Double
            Dim g As Double
            Dim h As Double
            Dim i As Double
            Dim j As Double

            ' Pegando os valores dos campos de texto
            If IsNumeric(txtVazaoProjeto.Text) And IsNumeric(txtBaseMenor.Text) And IsNumeric(txtInclinacaoLateral.Text) And IsNumeric(txtDeclividade.Text) And IsNumeric(txtCu.Text) Then
                f = txtVazaoProjeto.Text
                g = txtBaseMenor.Text
                h = txtInclinacaoLateral.Text
                i = txtDeclividade.Text
                j = txtCu.Text
            End If

            ' Verificando a compatibilidade de dados
            If (((f < 0) Or (f = 0)) Or ((g < 0) Or (g = 0)) Or ((h < 0) Or (h = 0)) Or ((i < 0) Or (i = 0)) Or ((j < 0) Or (j = 0))) Then

                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                SSTabCanaisEnrocamento.SelectedIndex = 0
                txtVazaoProjeto.Focus()
                existeErro = True
            Else

            End If
        End If
    End Sub

    'Efetua os cálculos das velocidades e coeficiente de uniformidade
    Private Sub calculoVariaveis()
        ' Uses the parsed inputs, so it must follow the assignments in cmdCalcular_Click. Example:
        ' Q = 10, b = 5 gives qEsp = 2 and qdesign = 2.7. With slope 0.05, d50_1 = 50.74 × 0.2758
        ' × 1.7441 / 100 ≈ 0.244. Both D50 values are divided by 100, and the report labels D50 in
        ' metres.
        qEsp = vazaoProjeto / baseMenor
        qdesign = qEsp * 1.35
        d50_1 = 50.74 * (declividade ^ 0.43) * (qdesign ^ 0.56) / 100
        ' Example with Cu = 2.12, slope 0.3 and qEsp = 2: 97.82 × 1.692 × 0.4305 × 1.602 / 100 ≈
        ' 1.14.
        d50_2 = 97.82 * (Cu ^ 0.7) * (declividade ^ 0.7) * (qEsp ^ 0.68) / 100
    End Sub

    'Verifica qual das equações utilizar
    Private Sub verificaDeclividadeD50(ByVal declividade As Double)

        ' The parameter shadows the field of the same name. Slopes in [0.01, 0.1) use d50_1,
        ' slopes in (0.2, 0.45] use d50_2, and slopes in [0.1, 0.2] take the larger of the two.
        ' Example: slope 0.05 keeps d50_1 ≈ 0.244.
        If (declividade >= 0.01) And (declividade < 0.1) Then
            d50Abt = d50_1
        ElseIf (declividade > 0.2) And (declividade <= 0.45) Then
            d50Abt = d50_2
        ElseIf (declividade >= 0.1) And (declividade <= 0.2) Then
            If (d50_1 > d50_2) Then
                d50Abt = d50_1
            Else
                d50Abt = d50_2
            End If
        Else
            ' Outside [0.01, 0.45] d50Abt is left unchanged and erroDeclividade stops the rest of
            ' the click handler.
            MessageBox.Show("A declividade está fora das condições estabelecidas pela metodologia de cálculo do D50 (Declividade deve ser igual/maior a 0,01 m/m ou igual/menor que 0,45 m/m).", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            erroDeclividade = True
        End If
    End Sub

    'Verifica qual das equações utilizar bem como calcula o manning associado ao D50
    Private Function verificaDeclividadeManning(ByVal declividade As Double) As Boolean
        ' Both candidates are computed from the adopted D50, so cmdOkD50_Click must have run
        ' first. Example: slope 0.05 and D50 0.25 give S·1000·D50 = 12.5, so manning_1 ≈ 0.029 ×
        ' 1.4496 ≈ 0.0420 and manning_2 ≈ 0.0273 × 1.4942 ≈ 0.0408.
        manning_1 = 0.029 * ((declividade * 1000 * d50Adotado) ^ 0.147)
        manning_2 = 0.0273 * ((declividade * 1000 * d50Adotado) ^ 0.159)

        ' Rounding to five places affects only the range tests below, not the coefficients already
        ' computed. A slope typed as 0,333334 rounds to 0.33333 and passes the upper bound.
        declividade = System.Math.Round(declividade, 5)

        'Verifica qual equação utilizar (caso maning 1 ou manning 2), e faz o cálculo
        If (declividade >= 0.01) And (declividade < 0.028) Then
            manningAbt = manning_2
            manningHelp = 2
        ElseIf (declividade > 0.2) And (declividade <= 0.33333) Then
            manningAbt = manning_1
            manningHelp = 1
        ElseIf (declividade >= 0.028) And (declividade <= 0.2) Then
            If (manning_1 > manning_2) Then

                manningAbt = manning_1
                manningHelp = 1
            Else
                manningAbt = manning_2
                manningHelp = 2
            End If
        Else

            MessageBox.Show("A declividade está fora das condições estabelecidas pela metodologia de cálculo do coeficiente de Manning associado ao D50 (Declividade deve ser igual/maior a 0,01 m/m ou igual/menor que 0,33 m/m).", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' On rejection manningAbt and manningHelp keep their previous values, and the caller
            ' stops before the depth calculation.
            Return False
        End If

        Return True

    End Function

    'Calcula a velocidade do escoamento
    Private Sub calcVelocidadeEsc(ByVal vazao As Double, ByVal area As Double)
        ' Mean velocity Q / A. Example: Q = 10 over A = 7 gives about 1.43.
        velocidadeEscoamento = vazao / area
    End Sub

    Private Sub calcAreaMolhada(ByVal larguraInferior As Double, ByVal profundidade As Double, ByVal inclinacaoLateral As Double)
        ' Trapezoid area (b + m·y)·y. Example: b = 5, y = 1, m = 2 gives (5 + 2)·1 = 7.
        areaMolhada = (larguraInferior + inclinacaoLateral * profundidade) * profundidade
    End Sub

    ''' <summary>
    ''' Finds normal depth as a root of F(y) = A⁵ − K·P², with A = y(b + m·y), P = b + 2y√(1 + m²)
    ''' and K = (Q·n/√S)³. This is Manning's equation cubed and rearranged. Work is done in Single
    ''' precision on local copies of the fields.
    ''' </summary>
    Private Sub calcProfEscoamento()

        Dim i As Object
        Dim Q1, b1, m1, i1, base1, limsup1, limsup2, liminf1, An, Bn As Single
        Dim An_1(361), F(11), F_inverso(11) As Single
        Dim F_grau As Short
        Dim Raizes(2) As Single
        'Variáveis locais
        Dim temp As Single

        ' Valores da calculadora
        Q1 = vazaoProjeto
        ' i1 receives the Manning coefficient and b1 the slope, so temp below is K = (Q·n/√S)³.
        i1 = manningAbt
        b1 = declividade
        base1 = baseMenor
        m1 = inclinacaoLateral

        '-------------------------------------------------------------------------------------------------
        ' Construção do Polinômio F(Yi)
        ' Y(i+1) = Y(i) - F(Yi) / F´(Yi)
        ' Y(i) : Aproximação termo a termo
        ' Valor inicial é o inferior passado pela função 'LimInferior'
        ' F(Yi) e F´(Yi)
        ' A precisão é calculada em 'Verificação_An': A(n)-A(n-1) < Precisão(Valor passado para a função)

        'Pegando os valores ai do polinômio
        temp = ((Q1 * i1) / (b1 ^ 0.5)) ^ 3
        ' F(5)..F(10) are the binomial expansion of y⁵(b + m·y)⁵, which is A⁵. Example: b = 5, m =
        ' 2 gives 3125, 6250, 5000, 2000, 400 and 32. F(3) and F(4) are never assigned and stay 0.
        F(10) = m1 ^ 5
        F(9) = 5 * base1 * (m1 ^ 4)
        F(8) = 10 * (base1 ^ 2) * (m1 ^ 3)
        F(7) = 10 * (base1 ^ 3) * (m1 ^ 2)
        F(6) = 5 * (base1 ^ 4) * m1
        F(5) = base1 ^ 5

        ' Expanding −K·P² gives these three terms: −K·b², −4K·b·√(1 + m²)·y and −4K·(1 + m²)·y².
        F(2) = -(4 * temp * (1 + m1 ^ 2))
        F(1) = -(4 * temp * base1 * ((1 + m1 ^ 2) ^ 0.5))
        F(0) = (-(base1 ^ 2)) * temp

        ' Each coefficient is replaced by what Verificação_An returns for it, index by index.
        For i = 0 To 10
            F(i) = Verificação_An(F, F(i), 10)
        Next

        ' Encontrando o An de acordo com a Carência (Grau1) do polinômio de F(Yi)
        Bn = Bn_Calculo(F, 10)
        An = An_Calculo(F, 10)
        F_grau = Grau_Calculo(F, 10)

        ' limsup1 comes from the bound data of F itself and is later passed to
        ' Calculo_Profundidade as the upper limit.
        limsup1 = LimSuperior(Bn, An, F_grau)

        '-------------------------------------------------------------------------------------------------
        ' Polinômio com os coeficientes em ordem inversa
        F_inverso(10) = F(0)
        F_inverso(9) = F(1)
        F_inverso(8) = F(2)
        F_inverso(5) = F(5)
        F_inverso(4) = F(6)
        F_inverso(3) = F(7)
        F_inverso(2) = F(8)
        F_inverso(1) = F(9)
        F_inverso(0) = F(10)

        For i = 0 To 10
            F_inverso(i) = Verificação_An(F_inverso, F_inverso(i), 10)
        Next

        Bn = Bn_Calculo(F_inverso, 10)
        An = An_Calculo(F_inverso, 10)
        F_grau = Grau_Calculo(F_inverso, 10)

        ' Encontrando o Yi = Limite inferior
        limsup2 = LimSuperior(Bn, An, F_grau)
        liminf1 = LimInferior(limsup2)

        '-------------------------------------------------------------------------------------------------
        ' Encontrando a profundidade do escoamento

        profNormal = Calculo_Profundidade(F, limsup1, liminf1, 10)

    End Sub

    Private Sub impressaoResultados01()
        ' Shows the calculated D50 rounded to 3 decimals. The Double is converted to text with the
        ' current culture.
        lblD50Resp.Text = System.Math.Round(d50Abt, 3)
    End Sub

    Private Sub impressaoResultados02()
        ' Shows the suggested D0 and D100 rounded to 3 decimals.
        lblD0Resp.Text = System.Math.Round(d0, 3)
        lblD100Resp.Text = System.Math.Round(d100, 3)
    End Sub

    Private Sub impressaoResultados03()
        ' Manning is shown with 4 decimals and the lengths and velocity with 3. The report grid
        ' copies these rounded label texts, not the full values.
        lblNumeroManningResp.Text = System.Math.Round(manningAbt, 4)
        lblProfNormalResp.Text = System.Math.Round(profNormal, 3)
        lblBaseInferiorResp.Text = System.Math.Round(baseMenor, 3)
        lblBaseSuperiorResp.Text = System.Math.Round(bSuperficial, 3)
        lblEenrocamentoResp.Text = System.Math.Round(eEnrocamento, 3)
        lblEenroc2Resp.Text = System.Math.Round(eEnrocamento2, 3)
        lblVelocidadeEscoamentoResp.Text = System.Math.Round(velocidadeEscoamento, 3)
    End Sub


    ''' <summary>
    ''' Starts a 0-to-100 bar that Timer1_Tick advances; cmdOk is enabled only when the bar reaches
    ''' 100.
    ''' </summary>
    Private Sub setProgressBar()
        'Barra de progresso
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
    End Sub

    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        frmCanaisEmEnrocamentoReferencias.Show()
    End Sub

    ''' <summary>
    ''' Clears every output, including the calculated D50 and the 2×D50 thickness, and disables the
    ''' D0/D100 frame, so a new calculation starts from nothing.
    ''' </summary>
    Private Sub limpaRespostas()
        lblD50Resp.Text = Nothing
        txtd50Adotado.Text = Nothing
        lblD0Resp.Text = Nothing
        txtd0Adotado.Text = Nothing
        lblD100Resp.Text = Nothing
        txtd100Adotado.Text = Nothing
        lblBaseInferiorResp.Text = Nothing
        lblBaseSuperiorResp.Text = Nothing
        lblNumeroManningResp.Text = Nothing
        lblProfNormalResp.Text = Nothing
        lblVelocidadeEscoamentoResp.Text = Nothing
        lblEenrocamentoResp.Text = Nothing
        lblEenroc2Resp.Text = Nothing
        frameDmaxDmin.Enabled = False
    End Sub

    ''' <summary>
    ''' Order matters here: the flags and outputs are reset before validation, the text is rewritten
    ''' and parsed before calculoVariaveis, and D50 is chosen only after its inputs exist.
    ''' </summary>
    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click
        erroDeclividade = False
        existeErro = False
        cmdOk.Enabled = False
        Timer1.Enabled = False
        ProgressBar1.Value = 0

        limpaRespostas()
        rotinaErro()
        If existeErro <> True Then

            ' The text boxes are overwritten with Configuração_PV's output before parsing, so the
            ' values parsed are the ones the user sees afterwards.
            txtVazaoProjeto.Text = Configuração_PV(txtVazaoProjeto.Text)
            txtBaseMenor.Text = Configuração_PV(txtBaseMenor.Text)
            txtInclinacaoLateral.Text = Configuração_PV(txtInclinacaoLateral.Text)
            txtDeclividade.Text = Configuração_PV(txtDeclividade.Text)
            txtCu.Text = Configuração_PV(txtCu.Text)

            ' Implicit String-to-Double conversions using the current culture; they fill the
            ' shared fields every later step reads.
            vazaoProjeto = txtVazaoProjeto.Text
            baseMenor = txtBaseMenor.Text
            inclinacaoLateral = txtInclinacaoLateral.Text
            declividade = txtDeclividade.Text
            Cu = txtCu.Text

            calculoVariaveis()
            verificaDeclividadeD50(declividade)
            ' When the slope is rejected, the timer never starts, cmdOk stays disabled and the tab
            ' guard keeps the user on tab 0.
            If erroDeclividade <> True Then
                setProgressBar()
                impressaoResultados01()
            End If
        End If
    End Sub


    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Reached only after the timer enabled cmdOk, so the tab guard lets the move to tab 1
        ' through.
        SSTabCanaisEnrocamento.SelectedIndex = 1
        txtd50Adotado.Focus()
    End Sub

    Private Sub cmdRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio.Click
        ' Repeats the tab guard's checks before moving to the report tab.
        If txtd50Adotado.Text = "" Or txtd0Adotado.Text = "" Or txtd100Adotado.Text = "" Then
            MessageBox.Show("Digite os valores de D50, D0 e D100!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        ElseIf lblNumeroManningResp.Text = "" Then
            MessageBox.Show("Dados incompatíveis para execução dos cálculos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else
            SSTabCanaisEnrocamento.SelectedIndex = 2
        End If
    End Sub



    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Me.Close()
    End Sub

    Private Sub cmdExportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportarExcel.Click
        exportarExcel()
    End Sub

    Private Sub cmdSalvarComo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        salvarComo()
    End Sub

    Private Sub cmdTerminar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()
    End Sub



    ''' <summary>
    ''' Adds 5 per tick, so the bar reaches 100 after 20 ticks; then the timer stops and cmdOk is
    ''' enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        With Me.ProgressBar1
            .Value = (.Value + 5)
        End With
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdCu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCu.Click
        ' Shows fixed guidance text on typical Cu values; nothing is written into txtCu.
        MessageBox.Show("O coeficiente de uniformidade varia de 1,21 a 1,33, conforme indicado por Ullmann (2000) e Gallegos (2001). Abt e Johnson (1991) indicaram que Cu gira em torno de 2,12. Para uma análise mais conservadora sugere-se adotar o coeficiente de uniformidade igual a 2,12 .", "Coeficiente Cu", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub



    ''' <summary>
    ''' Final step. It needs d50Adotado from cmdOkD50_Click and the inputs from cmdCalcular_Click.
    ''' It validates D0 and D100, picks the Manning coefficient, solves for depth, then computes
    ''' area before velocity because velocity divides by the area.
    ''' </summary>
    Private Sub cmdCalcResultados_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcResultados.Click
        txtd0Adotado.Text = Configuração_PV(txtd0Adotado.Text)
        txtd100Adotado.Text = Configuração_PV(txtd100Adotado.Text)

        Dim naoCalculaResultados As Boolean = False

        ' Configuração_PV runs before the check, so the check sees its output.
        If Not IsNumeric(txtd100Adotado.Text) Or Not IsNumeric(txtd0Adotado.Text) Then

            MessageBox.Show("Digite o D0 e o D100 adotado!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else
            d0Adotado = txtd0Adotado.Text
            d100Adotado = txtd100Adotado.Text

            ' Zero and negative adopted diameters are rejected before any results are computed.
            If d0Adotado <= 0 Or d100Adotado <= 0 Then
                MessageBox.Show("D0 ou D100 incorretoa, Digite outros valores!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else

                ' On a rejected slope the result labels stay as they were cleared, so the tab
                ' guard and cmdRelatorio_Click keep blocking the report.
                If verificaDeclividadeManning(declividade) = False Then
                    Exit Sub
                End If
                calcProfEscoamento()
                calcAreaMolhada(baseMenor, profNormal, inclinacaoLateral)
                calcVelocidadeEsc(vazaoProjeto, areaMolhada)
                ' Largura_Superficial receives the same width, depth and side slope, plus the
                ' section name.
                bSuperficial = Largura_Superficial(baseMenor, profNormal, inclinacaoLateral, "Trapezoidal")
                ' Example: adopted D100 0.4 gives 0.6; adopted D50 0.25 gives 0.5.
                eEnrocamento = d100Adotado * 1.5
                eEnrocamento2 = d50Adotado * 2
                impressaoResultados03()
                ' Builds the grid from the label texts just written, so it must run after
                ' impressaoResultados03.
                relatorioCanaisEnrocamento()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Accepts the adopted D50, shows the suggested D0 and D100 and enables their frame. Focus
    ''' moves to the D0 box whether or not the value was accepted.
    ''' </summary>
    Private Sub cmdOkD50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOkD50.Click

        txtd50Adotado.Text = Configuração_PV(txtd50Adotado.Text)
        If Not IsNumeric(txtd50Adotado.Text) Then
            MessageBox.Show("Digite o D50 adotado!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else
            d50Adotado = txtd50Adotado.Text
            If d50Adotado <= 0 Then
                MessageBox.Show("D50 incorreto, Digite outro D50!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                ' D100 = 4^(1/3) × D50 ≈ 1.587 × D50 and D0 = (1/4)^(1/3) × D50 ≈ 0.630 × D50, so
                ' D0 × D100 = D50². Example: D50 0.25 gives 0.397 and 0.157.
                d100 = System.Math.Pow(4, (1 / 3)) * d50Adotado
                d0 = System.Math.Pow((1 / 4), (1 / 3)) * d50Adotado
                impressaoResultados02()
                frameDmaxDmin.Enabled = True
            End If
        End If
        txtd0Adotado.Focus()
    End Sub

    ''' <summary>
    ''' Same key filter as the input boxes. No results are cleared here; they are recalculated only
    ''' by the results button.
    ''' </summary>
    Private Sub txtd0Adotado_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtd0Adotado.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtd0Adotado.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtd100Adotado_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtd100Adotado.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtd100Adotado.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Changing the adopted D50 invalidates everything derived from it: the suggested and adopted
    ''' D0 and D100, the Manning coefficient and all results. The frame is disabled until cmdOkD50
    ''' is clicked again.
    ''' </summary>
    Private Sub txtd50Adotado_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtd50Adotado.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtd50Adotado.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblEenroc2Resp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
        End If
    End Sub

    Private Sub cmdManningHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdManningHelp.Click
        ' Reports which equation the last successful Manning selection used; before any selection
        ' manningHelp is 0 and no message appears.
        If manningHelp = 1 Then
            MessageBox.Show("Cálculo fundamentado na metodologia preconizada por: Abt et. al (1987a).", "Informação!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ElseIf manningHelp = 2 Then
            MessageBox.Show("Cálculo fundamentado nas metodologias preconizadas por: Abt et. al (1987. 1988) e Abt and Johnson (1991).", "Informação!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' After a Yes, opens a new visible Excel instance with a fresh workbook and fills its first
    ''' sheet. Labels sit in column 1, merged across columns 1 to 6, with values in column 7. Empty
    ''' merged rows 3, 10, 19, 27 and 28 act as separators.
    ''' </summary>
    Private Sub exportarExcel()

        Dim resposta As DialogResult
        resposta = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
        If resposta = Windows.Forms.DialogResult.Yes Then

            ' Instanciando o Objeto Excel
            'Referências -> Microsoft.Office.Interop.Excel 14.0.0.0
            'Incluir a Biblioteca : Microsoft.Office.Interop.Excel 

            Dim oXLApp As New Microsoft.Office.Interop.Excel.Application
            Dim oXLWrkBk As Microsoft.Office.Interop.Excel.Workbook
            Dim oXLSht As Microsoft.Office.Interop.Excel.Worksheet

            'Objeto de Vizualização
            oXLApp.Application.Visible = True 'Visualizando o Objeto

            'Incluir uma nova PASTA no EXCEL
            oXLWrkBk = oXLApp.Workbooks.Add

            'Incluir uma nova PLANILHA no EXCEL
            oXLSht = oXLWrkBk.Sheets(1)

            'Valores a serem preenchidos

            oXLSht.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            oXLSht.Cells(2, 1) = "Estruturas Hidráulicas - Canais em Enrocamento"

            'Linha do Arquivo EXCEL
            oXLSht.Range(oXLSht.Cells(3, 1), oXLSht.Cells(3, 7)).Merge()

            oXLSht.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            oXLSht.Cells(5, 1) = lblVazaoProjeto.Text
            oXLSht.Range(oXLSht.Cells(5, 1), oXLSht.Cells(5, 6)).Merge()
            oXLSht.Cells(6, 1) = lblBaseMenor.Text
            oXLSht.Range(oXLSht.Cells(6, 1), oXLSht.Cells(6, 6)).Merge()
            oXLSht.Cells(7, 1) = lblInclinacaoLateral.Text
            oXLSht.Range(oXLSht.Cells(7, 1), oXLSht.Cells(7, 6)).Merge()
            oXLSht.Cells(8, 1) = lblDeclividade.Text
            oXLSht.Range(oXLSht.Cells(8, 1), oXLSht.Cells(8, 6)).Merge()
            oXLSht.Cells(9, 1) = "Coeficiente de Uniformidade - Cu"
            oXLSht.Range(oXLSht.Cells(9, 1), oXLSht.Cells(9, 6)).Merge()

            ' Inputs are written as the text shown in the boxes, while the adopted diameters below
            ' are written as Double values.
            oXLSht.Cells(5, 7) = txtVazaoProjeto.Text
            oXLSht.Cells(6, 7) = txtBaseMenor.Text
            oXLSht.Cells(7, 7) = txtInclinacaoLateral.Text
            oXLSht.Cells(8, 7) = txtDeclividade.Text
            oXLSht.Cells(9, 7) = txtCu.Text

            oXLSht.Range(oXLSht.Cells(10, 1), oXLSht.Cells(10, 7)).Merge()
            oXLSht.Cells(11, 1) = "                                                         Definição do D50                                                            "
            oXLSht.Cells(12, 1) = "Diâmetro Médio do Enrocamento - D50 Calculado"
            oXLSht.Range(oXLSht.Cells(12, 1), oXLSht.Cells(12, 6)).Merge()
            oXLSht.Cells(12, 7) = lblD50Resp.Text
            oXLSht.Cells(13, 1) = "Diâmetro Médio do Enrocamento - D50 Adotado"
            oXLSht.Range(oXLSht.Cells(13, 1), oXLSht.Cells(13, 6)).Merge()
            oXLSht.Cells(13, 7) = d50Adotado

            oXLSht.Cells(14, 1) = "                                                         Definição do D0 e do D100                                                            "
            oXLSht.Cells(15, 1) = "Diâmetro Mínimo do Enrocamento - D0 Calculado"
            oXLSht.Range(oXLSht.Cells(15, 1), oXLSht.Cells(15, 6)).Merge()
            oXLSht.Cells(15, 7) = lblD0Resp.Text
            oXLSht.Cells(16, 1) = "Diâmetro Mínimo do Enrocamento - D0 Adotado"
            oXLSht.Range(oXLSht.Cells(16, 1), oXLSht.Cells(16, 6)).Merge()
            oXLSht.Cells(16, 7) = d0Adotado

            oXLSht.Cells(17, 1) = "Diâmetro Máximo do Enrocamento - D100 Calculado"
            oXLSht.Range(oXLSht.Cells(17, 1), oXLSht.Cells(17, 6)).Merge()
            oXLSht.Cells(17, 7) = lblD100Resp.Text
            oXLSht.Cells(18, 1) = "Diâmetro Máximo do Enrocamento - D100 Adotado"
            oXLSht.Range(oXLSht.Cells(18, 1), oXLSht.Cells(18, 6)).Merge()
            oXLSht.Cells(18, 7) = d100Adotado

            oXLSht.Range(oXLSht.Cells(19, 1), oXLSht.Cells(19, 7)).Merge()
            oXLSht.Cells(20, 1) = "                                                         Resultados                                                            "
            oXLSht.Cells(21, 1) = lblBaseInferior.Text
            oXLSht.Range(oXLSht.Cells(21, 1), oXLSht.Cells(21, 6)).Merge()
            oXLSht.Cells(21, 7) = lblBaseInferiorResp.Text
            oXLSht.Cells(22, 1) = lblNumeroManning.Text
            oXLSht.Range(oXLSht.Cells(22, 1), oXLSht.Cells(22, 6)).Merge()
            oXLSht.Cells(22, 7) = lblNumeroManningResp.Text
            oXLSht.Cells(23, 1) = lblProfNormal.Text
            oXLSht.Range(oXLSht.Cells(23, 1), oXLSht.Cells(23, 6)).Merge()
            oXLSht.Cells(23, 7) = lblProfNormalResp.Text
            oXLSht.Cells(24, 1) = lblVelocidadeEscoamento.Text
            oXLSht.Range(oXLSht.Cells(24, 1), oXLSht.Cells(24, 6)).Merge()
            oXLSht.Cells(24, 7) = lblVelocidadeEscoamentoResp.Text
            oXLSht.Cells(25, 1) = lblBaseSuperior.Text
            oXLSht.Range(oXLSht.Cells(25, 1), oXLSht.Cells(25, 6)).Merge()
            oXLSht.Cells(25, 7) = lblBaseSuperiorResp.Text
            ' Only the 1.5×D100 thickness is exported; the 2×D50 thickness appears only in the
            ' report grid.
            oXLSht.Cells(26, 1) = "Espessura do Enrocamento - e enroc (m)"
            oXLSht.Range(oXLSht.Cells(26, 1), oXLSht.Cells(26, 6)).Merge()
            oXLSht.Cells(26, 7) = lblEenrocamentoResp.Text

            oXLSht.Range(oXLSht.Cells(27, 1), oXLSht.Cells(27, 7)).Merge()
            oXLSht.Range(oXLSht.Cells(28, 1), oXLSht.Cells(28, 7)).Merge()

            ' Only the local references are cleared. The Excel application stays open and visible
            ' for the user.
            oXLSht = Nothing
            oXLWrkBk = Nothing
            oXLApp = Nothing
        Else

        End If

    End Sub

    ''' <summary>
    ''' Black-on-white body cells in Calibri 11, with the selection colours equal to the normal
    ''' ones, and Calibri 12 headers. Setting the locals to Nothing drops only the local references;
    ''' the styles stay applied to the grid.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)

        Dim CellStyle As DataGridViewCellStyle
        CellStyle = dataGrid.DefaultCellStyle
        CellStyle.Font = New System.Drawing.Font("Calibri", 11, FontStyle.Regular)
        CellStyle.ForeColor = Color.Black
        CellStyle.BackColor = Color.White
        CellStyle.SelectionBackColor = Color.White
        CellStyle.SelectionForeColor = Color.Black
        CellStyle = Nothing

        Dim HCellStyle As DataGridViewCellStyle
        HCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        HCellStyle.Font = New System.Drawing.Font("Calibri", 12, FontStyle.Regular)
        HCellStyle = Nothing

    End Sub

    ''' <summary>
    ''' Rebuilds the 25-row report. Rows 0–5 hold inputs, rows 7–9 D50, rows 11–15 D0 and D100, and
    ''' rows 17–24 results, with rows 6, 10 and 16 as spacers. The indexer takes (column, row), and
    ''' the grid needs at least two columns.
    ''' </summary>
    Private Sub relatorioCanaisEnrocamento()

        configuraDataGrid(GridRelatorioDados)

        'Cria o relatório
        GridRelatorioDados.Rows.Clear()

        'Criação das linhas da tabela
        Dim j As Integer
        For j = 0 To 24
            Me.GridRelatorioDados.Rows.Add()
        Next j

        'Criação da primeira coluna
        Dim i As Integer
        ' Both cells of each heading or spacer row are replaced with HMergedCell objects spanning
        ' columns 0 to 1, and only column 0 receives text.
        For i = 0 To 1
            Me.GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(0).Cells(i), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next i

        'Impressão da primeira coluna
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"
        GridRelatorioDados(0, 1).Value = lblVazaoProjeto.Text
        GridRelatorioDados(0, 2).Value = lblBaseMenor.Text
        GridRelatorioDados(0, 3).Value = lblInclinacaoLateral.Text
        GridRelatorioDados(0, 4).Value = lblDeclividade.Text
        GridRelatorioDados(0, 5).Value = lblCu.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft


        'Criação da segunda coluna
        GridRelatorioDados(1, 1).Value = txtVazaoProjeto.Text
        GridRelatorioDados(1, 2).Value = txtBaseMenor.Text
        GridRelatorioDados(1, 3).Value = txtInclinacaoLateral.Text
        GridRelatorioDados(1, 4).Value = txtDeclividade.Text
        GridRelatorioDados(1, 5).Value = txtCu.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Dim k As Integer
        For k = 0 To 1
            Me.GridRelatorioDados.Rows(6).Cells(k) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(6).Cells(k), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next k
        GridRelatorioDados(0, 6).Value = "   "

        Dim l As Integer
        For l = 0 To 1
            Me.GridRelatorioDados.Rows(7).Cells(l) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(7).Cells(l), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next l
        GridRelatorioDados(0, 7).Value = "Definição do D50"

        'Criação da primeira coluna
        GridRelatorioDados(0, 8).Value = "Diâmetro Médio do Enrocamento - D50 Calculado (m)"
        GridRelatorioDados(0, 9).Value = "Diâmetro Médio do Enrocamento - D50 Adotado (m)"

        'Criação da segunda coluna
        GridRelatorioDados(1, 8).Value = lblD50Resp.Text
        ' Adopted diameters come from the text boxes here, unlike the Excel export, which writes
        ' the Double fields.
        GridRelatorioDados(1, 9).Value = txtd50Adotado.Text

        Dim m As Integer
        For m = 0 To 1
            Me.GridRelatorioDados.Rows(10).Cells(m) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(10).Cells(m), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next m
        GridRelatorioDados(0, 10).Value = "   "

        Dim n As Integer
        For n = 0 To 1
            Me.GridRelatorioDados.Rows(11).Cells(n) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(11).Cells(n), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next n
        GridRelatorioDados(0, 11).Value = "Definição do D0 e do D100"

        'Criação da primeira coluna
        GridRelatorioDados(0, 12).Value = "Diâmetro Mínimo do Enrocamento - D0 Calculado (m)"
        GridRelatorioDados(0, 13).Value = "Diâmetro Mínimo do Enrocamento - D0 Adotado (m)"

        'Criação da segunda coluna
        GridRelatorioDados(1, 12).Value = lblD0Resp.Text
        GridRelatorioDados(1, 13).Value = txtd0Adotado.Text

        'Criação da primeira coluna
        GridRelatorioDados(0, 14).Value = "Diâmetro Máximo do Enrocamento - D100 Calculado (m)"
        GridRelatorioDados(0, 15).Value = "Diâmetro Máximo do Enrocamento - D100 Adotado (m)"

        'Criação da segunda coluna
        GridRelatorioDados(1, 14).Value = lblD100Resp.Text
        GridRelatorioDados(1, 15).Value = txtd100Adotado.Text

        Dim o As Integer
        For o = 0 To 1
            Me.GridRelatorioDados.Rows(16).Cells(o) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(16).Cells(o), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next o
        GridRelatorioDados(0, 16).Value = "   "

        Dim p As Integer
        For p = 0 To 1
            Me.GridRelatorioDados.Rows(17).Cells(p) = New HMergedCell()
            Dim cell As HMergedCell = CType(Me.GridRelatorioDados.Rows(17).Cells(p), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next p
        GridRelatorioDados(0, 17).Value = "Resultados"

        GridRelatorioDados(0, 18).Value = lblBaseInferior.Text
        GridRelatorioDados(0, 19).Value = lblBaseSuperior.Text
        GridRelatorioDados(0, 20).Value = lblNumeroManning.Text
        GridRelatorioDados(0, 21).Value = lblProfNormal.Text
        GridRelatorioDados(0, 22).Value = lblVelocidadeEscoamento.Text
        GridRelatorioDados(0, 23).Value = "Espessura do Enrocamento (1.5*D100) - e enroc (m)"
        GridRelatorioDados(0, 24).Value = "Espessura do Enrocamento (2*D50)- e enroc (m)"

        GridRelatorioDados(1, 18).Value = lblBaseInferiorResp.Text
        GridRelatorioDados(1, 19).Value = lblBaseSuperiorResp.Text
        GridRelatorioDados(1, 20).Value = lblNumeroManningResp.Text
        GridRelatorioDados(1, 21).Value = lblProfNormalResp.Text
        GridRelatorioDados(1, 22).Value = lblVelocidadeEscoamentoResp.Text
        ' Both thickness rows come from labels filled by impressaoResultados03, so this routine
        ' must run after it.
        GridRelatorioDados(1, 23).Value = lblEenrocamentoResp.Text
        GridRelatorioDados(1, 24).Value = lblEenroc2Resp.Text


    End Sub

    Private Sub salvarComo()
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

End Class
