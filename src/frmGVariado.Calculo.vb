' Computes, for the section type chosen by K (1 rectangular, 2 trapezoidal, 3 triangular, 4
' circular), the normal depth from Manning's equation and the critical depth. It then hands both,
' with S and the step read from txtgv_intervalo, to GV_Profundidade or GV_DeltaX as
' optgv_Profundidade selects. For the first three shapes each depth is a root of a polynomial
' built in SF. The root is bounded with help from the reversed array SS and solved by
' Calculo_Profundidade, with Bisseção as a retry when the flow check misses by more than 0.01; the
' circle is solved by scanning and refining the central angle instead. Outcomes reach the caller
' through the form-level Erro, while BT decides whether warnings always switch SSTabgv to its
' first tab, and Calcular = 1 stops before any profile routine is called.
Partial Class frmGVariado
    Inherits System.Windows.Forms.Form
#Region "Procedimentos"
#Region "Cálculos"
    Sub Cálculo() 'Função para cálculo das situações apresentadas em Type()
        ' Any runtime error not caught by a narrower handler, including a failed text-to-Single
        ' conversion of the section fields, lands at label 1 and is reported as incompatible data.
        On Error GoTo 1 'Rotina para tratamento de erros
        'Declaração de variáveis locais
        Dim ii As Object, bb As Single, j As Single, MM As Single, F As Single, e As Object
        Dim i As Object = Nothing, ZZ As Single, JJ As Object, EH As Object

        'Variáveis locais do tipo Float
        Dim G As Single, VV As Single, C As Single, Z As Single
        Dim PP As Single, P As Single, Q As Single, R As Single, S As Single
        Dim T As Single, U As Single, Y As Single, HH As Single
        Dim AM As Single, PM As Single

        'Variáveis locais do tipo Double
        Dim AB As Double, AF As Double, AK As Double

        'Variáveis locais do tipo Integer
        Dim MN As Short, NI As Short

        'Variáveis locais do tipo Single
        Dim X As Single

        ' SF holds polynomial coefficients indexed by the power of the depth (SF(k) multiplies
        ' y^k) and SS receives them in reverse order; both start all zero, so positions a case
        ' never writes stay zero.
        Dim SF() As Single
        ReDim SF(11)
        Dim SS() As Single
        ReDim SS(11)
        ' SQ(1) and SQ(2) carry the lower and upper ends of the interval handed to Bisseção.
        Dim SQ() As Single
        ReDim SQ(2)
        Dim L As Single, M As Single
        Dim Bi As Short
        ' KY holds the absolute flow error for each whole angle 0..360 degrees in the circular
        ' scan, then is reused for the ten samples and two probes of each refinement pass.
        Dim KY() As Single
        ReDim KY(361)
        Dim N As Single, O As Single, HT As Double, HP As Single, L2 As Single
        Dim AJ As Short
        Dim AP() As Single
        ReDim AP(100000)
        Dim AR() As Single
        ReDim AR(100000)
        ' AT (10000) is passed as the depth argument to the profile routines whenever Y ≤ 0 leaves
        ' bb uncomputed.
        Dim AT As Integer = 10000

        ' Cleared first so the caller sees 0 unless an exit sets a code: 1 or 3 for incompatible
        ' data depending on BT, 2 for an initial depth near the diameter, 4 for an empty interval,
        ' 5 for an interval that is not a positive number.
        Erro = 0

        '===================================================================================================
        Select Case K 'Análise de cada situação em que se requer uma aresta livres
            '===================================================================================================
            '--------------------------------------------------------
            Case 1 'Situação trata de uma seção retangular
                '--------------------------------------------------------
                txtgv_variável1.Text = Configuração_PV(txtgv_variável1.Text) 'Vazão
                txtgv_variável2.Text = Configuração_PV(txtgv_variável2.Text) 'Coeficiente de Manning
                txtgv_variável3.Text = Configuração_PV(txtgv_variável3.Text) 'Declividade de fundo
                txtgv_variável4.Text = Configuração_PV(txtgv_variável4.Text) 'Largura de fundo
                txtgv_variável5.Text = Configuração_PV(txtgv_variável5.Text) 'Aresta livre

                ' Text is converted implicitly to Single; non-numeric text raises an error that
                ' the label 1 handler turns into the incompatible-data warning.
                Q = txtgv_variável1.Text
                R = txtgv_variável2.Text
                Y = txtgv_variável3.Text
                C = txtgv_variável4.Text
                S = txtgv_variável5.Text

                'Tratamento de erros entre alguns parâmetros
                If ((Q <= 0 Or R <= 0) Or (C <= 0 Or S <= 0)) Then GoTo 1 'Erro no programa

                ' With Calcular = 1 the section only validates its inputs and leaves with Erro
                ' still 0; no interval is read and no depth is computed.
                If (Calcular = 1) Then GoTo 2

                'Mensagem de saída caso exista a necessidade de calcular o deltaX
                txtgv_intervalo.Text = Configuração_PV(txtgv_intervalo.Text) 'Acerta o separador
                ' A missing or empty interval ends the routine with Erro 4 before any depth work.
                If (IsNothing(txtgv_intervalo.Text)) Then
                    Erro = 4
                    Exit Sub
                Else
                    ii = Trim(txtgv_intervalo.Text) 'Elimina os espaços em branco
                    If (txtgv_intervalo.Text = "") Then 'Tratamento de erro
                        Erro = 4
                        Exit Sub
                    End If
                End If
                ' The general handler is swapped for label 10 just around the conversion, so a
                ' CSng failure on the interval yields Erro 5 instead of the incompatible-data
                ' warning.
                On Error GoTo 0
                On Error GoTo 10
                ii = CSng(txtgv_intervalo.Text)
                ' A positive step jumps past label 10; a step of 0 or a negative one falls into it
                ' and also yields Erro 5.
                If Not (ii <= 0) Then GoTo 11
