' Solves uniform open-channel flow with Manning's equation for rectangular, trapezoidal,
' triangular and circular sections, finding whichever of depth, flow, roughness or slope is
' unknown from the other entries on the form. The form fields K and W choose the section and the
' unknown. Text box contents are normalised through Esc_Livres.Configuração_PV, converted to
' numbers, range-checked and passed through the Esc_Livres geometry and Manning helpers. For the
' prismatic sections, depth from flow is a polynomial root. For the circle it comes from a decimal
' search over the central angle. Results go to Impressão and then Relatório, and each failure path
' ends at one of three message labels that reset the tab, show a notice and set controleSecoes to
' 1.
Partial Class frmcn_sr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The routine runs under On Error GoTo, so a box that cannot convert to a number, or any
    ''' runtime error inside a helper, lands on Mensagen_de_Erro just like a failed range check.
    ''' Every successful branch ends with GoTo saindo. A K or W outside 1 to 4 matches no case and
    ''' falls out of both Select blocks straight into Mensagen_de_Erro.
    ''' </summary>
    Sub Cálculo()
        '  ROTINA: CÁLCULO DE LÂMINAS
        Dim str_ang As Object ' contador
        ' Bottom width of the trapezoid, read only in the trapezoidal branch.
        Dim str_b As Single ' base
        ' Central angle in degrees as passed to the circular helpers; in circular cases 2 to 4 it
        ' holds radians until the conversion to degrees.
        Dim str_d As Double ' variável auxiliar - ângulo em graus
        ' Argument of the arcsine in circular cases 2 to 4, either 2y/D - 1 or 1 - 2y/D.
        Dim str_x As Object ' variável auxiliar
        ' Counts the eight refinement passes of the circular angle search.
        Dim str_den As Object ' contador
        ' Flow recomputed from the solved depth, compared with the entered Q to decide whether
        ' bisection is needed.
        Dim str_Q1 As Object ' vazão de comparação
        ' Coefficient loop index in the prismatic cases; in the circular search it holds the best
        ' whole-degree index, then the best fractional offset of each pass.
        Dim str_cont As Object ' contador
        Dim str_i As Single, str_P As Single, str_n As Single, str_T As Single, str_Q As Single
        Dim str_V As Single, str_y As Single, str_y_D As Single, str_raio As Single, str_m As Single
        ' str_d2 is the circle diameter D; str_Dh and str_Fr feed the Froude result shown with
        ' every answer.
        Dim str_A As Single, str_Fr As Single, str_d2 As Single, str_Dh As Single
        ' Inf and Sup hold the angles just below and just above the current best guess, and
        ' str_ang_base is the running best angle that each pass narrows.
        Dim str_teta_Sup_Reversa As Double, str_teta_Inf_Reversa As Double, str_ang_base As Double ' auxiliares para o método da apalpadela
        Dim str_Rh As Single, str_d_superior As Single, str_teta_mín_Sup As Single, str_d_Oposto As Single
        ' str_u2 is (Qn/√i)^3, str_mín the smallest gap in one fine pass, and str_fator the
        ' divisor 10, 100, 1000… that sets each pass's step.
        Dim str_An As Single, str_u2 As Single, str_Bn As Single, str_Q2 As Single, str_mín As Single, str_fator As Single
        Dim str_k As Int16 ' contador
        ' Indices 0 to 361: in the coarse scan, slot k holds |Q - Q(k degrees)|; slots 0 and 1 are
        ' then reused for the two neighbour checks, and slots 0 to 9 for each fine pass.
        Dim str_teta_primeiro_1(361) As Single
        ' Slot j holds the coefficient of y^j in the depth polynomial, up to degree 10; slots
        ' never assigned stay 0.
        Dim str_primeiro_Y(11) As Single
        ' The same coefficients in reversed order, giving the polynomial in 1/y that supplies the
        ' lower root bound.
        Dim str_primeiro_d(11) As Single
        Dim str_Grau As Int16
        ' Only slots 1 and 2 are used, as the lower and upper ends of the bisection bracket.
        Dim str_intervalo(2) As Single ' limites da bisseção
        Dim str_dif As Single
        ' Ratio y/D after the circular angle search, tested against the 0.8 to 1 band.
        Dim str_rel_yD As Double

        ' Cleared before any branch, since only the circular search writes it.
        str_Q2 = 0
        ' From here on, any runtime error jumps to Mensagen_de_Erro, so conversion failures share
        ' the incompatible-data message.
        On Error GoTo Mensagen_de_Erro

        ' K picks the section: per the case comments, 1 rectangular, 2 trapezoidal, 3 triangular,
        ' 4 circular.
        Select Case K
            Case 1
                'controle 1 - seção retangular

                txtsr_variável1.Text = Esc_Livres.Configuração_PV(txtsr_variável1.Text)
                ' Each box is overwritten with Configuração_PV's result before anything reads it,
                ' so the numeric conversions below see the normalised text and the form shows it
                ' too.
                txtsr_variável2.Text = Esc_Livres.Configuração_PV(txtsr_variável2.Text)
                txtsr_variável3.Text = Esc_Livres.Configuração_PV(txtsr_variável3.Text)
                txtsr_variável4.Text = Esc_Livres.Configuração_PV(txtsr_variável4.Text)

                ' QP_Rotina runs after the boxes are normalised and before W is read; the circular
                ' branch reads W without this call.
                QP_Rotina()

                ' W picks the unknown: 1 depth from flow, 2 flow, 3 Manning n, 4 slope, as the
                ' assignments in each case show.
                Select Case W 'controle para o QP

                    Case 1

                        ' Inputs in box order are Q, n, i and top width T; depth y is the unknown.
                        str_Q = txtsr_variável1.Text : str_n = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_T = txtsr_variável4.Text

                        ' Q and T must be positive; n and i may be zero but not negative.
                        If str_Q <= 0 Or str_n < 0 Or str_i < 0 Or str_T <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '******************CALCULO DOS V E Y******************'
                        str_u2 = ((str_Q * str_n) / (str_i ^ 0.5)) ^ 3
                        '***********************************************************

                        str_primeiro_Y(5) = str_T ^ 5 / str_u2

                        ' Manning's Q = A·Rh^(2/3)·√i/n with Rh = A/P rearranges to A^5 - u2·P^2 =
                        ' 0. With A = T·y and P = T + 2y, dividing by u2 gives (T^5/u2)·y^5 - 4y^2
                        ' - 4T·y - T^2 = 0, which is what slots 5, 2, 1 and 0 hold.
                        str_primeiro_Y(2) = (-4) : str_primeiro_Y(1) = (-4 * str_T)
                        str_primeiro_Y(0) = -(str_T ^ 2)
                        '**********************************

                        'Pegando os valores para a resolução do problema**
                        For str_cont = 0 To 5
                            ' Each coefficient is replaced, in index order, by what Verificação_An
                            ' returns for it. The array itself is passed in, so later calls see
                            ' entries already rewritten.
                            str_primeiro_Y(str_cont) = Esc_Livres.Verificação_An(str_primeiro_Y, str_primeiro_Y(str_cont), 5)
                        Next
                        ' Bn, An and the degree from the checked coefficients feed LimSuperior,
                        ' whose result str_teta_mín_Sup is the upper end for the depth root.
                        str_Bn = Esc_Livres.Bn_Calculo(str_primeiro_Y, 5)
                        str_An = Esc_Livres.An_Calculo(str_primeiro_Y, 5)
                        str_Grau = Esc_Livres.Grau_Calculo(str_primeiro_Y, 5)

                        str_teta_mín_Sup = Esc_Livres.LimSuperior(str_Bn, str_An, str_Grau)

                        '******************************************************************
                        str_primeiro_d(5) = str_primeiro_Y(0) ' o primeiro "d" é o coeficiente do termo maior
                        ' Reversing a degree-5 polynomial maps slot j to slot 5 - j, giving the
                        ' polynomial in 1/y. A bound on its roots bounds 1/y, and LimInferior
                        ' turns that bound into the other end, str_d_Oposto.
                        str_primeiro_d(4) = str_primeiro_Y(1)
                        str_primeiro_d(3) = str_primeiro_Y(2)
                        str_primeiro_d(0) = str_primeiro_Y(5) ' o último "d" é o coeficiente do termo menor
                        For str_cont = 0 To 5
                            ' Same in-place coefficient check as above, on the reversed array.
                            str_primeiro_d(str_cont) = Esc_Livres.Verificação_An(str_primeiro_d, str_primeiro_d(str_cont), 5)
                        Next
                        str_Bn = Esc_Livres.Bn_Calculo(str_primeiro_d, 5)
                        str_An = Esc_Livres.An_Calculo(str_primeiro_d, 5)
                        str_Grau = Esc_Livres.Grau_Calculo(str_primeiro_d, 5)

                        str_d_superior = Esc_Livres.LimSuperior(str_Bn, str_An, str_Grau)
                        ' The two ends found here, with the y coefficients, are what
                        ' Calculo_Profundidade searches between for the depth.
                        str_d_Oposto = Esc_Livres.LimInferior(str_d_superior)
                        '******************************************************************

                        '*************************CALCULO DA PROFUNDIDADE*********************************
                        str_y = Esc_Livres.Calculo_Profundidade(str_primeiro_Y, str_teta_mín_Sup, str_d_Oposto, 5)
                        '********************************************************************************

                        str_A = Esc_Livres.Área(str_T, str_y, 0, "Retangular")
                        ' The depth is checked by rebuilding Q from it. The rectangular helpers
                        ' take width, depth and 0 in the slope slot.
                        str_P = Esc_Livres.Perímetro_Molhado(str_T, str_y, 0, "Retangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        str_Q1 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        ' Absolute gap between the entered flow and the flow the found depth
                        ' gives.
                        str_dif = Math.Abs(str_Q - str_Q1)

                        ' A gap over 0.01 falls back to bisection on the same coefficients,
                        ' bracketed from 0.8 below to 0.5 above the first depth; for y = 1.2 the
                        ' bracket is 0.4 to 1.7.
                        If str_dif > 0.01 Then
                            str_intervalo(1) = str_y - 0.8 : str_intervalo(2) = str_y + 0.5
                            str_y = Esc_Livres.Bisseção(str_primeiro_Y, str_intervalo, 1, 5)

                            ' A bisection result of 0 is taken as failure and shown as the
                            ' numerical-methods warning.
                            If str_y = 0 Then GoTo Mensagem_Métodos

                            ' Area is recomputed so velocity and Froude use the bisected depth.
                            str_A = Esc_Livres.Área(str_T, str_y, 0, "Retangular")
                        End If

                        ' Velocity, hydraulic depth and Froude number are all derived from the
                        ' final area and width.
                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' Impressão's ten arguments are positional and mean different things per
                        ' section. Here they are A, n, i, T, Fr, y, Q and V, with the last two
                        ' padded with 0; A, Fr and V are rounded to 3 decimals.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_T, Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3), 0, 0)

                        ' The report is built after Impressão has received the values.
                        Relatório() 'chama o relatório
                        GoTo saindo

                    Case 2

                        ' Inputs are y, n, i and T; flow is evaluated directly, with no root
                        ' finding.
                        str_y = txtsr_variável1.Text : str_n = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_T = txtsr_variável4.Text

                        ' Depth and width must be positive; n and i only non-negative.
                        If str_y <= 0 Or str_n < 0 Or str_i < 0 Or str_T <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_T, str_y, 0, "Retangular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_T, str_y, 0, "Retangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' The "Vazão" mode takes n, A, Rh and i in that order.
                        str_Q = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' The computed Q is rounded to 4 decimals for display; the inputs pass
                        ' through unrounded.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_T, Math.Round(str_Fr, 3), str_y, Math.Round(str_Q, 4), Math.Round(str_V, 3), 0, 0)

                        Relatório() 'chama o relatório
                        GoTo saindo
                        '**************************************
                    Case 3

                        ' Inputs are Q, y, i and T; the unknown is Manning's n.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_T = txtsr_variável4.Text

                        If str_Q <= 0 Or str_y <= 0 Or str_i < 0 Or str_T <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_T, str_y, 0, "Retangular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_T, str_y, 0, "Retangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' In "Coef_Manning" mode the first argument is the flow, where "Vazão"
                        ' puts n.
                        str_n = Esc_Livres.Manning(str_Q, str_A, str_Rh, str_i, "Coef_Manning")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        Impressão(Math.Round(str_A, 3), Math.Round(str_n, 3), str_i, str_T, Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3), 0, 0)

                        Relatório() 'chama o relatório
                        GoTo saindo

                    Case 4

                        ' Inputs are Q, y, n and T; the unknown is the slope.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável2.Text
                        str_n = txtsr_variável3.Text : str_T = txtsr_variável4.Text

                        If str_Q <= 0 Or str_y <= 0 Or str_n < 0 Or str_T <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_T, str_y, 0, "Retangular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_T, str_y, 0, "Retangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' "Declividade" takes its arguments as Q, n, A, Rh, an order unlike the
                        ' other two modes.
                        str_i = Esc_Livres.Manning(str_Q, str_n, str_A, str_Rh, "Declividade")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' The computed slope is passed unrounded.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_T, Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3), 0, 0)

                        Relatório() 'chama o relatório
                        GoTo saindo

                End Select

            Case 2 'controle 2 - seção trapezoidal

                ' The trapezoid uses a fifth box, for the side slope m.
                txtsr_variável1.Text = Esc_Livres.Configuração_PV(txtsr_variável1.Text)
                txtsr_variável2.Text = Esc_Livres.Configuração_PV(txtsr_variável2.Text)
                txtsr_variável3.Text = Esc_Livres.Configuração_PV(txtsr_variável3.Text)
                txtsr_variável4.Text = Esc_Livres.Configuração_PV(txtsr_variável4.Text)
                txtsr_variável5.Text = Esc_Livres.Configuração_PV(txtsr_variável5.Text)

                QP_Rotina()

                Select Case W 'controle para o QP

                    Case 1 'para trapezoidal

                        ' Inputs are Q, n, i, bottom width b and side slope m; depth is the
                        ' unknown.
                        str_Q = txtsr_variável1.Text : str_n = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_b = txtsr_variável4.Text
                        str_m = txtsr_variável5.Text

                        ' Here i and m must be strictly positive, unlike the rectangular case,
                        ' which lets i = 0 through.
                        If str_Q <= 0 Or str_n < 0 Or str_i <= 0 Or str_b <= 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '******************CALCULO DOS V E Y TESTE******************'
                        str_u2 = ((str_Q * str_n) / (str_i ^ 0.5)) ^ 3
                        '***********************************************************

                        'PEGANDO OS VALORES ORDENADOS PARA A RESOLUÇÃO***
                        str_primeiro_Y(10) = str_m ^ 5
                        ' With A = (b + m·y)·y, A^5 = y^5·(b + m·y)^5 expands binomially into
                        ' slots 5 to 10. For b = 2 and m = 1, slots 10 down to 5 are 1, 10, 40,
                        ' 80, 80, 32.
                        str_primeiro_Y(9) = 5 * str_b * str_m ^ 4
                        str_primeiro_Y(8) = 10 * str_b ^ 2 * str_m ^ 3
                        str_primeiro_Y(7) = 10 * str_b ^ 3 * str_m ^ 2
                        str_primeiro_Y(6) = 5 * str_b ^ 4 * str_m
                        str_primeiro_Y(5) = str_b ^ 5

                        ' -u2·P^2 with P = b + 2y·√(1+m^2) expands to -u2·(b^2 + 4b·y·√(1+m^2) +
                        ' 4y^2·(1+m^2)), filling slots 0 to 2. Slots 3 and 4 stay 0.
                        str_primeiro_Y(2) = (-4) * (str_u2) * (1 + str_m ^ 2)
                        str_primeiro_Y(1) = (-4) * (str_u2) * str_b * ((1 + str_m ^ 2) ^ 0.5)
                        str_primeiro_Y(0) = -(str_b ^ 2) * str_u2
                        '**********************************

                        'PEGANDO OS VALORES PARA A RESOLUÇÃO DO PROBLEMA
                        For str_cont = 0 To 10
                            ' In-place check of all eleven coefficients, as in the rectangular
                            ' case.
                            str_primeiro_Y(str_cont) = Esc_Livres.Verificação_An(str_primeiro_Y, str_primeiro_Y(str_cont), 10)
                        Next
                        str_Bn = Esc_Livres.Bn_Calculo(str_primeiro_Y, 10)
                        str_An = Esc_Livres.An_Calculo(str_primeiro_Y, 10)
                        str_Grau = Esc_Livres.Grau_Calculo(str_primeiro_Y, 10)
                        ' Upper root bound for y from the degree-10 polynomial.
                        str_teta_mín_Sup = Esc_Livres.LimSuperior(str_Bn, str_An, str_Grau)

                        '******************************************************************
                        str_primeiro_d(10) = str_primeiro_Y(0) ' o primeiro "d" é o coeficiente do termo maior
                        ' Slot j moves to slot 10 - j; the zero slots 3 and 4 land in 7 and 6,
                        ' which are left at 0.
                        str_primeiro_d(9) = str_primeiro_Y(1)
                        str_primeiro_d(8) = str_primeiro_Y(2)
                        str_primeiro_d(5) = str_primeiro_Y(5)
                        str_primeiro_d(4) = str_primeiro_Y(6)
                        str_primeiro_d(3) = str_primeiro_Y(7)
                        str_primeiro_d(2) = str_primeiro_Y(8)
                        str_primeiro_d(1) = str_primeiro_Y(9)
                        str_primeiro_d(0) = str_primeiro_Y(10) ' o último "d" é o coeficiente do termo menor

                        For str_cont = 0 To 10
                            ' Same in-place check on the reversed coefficients.
                            str_primeiro_d(str_cont) = Esc_Livres.Verificação_An(str_primeiro_d, str_primeiro_d(str_cont), 10)
                        Next
                        str_Bn = Esc_Livres.Bn_Calculo(str_primeiro_d, 10)
                        str_An = Esc_Livres.An_Calculo(str_primeiro_d, 10)
                        str_Grau = Esc_Livres.Grau_Calculo(str_primeiro_d, 10)

                        str_d_superior = Esc_Livres.LimSuperior(str_Bn, str_An, str_Grau)
                        ' The reversed polynomial's bound becomes the other end of the depth
                        ' search.
                        str_d_Oposto = Esc_Livres.LimInferior(str_d_superior)
                        '******************************************************************

                        '*************************CALCULO DA PROFUNDIDADE*********************************
                        str_y = Esc_Livres.Calculo_Profundidade(str_primeiro_Y, str_teta_mín_Sup, str_d_Oposto, 10)
                        '********************************************************************************

                        str_A = Esc_Livres.Área(str_b, str_y, str_m, "Trapezoidal")
                        ' Trapezoidal helpers take b, y and m, followed by the section name.
                        str_P = Esc_Livres.Perímetro_Molhado(str_b, str_y, str_m, "Trapezoidal")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        str_Q1 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        str_dif = Math.Abs(str_Q - str_Q1)

                        ' Same 0.01 tolerance and bracket, from y - 0.8 to y + 0.5, as the
                        ' rectangular case.
                        If str_dif > 0.01 Then
                            str_intervalo(1) = str_y - 0.8 : str_intervalo(2) = str_y + 0.5
                            str_y = Esc_Livres.Bisseção(str_primeiro_Y, str_intervalo, 1, 10)

                            ' A zero depth from bisection ends with the numerical-methods warning.
                            If str_y = 0 Then GoTo Mensagem_Métodos

                            str_A = Esc_Livres.Área(str_b, str_y, str_m, "Trapezoidal")
                        End If

                        ' Top width is computed only after the final depth is known, because
                        ' hydraulic depth needs it.
                        str_T = Esc_Livres.Largura_Superficial(str_b, str_y, str_m, "Trapezoidal")
                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' For the trapezoid, all ten Impressão slots are used: A, n, i, m, T, b,
                        ' Fr, y, Q, V.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_m, Math.Round(str_T, 3), str_b, Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3))

                        Relatório() 'chama o relatório
                        GoTo saindo

                    Case 2 'problema do Q

                        ' Inputs are y, n, i, b and m; flow is computed directly.
                        str_y = txtsr_variável1.Text : str_n = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_b = txtsr_variável4.Text : str_m = txtsr_variável5.Text

                        ' Slope must be strictly positive here.
                        If str_y <= 0 Or str_n < 0 Or str_i <= 0 Or str_b <= 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_b, str_y, str_m, "Trapezoidal")
                        str_T = Esc_Livres.Largura_Superficial(str_b, str_y, str_m, "Trapezoidal")
                        str_P = Esc_Livres.Perímetro_Molhado(str_b, str_y, str_m, "Trapezoidal")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' The flow follows from the entered depth in one Manning evaluation.
                        str_Q = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' The computed Q is shown to 4 decimals.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_m, Math.Round(str_T, 3), str_b, Math.Round(str_Fr, 3), str_y, Math.Round(str_Q, 4), Math.Round(str_V, 3))

                        Relatório() 'chama o relatório
                        GoTo saindo
                        '**************************************

                    Case 3 'trapezoidal problema do n

                        ' Inputs are Q, y, i, b and m; here the check lets i be zero.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_b = txtsr_variável4.Text : str_m = txtsr_variável5.Text

                        If str_Q <= 0 Or str_y <= 0 Or str_i < 0 Or str_b <= 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_b, str_y, str_m, "Trapezoidal")
                        str_T = Esc_Livres.Largura_Superficial(str_b, str_y, str_m, "Trapezoidal")
                        str_P = Esc_Livres.Perímetro_Molhado(str_b, str_y, str_m, "Trapezoidal")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' Manning solved for n, with Q in the first slot.
                        str_n = Esc_Livres.Manning(str_Q, str_A, str_Rh, str_i, "Coef_Manning")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' Q is an input here, yet it is rounded to 3 decimals before display.
                        Impressão(Math.Round(str_A, 3), Math.Round(str_n, 3), str_i, str_m, Math.Round(str_T, 3), str_b, Math.Round(str_Fr, 3), str_y, Math.Round(str_Q, 3), Math.Round(str_V, 3))

                        Relatório() 'chama o relatório
                        GoTo saindo

                    Case 4 'problema da declividade

                        ' Inputs are Q, y, n, b and m; the slope is the unknown.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável2.Text
                        str_n = txtsr_variável3.Text : str_b = txtsr_variável4.Text : str_m = txtsr_variável5.Text

                        If str_Q <= 0 Or str_y <= 0 Or str_n < 0 Or str_b <= 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_b, str_y, str_m, "Trapezoidal")
                        str_T = Esc_Livres.Largura_Superficial(str_b, str_y, str_m, "Trapezoidal")
                        str_P = Esc_Livres.Perímetro_Molhado(str_b, str_y, str_m, "Trapezoidal")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' Slope mode, using the Q, n, A, Rh argument order.
                        str_i = Esc_Livres.Manning(str_Q, str_n, str_A, str_Rh, "Declividade")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_m, Math.Round(str_T, 3), str_b, Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3))

                        Relatório() 'chama o relatório
                        GoTo saindo
                        '**************************************

                End Select

            Case 3 'controle 3 - seção triangular

                ' The triangle needs only four boxes: no bottom width.
                txtsr_variável1.Text = Esc_Livres.Configuração_PV(txtsr_variável1.Text)
                txtsr_variável2.Text = Esc_Livres.Configuração_PV(txtsr_variável2.Text)
                txtsr_variável3.Text = Esc_Livres.Configuração_PV(txtsr_variável3.Text)
                txtsr_variável4.Text = Esc_Livres.Configuração_PV(txtsr_variável4.Text)

                QP_Rotina()

                Select Case W 'controle para o QP

                    Case 1

                        ' Inputs are Q, n, i and side slope m; depth is the unknown.
                        str_Q = txtsr_variável1.Text : str_n = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_m = txtsr_variável4.Text

                        ' m must be positive; n and i only non-negative.
                        If str_Q <= 0 Or str_n < 0 Or str_i < 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '******************CALCULO DOS V E Y TESTE******************'
                        str_u2 = ((str_Q * str_n) / (str_i ^ 0.5)) ^ 3
                        '***********************************************************

                        'PEGANDO OS VALORES ORDENADOS PARA A RESOLUÇÃO***
                        str_primeiro_Y(10) = str_m ^ 5

                        ' With A = m·y^2 and P = 2y·√(1+m^2), A^5 - u2·P^2 is m^5·y^10 -
                        ' 4u2·(1+m^2)·y^2, so only slots 10 and 2 are non-zero. For m = 1 and u2 =
                        ' 1 the positive root solves y^8 = 8, about 1.297.
                        str_primeiro_Y(2) = (-4) * (str_u2) * (1 + str_m ^ 2)
                        '*****************************

                        'PEGANDO OS VALORES PARA A RESOLUÇÃO DO PROBLEMA
                        For str_cont = 0 To 10
                            ' In-place coefficient check over slots 0 to 10.
                            str_primeiro_Y(str_cont) = Esc_Livres.Verificação_An(str_primeiro_Y, str_primeiro_Y(str_cont), 10)
                        Next
                        str_Bn = Esc_Livres.Bn_Calculo(str_primeiro_Y, 10)
                        str_An = Esc_Livres.An_Calculo(str_primeiro_Y, 10)
                        str_Grau = Esc_Livres.Grau_Calculo(str_primeiro_Y, 10)
                        ' Upper root bound for the depth.
                        str_teta_mín_Sup = Esc_Livres.LimSuperior(str_Bn, str_An, str_Grau)

                        '******************************************************************
                        str_primeiro_d(8) = str_primeiro_Y(2) ' o primeiro "d" é o coeficiente do termo maior

                        ' Dividing out y^2 leaves m^5·y^8 - 4u2·(1+m^2), of degree 8. Its reversal
                        ' puts the constant in d(8) and m^5 in d(0), so the d bound uses degree 8
                        ' while the y polynomial keeps degree 10.
                        str_primeiro_d(0) = str_primeiro_Y(10) ' o último "d" é o coeficiente do termo menor

                        ' The check covers only slots 0 to 8, matching the reduced degree.
                        For str_cont = 0 To 8
                            str_primeiro_d(str_cont) = Esc_Livres.Verificação_An(str_primeiro_d, str_primeiro_d(str_cont), 8)
                        Next
                        str_Bn = Esc_Livres.Bn_Calculo(str_primeiro_d, 8)
                        str_An = Esc_Livres.An_Calculo(str_primeiro_d, 8)
                        str_Grau = Esc_Livres.Grau_Calculo(str_primeiro_d, 8)
                        str_d_superior = Esc_Livres.LimSuperior(str_Bn, str_An, str_Grau)
                        ' The reversed bound gives the other end for Calculo_Profundidade.
                        str_d_Oposto = Esc_Livres.LimInferior(str_d_superior)
                        '******************************************************************

                        '*************************CALCULO DA PROFUNDIDADE*********************************
                        str_y = Esc_Livres.Calculo_Profundidade(str_primeiro_Y, str_teta_mín_Sup, str_d_Oposto, 10)
                        '********************************************************************************

                        str_A = Esc_Livres.Área(str_y, str_m, 0, "Triangular")
                        ' Triangular helpers take depth and m first, with 0 in the third slot.
                        str_P = Esc_Livres.Perímetro_Molhado(str_y, str_m, 0, "Triangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)

                        ' Flow rebuilt from the found depth to measure the mismatch.
                        str_Q1 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        str_dif = Math.Abs(str_Q - str_Q1)

                        ' Bisection fallback with the same 0.01 tolerance and bracket as the other
                        ' sections.
                        If str_dif > 0.01 Then
                            str_intervalo(1) = str_y - 0.8 : str_intervalo(2) = str_y + 0.5
                            str_y = Esc_Livres.Bisseção(str_primeiro_Y, str_intervalo, 1, 10)

                            ' Zero from bisection means failure.
                            If str_y = 0 Then GoTo Mensagem_Métodos

                            str_A = Esc_Livres.Área(str_b, str_y, str_m, "Trapezoidal")
                        End If

                        ' Top width from depth and side slope, needed for the hydraulic depth.
                        str_T = Esc_Livres.Largura_Superficial(str_y, str_m, 0, "Triangular")
                        str_V = Esc_Livres.Velocidade(str_Q, str_A)
                        str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' Triangular Impressão order: A, n, i, m, T, Fr, y, Q, V, with the last
                        ' slot padded with 0.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_m, Math.Round(str_T, 3), Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3), 0)

                        Relatório() 'chama o relatório
                        GoTo saindo

                    Case 2

                        ' Inputs are y, n, i and m; flow is computed directly.
                        str_y = txtsr_variável1.Text : str_n = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_m = txtsr_variável4.Text

                        ' Depth and m must be positive.
                        If str_y <= 0 Or str_n < 0 Or str_i < 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_y, str_m, 0, "Triangular")
                        str_T = Esc_Livres.Largura_Superficial(str_y, str_m, 0, "Triangular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_y, str_m, 0, "Triangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' Direct Manning evaluation of the flow.
                        str_Q = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' The computed Q is shown to 4 decimals.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_m, Math.Round(str_T, 3), Math.Round(str_Fr, 3), str_y, Math.Round(str_Q, 4), Math.Round(str_V, 3), 0)

                        Relatório() 'chama o relatório
                        GoTo saindo
                        '**************************************
                    Case 3

                        ' Inputs are Q, y, i and m; Manning's n is the unknown.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável2.Text
                        str_i = txtsr_variável3.Text : str_m = txtsr_variável4.Text

                        ' The same range rules apply, with i allowed to be zero.
                        If str_Q <= 0 Or str_y <= 0 Or str_i < 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_y, str_m, 0, "Triangular")
                        str_T = Esc_Livres.Largura_Superficial(str_y, str_m, 0, "Triangular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_y, str_m, 0, "Triangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' Flow goes in the first slot for "Coef_Manning".
                        str_n = Esc_Livres.Manning(str_Q, str_A, str_Rh, str_i, "Coef_Manning")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' n is rounded to 3 decimals for display.
                        Impressão(Math.Round(str_A, 3), Math.Round(str_n, 3), str_i, str_m, Math.Round(str_T, 3), Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3), 0)

                        Relatório() 'chama o relatório
                        GoTo saindo

                    Case 4

                        ' Inputs are Q, y, n and m; the slope is the unknown.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável2.Text
                        str_n = txtsr_variável3.Text : str_m = txtsr_variável4.Text

                        ' n may be zero; Q, y and m must be positive.
                        If str_Q <= 0 Or str_y <= 0 Or str_n < 0 Or str_m <= 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '*************************CALCULO DOS PARÂMETROS DE SAÍDA*********************************
                        str_A = Esc_Livres.Área(str_y, str_m, 0, "Triangular")
                        str_T = Esc_Livres.Largura_Superficial(str_y, str_m, 0, "Triangular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_y, str_m, 0, "Triangular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' Slope mode with the Q, n, A, Rh argument order.
                        str_i = Esc_Livres.Manning(str_Q, str_n, str_A, str_Rh, "Declividade")
                        '*****************************************************************************************

                        str_V = Esc_Livres.Velocidade(str_Q, str_A) : str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' The computed slope is passed unrounded.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, str_m, Math.Round(str_T, 3), Math.Round(str_Fr, 3), str_y, str_Q, Math.Round(str_V, 3), 0)

                        Relatório() 'chama o relatório
                        GoTo saindo
                        '**************************************
                End Select

            Case 4 '************Condição Circular***********

                ' The circular branch normalises four boxes and reads W without calling QP_Rotina.
                txtsr_variável1.Text = Esc_Livres.Configuração_PV(txtsr_variável1.Text)
                txtsr_variável2.Text = Esc_Livres.Configuração_PV(txtsr_variável2.Text)
                txtsr_variável3.Text = Esc_Livres.Configuração_PV(txtsr_variável3.Text)
                txtsr_variável4.Text = Esc_Livres.Configuração_PV(txtsr_variável4.Text)

                ' Same W meanings as the other sections. The circular helpers take the central
                ' angle in degrees and the diameter.
                Select Case W 'controle para o QP

                    Case 1 'problema da profundidade

                        ' Inputs are Q, diameter D, n and i; the depth comes from the central
                        ' angle that reproduces Q.
                        str_Q = txtsr_variável1.Text : str_d2 = txtsr_variável2.Text
                        str_n = txtsr_variável3.Text : str_i = txtsr_variável4.Text
                        ' D must be positive; n and i only non-negative.
                        If str_Q <= 0 Or str_d2 <= 0 Or str_n < 0 Or str_i < 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '-Teste todos os ângulos de 1 a 360, de 1 em 1
                        str_teta_primeiro_1(0) = str_Q

                        ' Coarse scan: for each whole degree from 1 to 360, Q is evaluated at that
                        ' central angle and the gap |Q - Q(θ)| is stored at index θ. Slot 0 was
                        ' preset to Q itself.
                        For str_ang = 1 To 360
                            str_d = str_ang
                            str_A = Esc_Livres.Área(str_d, str_d2, 0, "Circular")
                            str_P = Esc_Livres.Perímetro_Molhado(str_d, str_d2, 0, "Circular")
                            str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                            str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                            str_dif = Math.Abs(str_Q - str_Q2)
                            str_teta_primeiro_1(str_ang) = str_dif
                        Next

                        ' str_fator receives Minimo's value over slots 0 to 360, and the loop
                        ' below looks for the index holding exactly that value.
                        str_fator = Esc_Livres.Minimo(str_teta_primeiro_1, 360)

                        ' The loop does not stop at the first match, so when two angles tie, the
                        ' larger index ends up in str_cont.
                        For str_k = 0 To 360
                            If str_fator = Math.Abs(str_teta_primeiro_1(str_k)) Then
                                str_cont = str_k
                            End If
                        Next

                        ' The points 0.1 degree below and above the best whole degree are
                        ' evaluated. Their gaps overwrite slots 0 and 1 of the table.
                        str_teta_Inf_Reversa = str_cont - 0.1
                        'queremos encontrar o limite superior que representa o ângulo que menos se distancia de Q
                        str_A = Esc_Livres.Área(str_teta_Inf_Reversa, str_d2, 0, "Circular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_teta_Inf_Reversa, str_d2, 0, "Circular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        str_teta_primeiro_1(0) = Math.Abs(str_Q - str_Q2)

                        str_teta_Sup_Reversa = str_cont + 0.1
                        str_A = Esc_Livres.Área(str_teta_Sup_Reversa, str_d2, 0, "Circular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_teta_Sup_Reversa, str_d2, 0, "Circular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        str_teta_primeiro_1(1) = Math.Abs(str_Q - str_Q2)

                        ' The closer neighbour picks the starting degree: the lower side starts
                        ' one whole degree below, at cont - 1, and the upper side at cont. Ties go
                        ' to the lower side because Case clauses match in order. For cont = 150
                        ' the fine search starts at 149 or 150.
                        str_dif = Esc_Livres.Minimo(str_teta_primeiro_1, 1)

                        Select Case str_dif
                            Case Math.Abs(str_teta_primeiro_1(0))
                                str_d = str_cont - 1
                            Case Math.Abs(str_teta_primeiro_1(1))
                                str_d = str_cont
                        End Select

                        ' str_ang_base is the angle each pass refines; str_den is reset before the
                        ' pass loop takes it over.
                        str_ang_base = str_d
                        str_den = 0
                        ' A factor of 10 makes the first pass step 0.1 degree; each later pass is
                        ' ten times finer.
                        str_fator = 10
                        '-teste de 0.1 a 0.1 superior e inferior

                        For str_den = 1 To 8
                            ' Each of the eight passes tests base + k/fator for k = 0 to 9. With
                            ' base 149 and fator 10 that is 149.0 to 149.9; the next pass spans
                            ' 0.09 degree around the new base, down to steps of 1e-8 degree in the
                            ' last pass.
                            For str_ang = 0 To 9
                                str_d = str_ang_base + str_ang / str_fator
                                str_A = Esc_Livres.Área(str_d, str_d2, 0, "Circular")
                                str_P = Esc_Livres.Perímetro_Molhado(str_d, str_d2, 0, "Circular")
                                str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                                str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                                str_dif = Math.Abs(str_Q - str_Q2)
                                str_teta_primeiro_1(str_ang) = str_dif
                            Next
                            ' Minimo is taken over slots 0 to 9 only, the ten angles of this pass.
                            str_mín = Esc_Livres.Minimo(str_teta_primeiro_1, 9)

                            ' str_cont becomes the best offset k/fator, keeping the last index
                            ' when values tie.
                            For str_k = 0 To 9
                                If str_mín = str_teta_primeiro_1(str_k) Then
                                    str_cont = str_k / str_fator
                                End If
                            Next

                            ' The neighbours sit 1/(10·fator) either side of the best offset,
                            ' which is 0.01 degree in the first pass.
                            str_teta_Inf_Reversa = str_ang_base + (str_cont - (1 / (10 * str_fator)))
                            str_A = Esc_Livres.Área(str_teta_Inf_Reversa, str_d2, 0, "Circular")
                            str_P = Esc_Livres.Perímetro_Molhado(str_teta_Inf_Reversa, str_d2, 0, "Circular")
                            str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                            str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")

                            str_teta_primeiro_1(0) = Math.Abs(str_Q - str_Q2)

                            ' A gap of at most 1e-6 is accepted at once, skipping the remaining
                            ' passes and the final tolerance check.
                            If str_teta_primeiro_1(0) <= 0.000001 Then
                                str_d = str_teta_Inf_Reversa
                                GoTo resultado
                            End If

                            str_teta_Sup_Reversa = str_ang_base + (str_cont + (1 / (10 * str_fator)))
                            str_A = Esc_Livres.Área(str_teta_Sup_Reversa, str_d2, 0, "Circular")
                            str_P = Esc_Livres.Perímetro_Molhado(str_teta_Sup_Reversa, str_d2, 0, "Circular")
                            str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                            str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")

                            str_teta_primeiro_1(1) = Math.Abs(str_Q - str_Q2)

                            If str_teta_primeiro_1(1) <= 0.000001 Then
                                str_d = str_teta_Sup_Reversa
                                GoTo resultado
                            End If

                            ' If the lower neighbour is closer, the base moves one step below the
                            ' best offset, so the next, finer pass covers that gap. For base 149
                            ' and cont 0.6, the lower side gives 149.5 and the next pass covers
                            ' 149.50 to 149.59.
                            str_dif = Esc_Livres.Minimo(str_teta_primeiro_1, 1)

                            Select Case str_dif
                                Case Math.Abs(str_teta_primeiro_1(0))
                                    str_ang_base = str_ang_base + str_cont - (1 / str_fator)
                                Case Math.Abs(str_teta_primeiro_1(1))
                                    str_ang_base = str_ang_base + str_cont
                            End Select

                            ' The gap is recomputed at the new base; after the last pass, this
                            ' value decides the check below.
                            str_A = Esc_Livres.Área(str_ang_base, str_d2, 0, "Circular")
                            str_P = Esc_Livres.Perímetro_Molhado(str_ang_base, str_d2, 0, "Circular")
                            str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                            str_Q2 = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                            str_dif = Math.Abs(str_Q - str_Q2)

                            ' A tenfold factor makes the next pass ten times finer.
                            str_fator = str_fator * 10
                        Next

                        ' After all eight passes without an early exit, a remaining gap over 0.01
                        ' is reported as full-section flow.
                        If str_dif > 0.01 Then GoTo Mensagem_Seção_Plena
                        str_d = str_ang_base
' Reached after the passes or by an early exit; str_d holds the central angle in degrees.
resultado:
                        ' y = (D/2)·(1 - cos(θ/2)), where multiplying degrees by π/360 both
                        ' converts and halves. θ = 180 gives y = D/2; θ = 240 gives y = 0.75·D.
                        str_y = (1 - Math.Cos(str_d * 3.141592654 / 360)) * (0.5 * str_d2)
                        str_rel_yD = str_y / str_d2
                        ' A ratio y/D between 0.8 and 1 shows the full-section message instead of
                        ' the results.
                        If str_rel_yD >= 0.8 And str_rel_yD <= 1 Then GoTo Mensagem_Seção_Plena
                        '****************************************************
                        str_A = Esc_Livres.Área(str_d, str_d2, 0, "Circular")
                        ' Area and top width are taken at the final angle for velocity and Froude.
                        str_T = Esc_Livres.Largura_Superficial(str_d, str_d2, 0, "Circular")
                        str_V = Esc_Livres.Velocidade(str_Q, str_A)

                        str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T) : str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' Circular Impressão order: A, n, i, D, Fr, y, y/D rounded to 4 decimals,
                        ' Q, V, with a 0 pad.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, Math.Round(str_d2, 3), Math.Round(str_Fr, 3), str_y, Math.Round(str_y / str_d2, 4), str_Q, Math.Round(str_V, 3), 0)

                        Relatório()
                        GoTo saindo

                    Case 2 'para vazões

                        ' For this W, depth comes from box 1; the circular cases 3 and 4 below
                        ' read it from box 3.
                        str_y = txtsr_variável1.Text

                        ' The checkbox decides what box 2 means. Unchecked, it is the diameter;
                        ' checked, it is the ratio y/D, and D = y/(y/D), so y = 0.3 with a ratio
                        ' of 0.6 gives D = 0.5.
                        If chksr_relYD.CheckState = CheckState.Unchecked Then 'ou seja, relação significa o quanto de y/D
                            str_d2 = txtsr_variável2.Text
                            str_raio = str_d2 / 2
                            str_y_D = str_y / str_d2
                        Else
                            str_y_D = txtsr_variável2.Text
                            str_d2 = str_y / str_y_D
                            str_raio = str_d2 / 2
                        End If

                        str_n = txtsr_variável3.Text : str_i = txtsr_variável4.Text
                        ' The range check runs after D has been derived, so in ratio mode it tests
                        ' the computed diameter.
                        If str_y <= 0 Or str_d2 <= 0 Or str_n < 0 Or str_i < 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '******** Se y/raio > 1 ********
                        If str_y / str_raio > 1 Then
                            ' Atan(x/√(1 - x^2)) equals arcsin x, so above half full θ = π +
                            ' 2·arcsin(2y/D - 1). For y/D = 0.75, x = 0.5 and θ = π + π/3, which
                            ' is 240 degrees.
                            str_x = 2 * str_y_D - 1
                            str_d = 3.141592654 + 2 * Math.Atan(str_x / Math.Sqrt(-str_x * str_x + 1))
                            'se y/raio = 1
                        ElseIf str_y / str_raio = 1 Then
                            ' Exactly half full gives a central angle of π.
                            str_d = 3.141592654
                            'se y/raio < 1
                        ElseIf str_y / str_raio < 1 Then
                            ' Below half full θ = π - 2·arcsin(1 - 2y/D); y/D = 0.25 gives x = 0.5
                            ' and θ = 120 degrees.
                            str_x = 1 - 2 * str_y_D
                            str_d = 3.141592654 - 2 * Math.Atan(str_x / Math.Sqrt(-str_x * str_x + 1))
                        End If

                        ' Radians are converted to degrees, the unit the circular helpers take.
                        str_d = str_d * 180 / 3.141592654
                        str_A = Esc_Livres.Área(str_d, str_d2, 0, "Circular")
                        str_T = Esc_Livres.Largura_Superficial(str_d, str_d2, 0, "Circular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_d, str_d2, 0, "Circular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' With the angle known, the flow is a single Manning evaluation.
                        str_Q = Esc_Livres.Manning(str_n, str_A, str_Rh, str_i, "Vazão")
                        str_V = Esc_Livres.Velocidade(str_Q, str_A)
                        str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' Q and y/D are shown to 4 decimals.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, Math.Round(str_d2, 3), Math.Round(str_Fr, 3), str_y, Math.Round(str_y / str_d2, 4), Math.Round(str_Q, 4), Math.Round(str_V, 3), 0)

                        Relatório()
                        GoTo saindo

                    Case 3 'Coeficiente de Manning

                        ' Layout for this W: Q in box 1, box 2 as diameter or ratio, y in box 3
                        ' and i in box 4.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável3.Text

                        If chksr_relYD.CheckState = CheckState.Unchecked Then 'ou seja, relação significa o quanto de y/D
                            str_d2 = txtsr_variável2.Text
                            str_raio = str_d2 / 2
                            str_y_D = str_y / str_d2
                        Else
                            str_y_D = txtsr_variável2.Text
                            str_d2 = str_y / str_y_D
                            str_raio = str_d2 / 2
                        End If

                        str_i = txtsr_variável4.Text
                        ' Q, y and D must be positive; i only non-negative.
                        If str_Q <= 0 Or str_y <= 0 Or str_d2 <= 0 Or str_i < 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '******** Se y/raio > 1 ********
                        If str_y / str_raio > 1 Then
                            ' Same arcsine relation between y/D and the central angle as in the
                            ' flow case.
                            str_x = 2 * str_y_D - 1
                            str_d = 3.141592654 + 2 * Math.Atan(str_x / Math.Sqrt(-str_x * str_x + 1))
                            'se y/raio = 1
                        ElseIf str_y / str_raio = 1 Then
                            str_d = 3.141592654
                            'se y/raio < 1
                        ElseIf str_y / str_raio < 1 Then
                            str_x = 1 - 2 * str_y_D
                            str_d = 3.141592654 - 2 * Math.Atan(str_x / Math.Sqrt(-str_x * str_x + 1))
                        End If

                        ' The angle is converted to degrees before the helpers use it.
                        str_d = str_d * 180 / 3.141592654
                        str_A = Esc_Livres.Área(str_d, str_d2, 0, "Circular")
                        str_T = Esc_Livres.Largura_Superficial(str_d, str_d2, 0, "Circular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_d, str_d2, 0, "Circular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' n from Manning, with the flow in the first slot.
                        str_n = Esc_Livres.Manning(str_Q, str_A, str_Rh, str_i, "Coef_Manning")
                        str_V = Esc_Livres.Velocidade(str_Q, str_A)
                        str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        Impressão(Math.Round(str_A, 3), str_n, str_i, Math.Round(str_d2, 3), Math.Round(str_Fr, 3), str_y, Math.Round(str_y / str_d2, 4), str_Q, Math.Round(str_V, 3), 0)

                        Relatório()
                        GoTo saindo

                    Case 4 'problema da declividade

                        ' Layout for this W: Q in box 1, box 2 as diameter or ratio, y in box 3
                        ' and n in box 4.
                        str_Q = txtsr_variável1.Text : str_y = txtsr_variável3.Text

                        If chksr_relYD.CheckState = CheckState.Unchecked Then 'ou seja, relação significa o quanto de y/D
                            str_d2 = txtsr_variável2.Text
                            str_raio = str_d2 / 2
                            str_y_D = str_y / str_d2
                        Else
                            str_y_D = txtsr_variável2.Text
                            str_d2 = str_y / str_y_D
                            str_raio = str_d2 / 2
                        End If

                        str_n = txtsr_variável4.Text
                        ' n may be zero; Q, y and D must be positive.
                        If str_Q <= 0 Or str_y <= 0 Or str_d2 <= 0 Or str_n < 0 Then
                            GoTo Mensagen_de_Erro
                        End If

                        '******** Se y/raio > 1 ********
                        If str_y / str_raio > 1 Then
                            ' Same central-angle derivation as the two cases above.
                            str_x = 2 * str_y_D - 1
                            str_d = 3.141592654 + 2 * Math.Atan(str_x / Math.Sqrt(-str_x * str_x + 1))
                            'se y/raio = 1
                        ElseIf str_y / str_raio = 1 Then
                            str_d = 3.141592654
                            'se y/raio < 1
                        ElseIf str_y / str_raio < 1 Then
                            str_x = 1 - 2 * str_y_D
                            str_d = 3.141592654 - 2 * Math.Atan(str_x / Math.Sqrt(-str_x * str_x + 1))
                        End If

                        ' The angle is converted to degrees before the helpers use it.
                        str_d = str_d * 180 / 3.141592654
                        str_A = Esc_Livres.Área(str_d, str_d2, 0, "Circular")
                        str_T = Esc_Livres.Largura_Superficial(str_d, str_d2, 0, "Circular")
                        str_P = Esc_Livres.Perímetro_Molhado(str_d, str_d2, 0, "Circular")
                        str_Rh = Esc_Livres.Raio_Hidráulico(str_A, str_P)
                        ' Slope mode, in the Q, n, A, Rh argument order.
                        str_i = Esc_Livres.Manning(str_Q, str_n, str_A, str_Rh, "Declividade")
                        str_V = Esc_Livres.Velocidade(str_Q, str_A)
                        str_Dh = Esc_Livres.Profundidade_Hidráulica(str_A, str_T)
                        str_Fr = Esc_Livres.Froude(str_V, str_Dh)

                        ' The computed slope is passed unrounded.
                        Impressão(Math.Round(str_A, 3), str_n, str_i, Math.Round(str_d2, 3), Math.Round(str_Fr, 3), str_y, Math.Round(str_y / str_d2, 4), str_Q, Math.Round(str_V, 3), 0)

                        Relatório()
                        GoTo saindo

                End Select

        End Select

' Reached by failed range checks, by runtime errors through On Error, and by falling out of the
' Select blocks when K or W match no case.
Mensagen_de_Erro:

        ' With BT = 0 the first tab is always selected and the message shown. With BT = 1 this
        ' happens only when another tab is showing. Any other BT value falls through to saindo.
        Select Case BT
            Case 0
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' controleSecoes is set to 1 each time the message is shown.
                controleSecoes = 1
                Exit Sub
            Case 1
                ' When tab 0 is already selected, the routine exits silently.
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                End If
                Exit Sub
        End Select

' Normal exit: with BT = 0, focus moves to cmdOk; otherwise the routine just returns.
saindo:
        If BT = 0 Then cmdOk.Focus() Else Exit Sub
        Exit Sub

' Reached only when bisection returns a zero depth. It uses the same BT handling as the error
' label.
Mensagem_Métodos:

        Select Case BT
            Case 0
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
                Exit Sub
            Case 1
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                End If
                Exit Sub
        End Select

' Reached only from the circular depth search, when the angle search leaves a gap over 0.01 or y/D
' falls between 0.8 and 1. It is the last block, so it needs no Exit Sub.
Mensagem_Seção_Plena:

        Select Case BT
            Case 0
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
            Case 1
                ' As in the other labels, with BT = 1 nothing is shown when the first tab is
                ' already selected.
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                End If
        End Select
    End Sub
End Class
