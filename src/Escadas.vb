Module Escadas

    Public Function Configuração_PV_Escadas(ByVal Variável) As Object

        Dim Confg_Bacia_Objeto As Object 'Configuração do separador decimal utilizado no computador local

        ' Converting 2.5 to text uses the machine's culture, so the second character is the local
        ' decimal separator. For example, "2,5" gives Left "2," and then Right ",".
        Confg_Bacia_Objeto = 2.5
        Dim Separador_Local As Object
        Separador_Local = Left(Confg_Bacia_Objeto, 2)
        Dim Teste As String
        Teste = Right(Separador_Local, 1)

        If "," = Teste Then


            'Utilizando vírgula

            Dim Troca_Virg_Ponto As Byte
            Troca_Virg_Ponto = InStr(Variável, ".")

            If Troca_Virg_Ponto > 0 Then

                ' Only the first separator found is swapped. Variável is passed ByVal, so the
                ' caller's value is unchanged and only the returned copy carries the swap.
                Mid(Variável, Troca_Virg_Ponto, 1) = ","

            End If

            Return Variável

        Else


            'Utilizando ponto

            Dim Troca_Virg_Ponto As Byte
            Troca_Virg_Ponto = InStr(Variável, ",")

            If Troca_Virg_Ponto > 0 Then

                Mid(Variável, Troca_Virg_Ponto, 1) = "."

            End If

            Return Variável

        End If


    End Function


    Public Function Prof_critica_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim q As Single
        Dim V As Single
        Dim yc As Single


        q = Var_Escadas1
        V = Var_Escadas2


        ' The cube root uses g = 9.81. For example, q = 2 and V = 1 give (4 / 9.81)^(1/3) ≈ 0.741.
        yc = (q ^ 2 / (V ^ 2 * 9.81)) ^ (1 / 3)


        Return yc

    End Function

    Public Function Lim_superior_Escadas(ByVal Var_Escadas1) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim alfa As Double
        Dim limite_superior As Single

        alfa = Var_Escadas1
        ' Math.Tan takes radians, so Var_Escadas1 is read in radians here.
        limite_superior = 7 / 6 * Math.Tan(alfa) ^ (1 / 6)


        Return limite_superior

    End Function

    Public Function Curva_limite_Escadas(ByVal Var_Escadas1) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim alfa As Double
        Dim curva_limite As Single

        alfa = Var_Escadas1
        curva_limite = 13 * Math.Tan(alfa) ^ 2 - 2.73 * Math.Tan(alfa) + 0.373


        Return curva_limite

    End Function

    Public Function Altura_relativa_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim alfa As Double
        Dim d_y As Single
        Dim altura_relativa As Single


        alfa = Var_Escadas1
        d_y = Var_Escadas2

        altura_relativa = (-0.0000121 * alfa ^ 3 + 0.0016 * alfa ^ 2 - 0.0713 * alfa + 1.3) ^ (-1) * (5.7 + 6.7 * Math.Exp(-6.5 * d_y))


        Return altura_relativa

    End Function

    Public Function coef_atrito_Escadas(ByVal Var_Escadas1 As Object, ByVal Var_Escadas2 As String, ByRef Var_Escadas3 As Object) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim alfa As Double
        Dim Tipo As String
        Dim d_y As Single
        Dim Cf_max As Single
        Dim beta As Single
        Dim coef_atrito As Single


        alfa = Var_Escadas1
        Tipo = Var_Escadas2
        d_y = Var_Escadas3

        ' The two cases cover every alfa. A Tipo other than "Coef_max" or "Coef_max_A" leaves the
        ' result at 0. Var_Escadas3 is read but never written.
        Select Case alfa

            Case Is <= 19 'as alíneas estão no reverso da tela

                Select Case Tipo

                    Case "Coef_max" 'caso b
                        Cf_max = -0.00042 * alfa ^ 2 + 0.016 * alfa + 0.032
                        coef_atrito = Cf_max

                    Case "Coef_max_A" 'caso a
                        Cf_max = -0.00042 * alfa ^ 2 + 0.016 * alfa + 0.032
                        beta = -0.0017 * alfa ^ 2 + 0.064 * alfa - 0.15
                        ' The correction peaks at d_y = 0.5, where the result equals Cf_max.
                        coef_atrito = Cf_max - beta * (0.5 - d_y) ^ 2


                End Select

            Case Is > 19

                Select Case Tipo

                    Case "Coef_max"
                        Cf_max = 0.0000232 * alfa ^ 2 - 0.00275 * alfa + 0.231
                        coef_atrito = Cf_max

                    Case "Coef_max_A"
                        Cf_max = 0.0000232 * alfa ^ 2 - 0.00275 * alfa + 0.231
                        beta = 0.452
                        coef_atrito = Cf_max - beta * (0.5 - d_y) ^ 2


                End Select


        End Select


        Return coef_atrito

    End Function

    Public Function Prof_representativa_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2, ByRef Var_Escadas3) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim q As Single
        Dim n As Single
        Dim alfa As Double
        Dim yr As Single


        q = Var_Escadas1
        n = Var_Escadas2
        alfa = Var_Escadas3

        ' Math.Sin takes radians. yr grows linearly with q.
        yr = q * (n / (8 * Math.Sin(alfa))) ^ (1 / 3)


        Return yr

    End Function

    Public Function Conc_media_ar_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim alfa As Double
        Dim yr As Single
        Dim A As Single
        Dim conc_media_ar As Single


        alfa = Var_Escadas1
        yr = Var_Escadas2



        ' At exactly 19 the second branch applies. If alfa is outside 5.7 to 55, the function
        ' returns 0. At 19, A = -0.0722 + 0.4066 - 0.0357 ≈ 0.299, which almost matches the 0.3 of
        ' the first branch.
        If alfa >= 5.7 And alfa < 19 Then


            'Aplicando-se Equação 51 do Manual de Engenharia n. 35 ASCE (talvez corrigindo)

            A = 0.3

            conc_media_ar = A - 0.3 * Math.Exp(-5 * yr ^ 2 - 4 * yr)

        ElseIf alfa >= 19 And alfa <= 55 Then 'alinea em parentesis do reverso da tela
            'Obs: conforme devolução em 15/05/2012, pode ser adotada Eq. 16 do Paper encaminhado e não Eq. 51 da ACSE.


            'Aplicando-se a Equação 16 do Paper (supondo-se válida)

            A = -0.0002 * alfa ^ 2 + 0.0214 * alfa - 0.0357

            conc_media_ar = A - 0.3 * Math.Exp(-5 * yr ^ 2 - 4 * yr)

        Else

        End If


        Return conc_media_ar

    End Function

    Public Function Prof_escoamento_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim yr As Single
        Dim conc_media_ar As Single
        Dim d_90 As Single

        yr = Var_Escadas1
        conc_media_ar = Var_Escadas2

        ' The air fraction must stay below 1. For example, yr = 0.2 with a concentration of 0.5
        ' gives 0.4, and a concentration of 1 divides by zero.
        d_90 = yr / (1 - conc_media_ar)

        Return d_90

    End Function

    Public Function Altura_muro_Escadas(ByRef Var_Escadas1) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim d_90 As Single
        Dim Altura_muro As Single

        d_90 = Var_Escadas1

        ' The wall is 40% higher than d_90. For example, 0.5 gives 0.7.
        Altura_muro = 1.4 * d_90

        Return Altura_muro

    End Function

    Public Function Energ_residual_Escadas(
ByVal Var_Escadas1 As Object,
ByVal Var_Escadas2 As Object,
ByVal Var_Escadas3 As Object,
ByVal Var_Escadas4 As Object,
ByVal Var_Escadas5 As Object,
ByVal Var_Escadas6 As Object,
ByVal Var_Escadas7 As String,
ByVal Var_Escadas8 As String) As Single
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Funções em Visual Basic.

        Dim V_inicial As Single
        Dim y_inicial As Single
        Dim alfa As Double
        Dim fio As Double
        Dim Tipo As String 'Parâmetro Y para escolha de equação para energia residual
        Dim Caso_de_estudo As String
        Dim Q_res As Single
        Dim Q_total As Single
        Dim exp_alfa As Double

        Dim y_90 As Single
        Dim energia_residual As Single

        V_inicial = Var_Escadas1
        y_inicial = Var_Escadas2
        alfa = Var_Escadas3
        fio = Var_Escadas4
        Q_res = Var_Escadas5
        Q_total = Var_Escadas6
        Tipo = Var_Escadas7
        Caso_de_estudo = Var_Escadas8


        ' If Caso_de_estudo or Tipo has no match, no Return is reached and the result is 0.
        If Caso_de_estudo = "Aproxi_uniforme" Then

            Select Case Tipo
                Case "Tipo A"
                    energia_residual = y_inicial * (V_inicial / y_inicial * Math.Cos(fio) + 0.5 * (y_inicial / V_inicial) ^ 2)

                    Return energia_residual

                Case "Tipo B"
                    energia_residual = y_inicial * (V_inicial / y_inicial + 0.5 * (y_inicial / V_inicial) ^ 2)

                    Return energia_residual

            End Select


        ElseIf Caso_de_estudo = "Nao_uniforme" Then

            Select Case Tipo

                Case "Tipo A"

                    y_90 = V_inicial / y_inicial * Math.Cos(fio) + 0.5 * (y_inicial / V_inicial) ^ 2

                    Dim Q_max As Single
                    Q_max = y_inicial * Q_res
                    ' The exponent falls as alfa rises. For example, alfa = 50 gives 4 - 2 = 2.
                    exp_alfa = (-alfa / 25) + 4
                    ' Q_max is y_inicial * Q_res, so Q_res = 0 makes Q_total / Q_max divide by
                    ' zero.
                    energia_residual = y_inicial * (1.5 + (y_90 - 1.5) * (1 - (1 - Q_total / Q_max) ^ exp_alfa))

                    Return energia_residual


                Case "Tipo B"

                    y_90 = V_inicial / y_inicial + 0.5 * (y_inicial / V_inicial) ^ 2

                    Dim Q_max As Single
                    Q_max = y_inicial * Q_res
                    exp_alfa = (-alfa / 25) + 4
                    energia_residual = y_inicial * (1.5 + (y_90 - 1.5) * (1 - (1 - Q_total / Q_max) ^ exp_alfa))

                    Return energia_residual

            End Select

        End If

    End Function

    ''' <summary>
    ''' out must accept indexes 1 to 3, and index 0 of vsolutions is never used. rootResp receives
    ''' the root nearest to root, or -1 if every real root is negative.
    ''' </summary>
    Sub resolve_equacao(ByVal C1 As Double, ByVal C2 As Double, ByVal C3 As Double, ByVal C4 As Double, ByRef out() As String, ByVal root As Double, ByRef rootResp As Double)
        'Planilha VBA: CENTROBACIASHIDROGRAFICASCSU, Macro: Módulo 9

        'Resolução de Equações
        'Função para retorno do número real que é a solução das equações do terceiro grau da forma:
        ' a*X^3 + b*X^2 + c*X + d = 0
        'Exibe todas s soluções da equação. Soluções Reais (1/3 soluções distintas ou não)
        'Referência Bibliográfica: CUNHA (1998).

        Dim a As Object, b As Object, c As Object, p As Object, q As Object, _
        Ch As Object, pi As Double, r As Object, raio As Object, teta As Object, _
        Z1Real As Object, Z2Real As Object, Z3Real As Double, _
        raiz1_Real As Object, raiz2_Real As Object, raiz3_Real As String
        Dim R_soma As Object, R_cubica As Object, tetha1 As Object, tetha1_cubica As Object
        Dim s As Object, raizComplexa As Object, modulo_raizComplexa As Object, a_raizReal As Object
        Dim mRaizReal As Double, soma_raiz As Object, dif_raiz As Double

        Dim e As Object, g As Object, d As Object, i As Object


        Dim vsolutions(3) As Double

        e = C1
        g = C2
        d = C3
        i = C4

        'Se a=0, então a equação não é do terceiro grau.
        If e = 0 Then MsgBox("Se a=0, a equação não é do terceiro grau.") : Exit Sub
        ' Both early exits leave rootResp and out unchanged.
        If i = 0 Then MsgBox("Se d=0, a equação do terceiro grau tem uma raiz nula e a equação pode ser fatorada na forma x.(ax^2+bx+c)=0.") : Exit Sub

        'Etapa 1: Redução da equação
        'Multiplicando a equação por 1/a:
        a = e : b = g : c = d : d = i
        ' d is reused for the normalised constant term. From here on, a still holds the original
        ' leading coefficient.
        b = b / e
        c = c / e
        d = d / e

        'Etapa 2: Seja: p = c - (b^2)/3 e q = d - b.c/3 + 2.b^3/27
        p = c - (b * b) / 3
        ' These are the coefficients of the depressed cubic in t, where x = t - b/3. The final
        ' roots add back -b/3.
        q = d - b * c / 3 + 2 * b * b * b / 27

        'Etapa 3:
        'Sendo Ch = q^2/4 + p^3/27
        Ch = q * q / 4 + p * p * p / 27
        pi = 3.14159265359
        ' When Ch < 0, the three real roots are distinct. In that case raio equals sqrt(-p^3/27).
        If Ch < 0 Then
            'Se Ch<0, as três raízes são reais (forma trigonométrica)
            r = Math.Sqrt(-Ch)
            raio = Math.Sqrt(q * q / 4 + r * r)
            teta = Acos(-q / 2 / raio)
            Z1Real = 2 * Pow(raio, 1 / 3) * Math.Cos(teta / 3) - b / 3
            Z2Real = 2 * Pow(raio, 1 / 3) * Math.Cos((teta + 2 * pi) / 3) - b / 3
            Z3Real = 2 * Pow(raio, 1 / 3) * Math.Cos((teta + 4 * pi) / 3) - b / 3
            ' The value is first snapped to a multiple of 1/70000000 and then rounded to 5
            ' decimals.
            raiz1_Real = Math.Round((Math.Round((Z1Real * 70000000)) / 70000000), 5)
            raiz2_Real = Math.Round((Math.Round((Z2Real * 70000000)) / 70000000), 5)
            ' raiz3_Real is a String, so this value passes through text before it is stored back
            ' as a Double.
            raiz3_Real = Math.Round((Math.Round((Z3Real * 70000000)) / 70000000), 5)
            vsolutions(1) = raiz1_Real
            vsolutions(2) = raiz2_Real
            vsolutions(3) = raiz3_Real

            rootResp = FindCloserRoot(vsolutions, root)
        Else
            'Se Ch>=0, pode-se escrever:
            'R=-q/2+sqrt(Ch); tetha1=-q/2-sqrt(Ch)
            'A raiz real é s = R^(1/3) + tetha1^(1/3) - b/3, com a raiz cúbica de um número negativo tomada como negativa
            'As outras duas raízes são as da equação do segundo grau restante, que podem ser complexas

            R_soma = -q / 2 + Math.Sqrt(Ch)
            If R_soma < 0 Then
                ' Pow gives NaN for a negative base with exponent 1/3, so the real cube root is
                ' taken with the sign put back by hand. For example, -8 gives -2.
                R_cubica = -Pow(-R_soma, 1 / 3)
            Else
                R_cubica = Pow(R_soma, 1 / 3)
            End If
            tetha1 = -q / 2 - Math.Sqrt(Ch)
            If tetha1 < 0 Then
                tetha1_cubica = -Pow(-tetha1, 1 / 3)
            Else
                tetha1_cubica = Pow(tetha1, 1 / 3)
            End If
            s = R_cubica + tetha1_cubica - b / 3
            s = Math.Round(s * 100000000) / 100000000

            ' Dividing the cubic by (x - s) leaves x^2 + (b+s)x - d/s. This is its discriminant,
            ' and s cannot be zero because d = 0 was rejected earlier.
            raizComplexa = (b + s) * (b + s) + 4 * d / s

            mRaizReal = -(b + s) / 2
            mRaizReal = Math.Round(mRaizReal * 100000000) / 100000000

            modulo_raizComplexa = Math.Abs(raizComplexa)
            a_raizReal = Math.Sqrt(modulo_raizComplexa) / 2

            a_raizReal = Math.Round(a_raizReal * 100000000) / 100000000


            If raizComplexa < 0 Then
                raiz1_Real = Math.Round(s, 5)
                raiz2_Real = Math.Round(mRaizReal, 5) & " + " & Math.Round(a_raizReal, 5) & "*i "
                raiz3_Real = Math.Round(mRaizReal, 5) & " - " & Math.Round(a_raizReal, 5) & "*i "

                vsolutions(1) = raiz1_Real
                ' The complex pair is marked -1 so that FindCloserRoot looks only at s.
                vsolutions(2) = -1
                vsolutions(3) = -1

                rootResp = FindCloserRoot(vsolutions, root)
            Else

                soma_raiz = mRaizReal + a_raizReal
                dif_raiz = mRaizReal - a_raizReal

                raiz1_Real = Math.Round(s, 5)
                raiz2_Real = Math.Round(soma_raiz, 5)
                raiz3_Real = Math.Round(dif_raiz, 5)

                vsolutions(1) = raiz1_Real
                vsolutions(2) = raiz2_Real
                vsolutions(3) = raiz3_Real

                rootResp = FindCloserRoot(vsolutions, root)
            End If
        End If

        'Visualizações
        out(1) = raiz1_Real
        out(2) = raiz2_Real
        out(3) = raiz3_Real

    End Sub

    Function Pow(ByRef A, ByRef B)
        'Função para retornar o valor de uma potencia do tipo A ^ B
        Pow = A ^ B
    End Function

    Function Acos(ByRef X)
        'Função para retornar o valor de Acos(x).
        'Equivale a função Acos() do Excel, dando o arcocosseno de um número real.
        Dim pi As Double
        pi = 3.14159265359
        ' The endpoints are returned directly because the formula below divides by sqrt(1 - X^2),
        ' which is zero there.
        If X = -1 Then Return pi
        If X = 1 Then Return 0
        On Error GoTo 10
        Acos = pi / 2 - Math.Atan(X / (Math.Sqrt(1 - (X * X))))
        Exit Function