10:
                Erro = 5
                Exit Sub
11:
                ' The general label 1 handler is restored for the rest of the calculation.
                On Error GoTo 0
                On Error GoTo 1 'Rotina para tratamento de erros
                MM = txtgv_intervalo.Text

                If (Calcular = 1) Then GoTo 2
                ' A bottom slope of zero or less has no Manning normal depth, so only the critical
                ' depth at label 12 is computed and bb stays unset.
                If (Y <= 0) Then GoTo 12
                ' F = (Q·n/√Y)^3 is the value A^5/P^2 must take under Manning's equation; e.g. Q =
                ' 2, n = 0.013, Y = 0.0004 gives (0.026/0.02)^3 = 2.197.
                F = (Q * R / Y ^ 0.5) ^ 3
                ' For width C, (C·y)^5 = F·(C + 2y)^2 divided by F gives (C^5/F)y^5 − 4y^2 − 4Cy −
                ' C^2 = 0, filling SF(5), SF(2), SF(1) and SF(0) while SF(3) and SF(4) stay zero.
                SF(5) = C ^ 5 / F
                SF(2) = -4
                SF(1) = -4 * C
                SF(0) = -(C ^ 2)
                ' Every coefficient passes through Verificação_An with the whole array and degree
                ' 5 before the bound calculations read them.
                For N = 0 To 5
                    SF(N) = Verificação_An(SF, SF(N), 5)
                Next
                ' Bn_Calculo, An_Calculo and Grau_Calculo derive three values from the
                ' coefficients, which LimSuperior combines into T, the upper limit later given to
                ' Calculo_Profundidade.
                HP = Bn_Calculo(SF, 5)
                L2 = An_Calculo(SF, 5)
                AJ = Grau_Calculo(SF, 5)
                T = LimSuperior(HP, L2, AJ)

                ' SS is SF written backwards (SS(5−k) = SF(k)); the reversed polynomial's roots
                ' are the reciprocals of SF's, so its bound U is what LimInferior turns into the
                ' lower limit G.
                SS(5) = SF(0)
                SS(4) = SF(1)
                SS(3) = SF(2)
                SS(0) = SF(5)
                For N = 0 To 5
                    SS(N) = Verificação_An(SS, SS(N), 5)
                Next
                HP = Bn_Calculo(SS, 5)
                L2 = An_Calculo(SS, 5)
                AJ = Grau_Calculo(SS, 5)

                U = LimSuperior(HP, L2, AJ)
                G = LimInferior(U)
                ' Calculo_Profundidade takes SF with the limits T and G and returns bb; area,
                ' wetted perimeter and hydraulic radius at bb then let Manning recompute a flow P
                ' to check against Q.
                bb = Calculo_Profundidade(SF, T, G, 5)
                AM = Área(C, bb, 0, "Retangular")
                PM = Perímetro_Molhado(C, bb, 0, "Retangular")
                j = Raio_Hidráulico(AM, PM)
                P = Manning(R, AM, j, Y, "Vazão")
                Z = Math.Abs(Q - P)

                ' A miss above 0.01 re-solves bb by Bisseção from 0.8 below to 0.5 above it, e.g.
                ' bb = 1.2 gives [0.4, 1.7]; a result of exactly 0 goes to the warning at label 4.
                If (Z > 0.01) Then
                    SQ(1) = bb - 0.8
                    SQ(2) = bb + 0.5
                    bb = Bisseção(SF, SQ, 1, 5)
                    If (bb = 0) Then GoTo 4
                    AM = Área(C, bb, 0, "Retangular")
                End If

12:
                ' Critical depth of a rectangle, (q^2/g)^(1/3) with q = Q/C and g = 9.81; e.g. Q =
                ' 2, C = 1 gives (4/9.81)^(1/3) ≈ 0.741. It is computed whatever the sign of Y.
                VV = (Q ^ 2 / (9.81 * C ^ 2)) ^ (1 / 3)

                'Chamada das funções
                If (optgv_Profundidade.Checked = True) Then 'Calcula a profundidade em função da Dx
                    If (Y <= 0) Then GV_Profundidade(K, AT, VV, S, MM, Y) Else GV_Profundidade(K, bb, VV, S, MM, Y)
                Else 'Calcula a Dx em função do Prog(X)
                    If (Y <= 0) Then GV_DeltaX(AT, VV, S, MM, Y) Else GV_DeltaX(bb, VV, S, MM, Y)
                End If
                ' An Erro of 6 left by the called routine ends the Sub here; otherwise the jump to
                ' label 2 ends it too.
                If (Erro = 6) Then Exit Sub
                GoTo 2
                '--------------------------------------------------------
            Case 2 'Situação trata de uma seção trapezoidal
                '--------------------------------------------------------
                txtgv_variável1.Text = Configuração_PV(txtgv_variável1.Text) 'Vazão
                txtgv_variável2.Text = Configuração_PV(txtgv_variável2.Text) 'Coeficiente de Manning
                txtgv_variável3.Text = Configuração_PV(txtgv_variável3.Text) 'Declividade de fundo
                txtgv_variável4.Text = Configuração_PV(txtgv_variável4.Text) 'Largura de fundo
                txtgv_variável5.Text = Configuração_PV(txtgv_variável5.Text) 'Declividade das paredes (decimal)
                txtgv_variável6.Text = Configuração_PV(txtgv_variável6.Text) 'Aresta livre

                Q = txtgv_variável1.Text
                R = txtgv_variável2.Text
                Y = txtgv_variável3.Text
                L = txtgv_variável4.Text
                M = txtgv_variável5.Text
                S = txtgv_variável6.Text

                'Tratamento de erros entre alguns parâmetros
                If ((Q <= 0 Or R <= 0) Or (L <= 0 Or M <= 0 Or S <= 0)) Then GoTo 1 'Erro no programa

                ' As for the rectangle, Calcular = 1 stops right after validation.
                If (Calcular = 1) Then GoTo 2

                'Mensagem de saída caso exista a necessidade de calcular o deltaX
                txtgv_intervalo.Text = Configuração_PV(txtgv_intervalo.Text) 'Acerta o separador
                If (IsNothing(txtgv_intervalo.Text)) Then
                    Erro = 4
                    Exit Sub
                Else
                    ii = Trim(txtgv_intervalo.Text) 'Elimina os espaços em branco
                    If (txtgv_intervalo.Text = "") Then 'Tratamento de erro
                        Erro = 4
                        Exit Sub
                    End If
                End If
                On Error GoTo 0
                On Error GoTo 20
                ii = CSng(txtgv_intervalo.Text)
                If Not (ii <= 0) Then GoTo 21
20:
                Erro = 5
                Exit Sub
21:
                On Error GoTo 0
                On Error GoTo 1 'Rotina para tratamento de erros
                MM = txtgv_intervalo.Text

                If (Y <= 0) Then GoTo 22
                ' With bottom width L and side slope M (M horizontal per unit depth, as the top
                ' width L + 2My below implies), A = (L + My)·y and P = L + 2y√(1+M^2).
                F = (Q * R / Y ^ 0.5) ^ 3
                ' Expanding A^5 = y^5·(L + My)^5 with binomial coefficients 1, 5, 10, 10, 5, 1
                ' fills SF(5) through SF(10).
                SF(10) = M ^ 5
                SF(9) = 5 * L * M ^ 4
                SF(8) = 10 * L ^ 2 * M ^ 3
                SF(7) = 10 * L ^ 3 * M ^ 2
                SF(6) = 5 * L ^ 4 * M
                SF(5) = L ^ 5
                ' −F·P^2 expands to −4F(1+M^2)y^2 − 4FL√(1+M^2)y − FL^2, so the degree-10 equation
                ' is A^5 − F·P^2 = 0, not divided by F as for the rectangle.
                SF(2) = -(4 * F * (1 + M ^ 2))
                SF(1) = -(4 * F * L * (1 + M ^ 2) ^ 0.5)
                SF(0) = -(L ^ 2 * F)
                For N = 0 To 10
                    SF(N) = Verificação_An(SF, SF(N), 10)
                Next
                HP = Bn_Calculo(SF, 10)
                L2 = An_Calculo(SF, 10)
                AJ = Grau_Calculo(SF, 10)
                T = LimSuperior(HP, L2, AJ)

                ' Reversal at degree 10 (SS(10−k) = SF(k)); SS(6) and SS(7) stay zero because
                ' SF(4) and SF(3) are.
                SS(10) = SF(0)
                SS(9) = SF(1)
                SS(8) = SF(2)
                SS(5) = SF(5)
                SS(4) = SF(6)
                SS(3) = SF(7)
                SS(2) = SF(8)
                SS(1) = SF(9)
                SS(0) = SF(10)
                For N = 0 To 10
                    SS(N) = Verificação_An(SS, SS(N), 10)
                Next
                HP = Bn_Calculo(SS, 10)
                L2 = An_Calculo(SS, 10)
                AJ = Grau_Calculo(SS, 10)
                U = LimSuperior(HP, L2, AJ)
                G = LimInferior(U)
                bb = Calculo_Profundidade(SF, T, G, 10)
                AM = Área(L, bb, M, "Trapezoidal")
                PM = Perímetro_Molhado(L, bb, M, "Trapezoidal")
                j = Raio_Hidráulico(AM, PM)
                P = Manning(R, AM, j, Y, "Vazão")
                Z = Math.Abs(Q - P)
                If (Z > 0.01) Then
                    SQ(1) = (bb - 0.8)
                    SQ(2) = (bb + 0.5)
                    bb = Bisseção(SF, SQ, 1, 10)
                    If (bb = 0) Then GoTo 4
                    AM = Área(L, bb, M, "Trapezoidal")
                End If
                ' Positions 1..10 are cleared because the degree-6 critical polynomial reuses SF
                ' and SS and leftover terms such as SF(2) would otherwise remain; position 0 is
                ' overwritten anyway, and when Y ≤ 0 the arrays are still all zero.
                For N = 1 To 10
                    SF(N) = 0
                    SS(N) = 0
                Next