10:     MsgBox("Erro em Acos")
        Acos = 0
    End Function

    Function FindCloserRoot(ByRef vet() As Double, ByRef root As Double)

        Dim dif() As Double, min As Double, poligono_orienta_index As Short, i As Short
        ReDim dif(3)

        ' Negative entries stand for roots that must not be chosen, including the -1 placeholders
        ' used for a complex pair.
        If (vet(1) < 0) And (vet(2) < 0) And (vet(3) < 0) Then
            Return -1
        End If

        If vet(1) < 0 Then
            ' The distance 1e20 is above the starting minimum of 1e15, and the minimum only
            ' decreases, so a negative root is never picked.
            dif(1) = 1.0E+20
        Else
            dif(1) = Math.Abs(vet(1) - root)
        End If

        If vet(2) < 0 Then
            dif(2) = 1.0E+20
        Else
            dif(2) = Math.Abs(vet(2) - root)
        End If

        If vet(3) < 0 Then
            dif(3) = 1.0E+20
        Else
            dif(3) = Math.Abs(vet(3) - root)
        End If
        min = 1000000000000000
        poligono_orienta_index = -1

        For i = 1 To 3
            ' Because this is <=, ties go to the later index. A root of exactly zero counts as
            ' valid.
            If dif(i) <= min Then
                min = dif(i)
                poligono_orienta_index = i
            End If
        Next i

        If i = -1 Then
            Return -1

        End If

        Return vet(poligono_orienta_index)

    End Function

End Module