22:
                ' Critical flow needs Q^2/g = A^3/T with T = L + 2My; A^3 = y^3(L + My)^3 fills
                ' SF(3)..SF(6) and −(Q^2/g)(L + 2My) gives SF(0) and SF(1), leaving SF(2) zero.
                SF(6) = M ^ 3
                SF(5) = 3 * L * M ^ 2
                SF(4) = 3 * L ^ 2 * M
                SF(3) = L ^ 3
                SF(1) = -(2 * Q ^ 2 * M / 9.81)
                SF(0) = -(Q ^ 2 * L / 9.81)
                For N = 0 To 6
                    SF(N) = Verificação_An(SF, SF(N), 6)
                Next
                HP = Bn_Calculo(SF, 6)
                L2 = An_Calculo(SF, 6)
                AJ = Grau_Calculo(SF, 6)
                T = LimSuperior(HP, L2, AJ)

                ' Reversal at degree 6; SS(4) stays zero because SF(2) is.
                SS(6) = SF(0)
                SS(5) = SF(1)
                SS(3) = SF(3)
                SS(2) = SF(4)
                SS(1) = SF(5)
                SS(0) = SF(6)
                For N = 0 To 6
                    SS(N) = Verificação_An(SS, SS(N), 6)
                Next
                HP = Bn_Calculo(SS, 6)
                L2 = An_Calculo(SS, 6)
                AJ = Grau_Calculo(SS, 6)
                U = LimSuperior(HP, L2, AJ)
                G = LimInferior(U)
                VV = Calculo_Profundidade(SF, T, G, 6)
                AM = Área(L, VV, M, "Trapezoidal")
                ' C is reused for the top width; Crítico turns area and top width into a flow P
                ' that is compared with Q, as Manning's flow was for bb.
                C = Largura_Superficial(L, VV, M, "Trapezoidal")
                P = Crítico(AM, C, "Vazão")
                Z = Math.Abs(Q - P)

                ' Same 0.01 test and Bisseção retry as for bb, now on VV; a zero result goes to
                ' label 4.
                If (Z > 0.01) Then
                    SQ(1) = (VV - 0.8)
                    SQ(2) = (VV + 0.5)
                    VV = Bisseção(SF, SQ, 1, 6)
                    If (VV = 0) Then GoTo 4
                    AM = Área(L, VV, M, "Trapezoidal")
                End If

                'Chamada das funções
                If (optgv_Profundidade.Checked = True) Then 'Calcula a profundidade em função da Dx
                    If (Y <= 0) Then GV_Profundidade(K, AT, VV, S, MM, Y) Else GV_Profundidade(K, bb, VV, S, MM, Y)
                Else 'Calcula a Dx em função do Prog(X)
                    If (Y <= 0) Then GV_DeltaX(AT, VV, S, MM, Y) Else GV_DeltaX(bb, VV, S, MM, Y)
                End If
                GoTo 2
                '--------------------------------------------------------
            Case 3 'Situação trata de uma seção triangular
                '--------------------------------------------------------
                txtgv_variável1.Text = Configuração_PV(txtgv_variável1.Text) 'Vazão
                txtgv_variável2.Text = Configuração_PV(txtgv_variável2.Text) 'Coeficiente de Manning
                txtgv_variável3.Text = Configuração_PV(txtgv_variável3.Text) 'Declividade de fundo
                txtgv_variável4.Text = Configuração_PV(txtgv_variável4.Text) 'Declividade das paredes (decimal)
                txtgv_variável5.Text = Configuração_PV(txtgv_variável5.Text) 'Aresta livre

                Q = txtgv_variável1.Text
                R = txtgv_variável2.Text
                Y = txtgv_variável3.Text
                M = txtgv_variável4.Text
                S = txtgv_variável5.Text

                'Tratamento de erros entre alguns parâmetros
                If ((Q <= 0 Or R <= 0) Or (M <= 0 Or S <= 0)) Then GoTo 1 'Erro no programa

                If (Calcular = 1) Then GoTo 2

                'Mensagem de saída caso exista a necessidade de calcular o deltaX
                txtgv_intervalo.Text = Configuração_PV(txtgv_intervalo.Text) 'Acerta o separador
                If (IsNothing(txtgv_intervalo.Text)) Then
                    Erro = 4
                    Exit Sub
                Else
                    ii = Trim(txtgv_intervalo.Text) 'Elimina os espaços em branco
                    If (txtgv_intervalo.Text = "") Then 'Tratamento de erro
                        Erro = 4
                        Exit Sub
                    End If
                End If
                On Error GoTo 0
                On Error GoTo 30
                ii = CSng(txtgv_intervalo.Text)
                If Not (ii <= 0) Then GoTo 31
30:
                Erro = 5
                Exit Sub
31:
                On Error GoTo 0
                On Error GoTo 1 'Rotina para tratamento de erros
                MM = txtgv_intervalo.Text

                ' For side slope M, A = M·y^2 and P = 2y√(1+M^2), so A^5 = F·P^2 becomes M^5·y^10
                ' − 4F(1+M^2)·y^2 = 0 and only SF(10) and SF(2) are nonzero.
                If (Y <= 0) Then GoTo 32
                F = (Q * R / Y ^ 0.5) ^ 3
                SF(10) = M ^ 5
                SF(2) = -(4 * F * (1 + M ^ 2))
                For N = 0 To 10
                    SF(N) = Verificação_An(SF, SF(N), 10)
                Next
                HP = Bn_Calculo(SF, 10)
                L2 = An_Calculo(SF, 10)
                AJ = Grau_Calculo(SF, 10)
                T = LimSuperior(HP, L2, AJ)

                ' Both terms share y^2, so the reversal is that of the degree-8 polynomial M^5·y^8
                ' − 4F(1+M^2).
                SS(8) = SF(2)
                SS(0) = SF(10)
                For N = 0 To 8
                    SS(N) = Verificação_An(SS, SS(N), 8)
                Next
                HP = Bn_Calculo(SS, 8)
                L2 = An_Calculo(SS, 8)
                AJ = Grau_Calculo(SS, 8)
                U = LimSuperior(HP, L2, AJ)
                G = LimInferior(U)
                bb = Calculo_Profundidade(SF, T, G, 10)
                ' For this shape the depth comes first and the slope second in the Área and
                ' Perímetro_Molhado calls.
                AM = Área(bb, M, 0, "Triangular")
                PM = Perímetro_Molhado(bb, M, 0, "Triangular")
                j = Raio_Hidráulico(AM, PM)
                P = Manning(R, AM, j, Y, "Vazão")
                Z = Math.Abs(Q - P)
                If (Z > 0.01) Then
                    SQ(1) = (bb - 0.8)
                    SQ(2) = (bb + 0.5)
                    bb = Bisseção(SF, SQ, 1, 10)
                    If (bb = 0) Then GoTo 4
                    AM = Área(L, bb, M, "Trapezoidal")
                End If
32:
                ' Critical depth of a triangle: Q^2/g = A^3/T with A = M·y^2 and T = 2My gives y^5
                ' = 2Q^2/(g·M^2); e.g. Q = 1, M = 1 gives 0.2039^0.2 ≈ 0.728.
                VV = (2 * Q ^ 2 / (9.81 * M ^ 2)) ^ 0.2

                'Chamada das funções
                If (optgv_Profundidade.Checked = True) Then 'Calcula a profundidade em função da Dx
                    If (Y <= 0) Then GV_Profundidade(K, AT, VV, S, MM, Y) Else GV_Profundidade(K, bb, VV, S, MM, Y)
                Else 'Calcula a Dx em função do Prog(X)
                    If (Y <= 0) Then GV_DeltaX(AT, VV, S, MM, Y) Else GV_DeltaX(bb, VV, S, MM, Y)
                End If
                GoTo 2
                '--------------------------------------------------------
            Case 4 'Situação trata de uma seção circular
                '--------------------------------------------------------
                txtgv_variável1.Text = Configuração_PV(txtgv_variável1.Text) 'Vazão
                txtgv_variável2.Text = Configuração_PV(txtgv_variável2.Text) 'Coeficiente de Manning
                txtgv_variável3.Text = Configuração_PV(txtgv_variável3.Text) 'Declividade de fundo
                txtgv_variável4.Text = Configuração_PV(txtgv_variável4.Text) 'Diâmetro
                txtgv_variável5.Text = Configuração_PV(txtgv_variável5.Text) 'Aresta livre

                Q = txtgv_variável1.Text
                R = txtgv_variável2.Text
                Y = txtgv_variável3.Text
                HH = txtgv_variável4.Text
                S = txtgv_variável5.Text


                'Tratamento de erros entre alguns parâmetros
                If ((Q <= 0 Or R <= 0) Or (HH <= 0 Or S <= 0)) Then GoTo 1 'Erro no programa

                '/////////////////////////////////////////////////////////////////////////////////////////
                'Cálculo da Profundidade
                '/////////////////////////////////////////////////////////////////////////////////////////


                If (Y <= 0) Then GoTo 42

                ' Normal depth is sought through the central angle in degrees; KY(0) holds Q
                ' because angle 0 carries no flow, and KY(1..360) get |Q − Manning flow| for each
                ' whole angle.
                KY(0) = Q
                For Bi = 1 To 360
                    HT = Bi
                    AM = Área(HT, HH, 0, "Circular")
                    PM = Perímetro_Molhado(HT, HH, 0, "Circular")
                    j = Raio_Hidráulico(AM, PM)
                    O = Manning(R, AM, j, Y, "Vazão")
                    Z = Math.Abs(Q - O)
                    KY(Bi) = Z
                Next

                ' Minimo returns the smallest error in KY(0..360); the loop then takes as N the
                ' index holding it, the last one on ties.
                X = Minimo(KY, 360)
                For MN = 0 To 360
                    If (X = Math.Abs(KY(MN))) Then N = MN
                Next

                'Desidera o ângulo em 0,1 graus
                AF = N - 0.1
                ' Errors 0.1 degree below and above N decide on which side of N the search
                ' continues.
                AM = Área(AF, HH, 0, "Circular")
                PM = Perímetro_Molhado(AF, HH, 0, "Circular")
                j = Raio_Hidráulico(AM, PM)
                O = Manning(R, AM, j, Y, "Vazão")
                KY(0) = Math.Abs(Q - O)

                'Acresce o ângulo em 0,1 graus
                AK = N + 0.1
                AM = Área(AK, HH, 0, "Circular")
                PM = Perímetro_Molhado(AK, HH, 0, "Circular")
                j = Raio_Hidráulico(AM, PM)
                O = Manning(R, AM, j, Y, "Vazão")
                KY(1) = Math.Abs(Q - O)

                'Encontra o mínimo entre os ângulos desidratado e acrescido
                Z = Minimo(KY, 1)
                PP = Z
                ' If the lower probe wins, the fine search starts at N − 1, otherwise at N; either
                ' way one whole degree is then scanned in tenths.
                If (PP = Math.Abs(KY(0))) Then
                    HT = N - 1
                ElseIf (PP = Math.Abs(KY(1))) Then
                    HT = N
                End If
                ' AB is the running estimate and X the divisor of the current pass, so passes 1..8
                ' step by 0.1, 0.01 … 1e-8 degree.
                AB = HT
                NI = 0
                X = 10
                For NI = 1 To 8
                    ' Each pass samples AB + Bi/X for Bi = 0..9 and keeps as N the offset MN/X of
                    ' the best sample.
                    For Bi = 0 To 9
                        HT = AB + (Bi / X)
                        AM = Área(HT, HH, 0, "Circular")
                        PM = Perímetro_Molhado(HT, HH, 0, "Circular")
                        j = Raio_Hidráulico(AM, PM)
                        O = Manning(R, AM, j, Y, "Vazão")
                        Z = Math.Abs(Q - O)
                        KY(Bi) = Z
                    Next
                    ZZ = Minimo(KY, 9)
                    For MN = 0 To 9
                        If (ZZ = KY(MN)) Then N = MN / X
                    Next

                    'Desidera o ângulo
                    AF = AB + (N - 1 / (10 * X))
                    ' Probes a tenth of the current step either side of AB + N; an error within
                    ' 1e-6 is accepted at once and jumps to the depth conversion at label 43.
                    AM = Área(AF, HH, 0, "Circular")
                    PM = Perímetro_Molhado(AF, HH, 0, "Circular")
                    j = Raio_Hidráulico(AM, PM)
                    O = Manning(R, AM, j, Y, "Vazão")
                    KY(0) = Math.Abs(Q - O)
                    If (KY(0) <= 0.000001) Then HT = AF : GoTo 43

                    'Acresce o ângulo
                    AK = AB + (N + 1 / (10 * X))
                    AM = Área(AK, HH, 0, "Circular")
                    PM = Perímetro_Molhado(AK, HH, 0, "Circular")
                    j = Raio_Hidráulico(AM, PM)
                    O = Manning(R, AM, j, Y, "Vazão")
                    KY(1) = Math.Abs(Q - O)
                    If (KY(1) <= 0.000001) Then HT = AK : GoTo 43


                    'Encontra o mínimo entre os ângulos desidratado e acrescido
                    Z = Minimo(KY, 1)
                    PP = Z
                    ' E.g. AB = 119, X = 10, best sample 119.7 (N = 0.7): if the probe at 119.69
                    ' beats 119.71, AB becomes 119.6 and the next pass scans 119.60..119.69,
                    ' otherwise AB = 119.7 and it scans 119.70..119.79.
                    If (PP = Math.Abs(KY(0))) Then
                        AB = AB + N - 1 / X
                    ElseIf (PP = Math.Abs(KY(1))) Then
                        AB = AB + N
                    End If
                    ' Z keeps the error at AB after each pass, so the test after the loop judges
                    ' the final estimate.
                    AM = Área(AB, HH, 0, "Circular")
                    PM = Perímetro_Molhado(AB, HH, 0, "Circular")
                    j = Raio_Hidráulico(AM, PM)
                    O = Manning(R, AM, j, Y, "Vazão")
                    Z = Math.Abs(Q - O)
                    X = X * 10
                Next

                ' An error still above 0.01 after eight passes goes to the full-section warning at
                ' label 5.
                If (Z > 0.01) Then GoTo 5
                HT = AB
43:
                ' Depth from central angle θ: y = (D/2)(1 − cos(θ/2)), with θ/2 converted to
                ' radians as θ·π/360; e.g. D = 1 and θ = 180 give y = 0.5.
                bb = (1 - Math.Cos((HT * 3.141592654) / 360)) * (0.5 * HH)
                ' A depth above 99.9% of the diameter is also reported as a section running full.
                If ((bb / HH) > 0.999) Then GoTo 5
42:
                ' Critical depth uses the same scan and refinement, with Crítico on area and top
                ' width instead of Manning and a coarse scan of 1..359; reached directly when Y ≤
                ' 0, or by falling through once bb is found.
                KY(0) = Q
                For Bi = 1 To 359
                    HT = Bi
                    AM = Área(HT, HH, 0, "Circular")
                    C = Largura_Superficial(HT, HH, 0, "Circular")
                    O = Crítico(AM, C, "Vazão")
                    Z = Math.Abs(Q - O)
                    KY(Bi) = Z
                Next

                X = Minimo(KY, 359)
                For MN = 0 To 359
                    If (X = Math.Abs(KY(MN))) Then N = MN
                Next

                'Desidera o ângulo em 0,1 graus
                AF = N - 0.1
                AM = Área(AF, HH, 0, "Circular")
                C = Largura_Superficial(AF, HH, 0, "Circular")
                O = Crítico(AM, C, "Vazão")
                KY(0) = Math.Abs(Q - O)

                'Acresce o ângulo em 0,1 graus
                AK = N + 0.1
                AM = Área(AK, HH, 0, "Circular")
                C = Largura_Superficial(AK, HH, 0, "Circular")
                O = Crítico(AM, C, "Vazão")
                KY(1) = Math.Abs(Q - O)

                'Encontra o mínimo entre os ângulos desidratado e acrescido
                Z = Minimo(KY, 1)
                G = Z
                If (G = Math.Abs(KY(0))) Then
                    HT = N - 1
                ElseIf (G = Math.Abs(KY(1))) Then
                    HT = N
                End If
                AB = HT
                NI = 0
                X = 10
                For NI = 1 To 8
                    For Bi = 0 To 9
                        HT = AB + (Bi / X)
                        AM = Área(HT, HH, 0, "Circular")
                        C = Largura_Superficial(HT, HH, 0, "Circular")
                        O = Crítico(AM, C, "Vazão")
                        Z = Math.Abs(Q - O)
                        KY(Bi) = Z
                    Next
                    ZZ = Minimo(KY, 9)
                    For MN = 0 To 9
                        If (ZZ = KY(MN)) Then N = MN / X
                    Next

                    'Desidera o ângulo
                    AF = AB + (N - 1 / (10 * X))
                    AM = Área(AF, HH, 0, "Circular")
                    C = Largura_Superficial(AF, HH, 0, "Circular")
                    O = Crítico(AM, C, "Vazão")
                    KY(0) = Math.Abs(Q - O)
                    If (KY(0) <= 0.000001) Then HT = AF : GoTo 44

                    'Acresce o ângulo
                    AK = AB + (N + 1 / (10 * X))
                    AM = Área(AK, HH, 0, "Circular")
                    C = Largura_Superficial(AK, HH, 0, "Circular")
                    O = Crítico(AM, C, "Vazão")
                    KY(1) = Math.Abs(Q - O)
                    If (KY(1) <= 0.000001) Then HT = AK : GoTo 44


                    'Encontra o mínimo entre os ângulos desidratado e acrescido
                    Z = Minimo(KY, 1)
                    G = Z
                    If (G = Math.Abs(KY(0))) Then
                        AB = AB + N - 1 / X
                    ElseIf (G = Math.Abs(KY(1))) Then
                        AB = AB + N
                    End If
                    AM = Área(AB, HH, 0, "Circular")
                    C = Largura_Superficial(AB, HH, 0, "Circular")
                    O = Crítico(AM, C, "Vazão")
                    Z = Math.Abs(Q - O)
                    X = X * 10
                Next

                If (Z > 0.01) Then GoTo 5

44:
                ' Same angle-to-depth conversion as at label 43, now giving VV.
                VV = (1 - Math.Cos((HT * 3.141592654) / 360)) * (0.5 * HH)
                If ((VV / HH) > 0.999) Then GoTo 5
                ' An S within 0.001 of the diameter, or larger, ends with Erro 2 at label 6.
                If ((HH - S) <= 0.001) Then GoTo 6

                'Chamada das funções
                If (Calcular = 1) Then GoTo 2
                If (Calcular = 2) Then
                    txtgv_intervalo.Text = Configuração_PV(txtgv_intervalo.Text) 'Acerta o separador
                    If (IsNothing(txtgv_intervalo.Text)) Then
                        Erro = 4
                        Exit Sub
                    Else
                        ii = Trim(txtgv_intervalo.Text) 'Elimina os espaços em branco
                        If (txtgv_intervalo.Text = "") Then 'Tratamento de erro
                            Erro = 4
                            Exit Sub
                        End If
                    End If
                    On Error GoTo 0
                    On Error GoTo 40
                    ii = CSng(txtgv_intervalo.Text)
                    If Not (ii <= 0) Then GoTo 41
40:
                    Erro = 5
                    Exit Sub
41:
                    On Error GoTo 0
                    On Error GoTo 1 'Rotina para tratamento de erros
                    MM = txtgv_intervalo.Text
                End If

                If (optgv_Profundidade.Checked = True) Then 'Calcula a profundidade em função da Dx
                    ' bb comes from the angle search when Y > 0; otherwise AT is passed.
                    If (Y <= 0) Then GV_Profundidade(K, AT, VV, S, MM, Y) Else GV_Profundidade(K, bb, VV, S, MM, Y)
                Else 'Calcula a Dx em função do Prog(X)
                    If (Y <= 0) Then GV_DeltaX(AT, VV, S, MM, Y) Else GV_DeltaX(bb, VV, S, MM, Y)
                End If
                GoTo 2
                '--------------------------------------------------------
        End Select
        '===================================================================================================
1:
        'Tratamento de erro
        Select Case BT
            ' BT = 0 sets Erro 1, switches to the first tab and shows an information box (style
            ' 64); control then falls through label 2 to the end.
            Case 0
                Erro = 1
                SSTabgv.SelectedIndex = 0
                EH = "Dados incompatíveis para a resolução do problema!"
                JJ = 64
                e = "Aviso!"
                MsgBox(EH, JJ, e)
            ' BT = 1 sets Erro 3 and shows the box only when another tab is selected, so nothing
            ' appears while the first tab is in view.
            Case 1
                Erro = 3
                If (SSTabgv.SelectedIndex <> 0) Then
                    SSTabgv.SelectedIndex = 0
                    EH = "Dados incompatíveis para a resolução do problema!"
                    JJ = 64
                    e = "Aviso!"
                    MsgBox(EH, JJ, e)
                End If
                GoTo 3
        End Select
2:
        ' Common successful exit; both outcomes of the test lead to label 3.
        If (BT = 0) Then GoTo 3
        GoTo 3
4:
        ' Reports a zero root from Bisseção without changing Erro; for a BT other than 0 or 1
        ' nothing matches and control runs through the later Select blocks, which match nothing
        ' either, to the end.
        Select Case BT
            Case 0
                SSTabgv.SelectedIndex = 0
                EH = "Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!"
                JJ = 64
                e = "Aviso!"
                MsgBox(EH, JJ, e)
                GoTo 3
            Case 1
                If (SSTabgv.SelectedIndex <> 0) Then
                    SSTabgv.SelectedIndex = 0
                    EH = "Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!"
                    JJ = 64
                    e = "Aviso!"
                    MsgBox(EH, JJ, e)
                End If
                GoTo 3
        End Select
5:
        ' Reports a circular section running full and sets Erro 1 for both BT values, following
        ' the same tab rule as above.
        Select Case BT
            Case 0
                Erro = 1
                SSTabgv.SelectedIndex = 0
                EH = "O canal funciona a seção plena!"
                JJ = 64
                e = "Aviso!"
                MsgBox(EH, JJ, e)
                GoTo 3
            Case 1
                Erro = 1
                If (SSTabgv.SelectedIndex <> 0) Then
                    SSTabgv.SelectedIndex = 0
                    EH = "O canal funciona a seção plena!"
                    JJ = 64
                    e = "Aviso!"
                    MsgBox(EH, JJ, e)
                End If
                GoTo 3
        End Select
6:
        ' Sets Erro 2, then falls through to label 3 and the end of the routine.
        Select Case BT
            Case 0
                Erro = 2
                SSTabgv.SelectedIndex = 0
                EH = "Profundidade inicial superior a 99.9% do diâmetro da seção!"
                JJ = 64
                e = "Aviso!"
                MsgBox(EH, JJ, e)
            Case 1
                Erro = 2
                If (SSTabgv.SelectedIndex <> 0) Then
                    SSTabgv.SelectedIndex = 0
                    EH = "Profundidade inicial superior a 99.9% do diâmetro da seção!"
                    JJ = 64
                    e = "Aviso!"
                    MsgBox(EH, JJ, e)
                End If
        End Select
3:
    End Sub
#End Region
#End Region
End Class
