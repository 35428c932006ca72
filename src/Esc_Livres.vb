''' <summary>
''' Solves open-channel flow problems: finding a depth as a polynomial root, plus cross-section
''' geometry, Manning's equation, Froude number and specific energy. Polynomials are Single arrays
''' whose index is the power of the term, from 0 up to Num inclusive. An_Calculo, Bn_Calculo and
''' Grau_Calculo feed LimSuperior, whose result (and its reciprocal from LimInferior) bounds the
''' range that Calculo_Profundidade scans for sign changes. Calculo_Profundidade then hands the
''' bracketing pairs to Newton_Raphson. The geometry functions pick their formula by a shape string,
''' and a string matching no Case leaves the result at 0.
''' </summary>
Module Esc_Livres

    ''' <summary>
    ''' Left converts 2.5 to text in the current culture, so the second character shows the decimal
    ''' separator. With "2," the first "." in Variável becomes ","; otherwise the first "," becomes
    ''' ".". Only one occurrence is swapped, so "3.75" under a comma culture returns "3,75".
    ''' </summary>
    Public Function Configuração_PV(ByVal Variável)
        Dim PV As Object, ULPV As Object, Ponto As Byte
        PV = 2.5
        ULPV = Left(PV, 2)
        If "," = Right(ULPV, 1) Then
            Ponto = InStr(Variável, ".")
            If Ponto > 0 Then Mid(Variável, Ponto, 1) = ","
            Configuração_PV = Variável
            Exit Function
        Else
            Ponto = InStr(Variável, ",")
            If Ponto > 0 Then Mid(Variável, Ponto, 1) = "."
            Configuração_PV = Variável
            Exit Function
        End If
    End Function

    Public Form As String

    'Método de Bisseção para determinação da profundidade

    Public Function Verificação_An(ByRef Coeficiente() As Single, ByRef Valor As Single, ByRef Num As Short) As Single

        Dim An As Single
        ' An is the coefficient of the highest nonzero power. Because Valor is ByRef, negating it
        ' for a negative An also changes the caller's variable, not just the return value.
        An = An_Calculo(Coeficiente, Num)
        If An < 0 Then Valor = -Valor
        Verificação_An = Valor
    End Function

    ''' <summary>
    ''' Collects the negative entries of Max(0..Num) into RMP(1..), takes their absolute values and
    ''' returns the largest. For {3, -2, 5, -7} the result is 7. With no negative entry it returns
    ''' the untouched RMP(1), which is 0.
    ''' </summary>
    Public Function Bn_Calculo(ByRef Max() As Single, ByRef Num As Short) As Single

        Dim I As Object, q As Short, RMP(11) As Single
        q = 1
        For I = 0 To Num Step 1
            If Max(I) < 0 Then
                RMP(q) = Max(I)
                q = q + 1
            End If
        Next I
        For I = 1 To q - 1 Step 1
            RMP(I) = Math.Abs(RMP(I))
        Next
        Bn_Calculo = RMP(1)
        For I = 2 To q - 1 Step 1
            If RMP(I) > Bn_Calculo Then
                Bn_Calculo = RMP(I)
            End If
        Next
    End Function

    ''' <summary>
    ''' Scans from the highest power down and returns the first nonzero coefficient; an all-zero
    ''' array returns 0.
    ''' </summary>
    Public Function An_Calculo(ByRef Coeficiente() As Single, ByRef Num As Short) As Single
        'Determinação de An
        Dim I As Object
        For I = Num To 0 Step -1
            If Coeficiente(I) <> 0 Then
                An_Calculo = Coeficiente(I)
                Exit For
            End If
        Next I
    End Function

    ''' <summary>
    ''' Returns the index of the highest nonzero coefficient minus the index of the highest negative
    ''' one. For {-4, 0, 0, 1} (x^3 - 4) that is 3 - 0 = 3.
    ''' </summary>
    Public Function Grau_Calculo(ByRef Coeficiente() As Single, ByRef Num As Short) As Short
        Dim Aux1 As Object = Nothing, Aux2 As Object = Nothing, I As Object

        'Determinação do Grau
        'Variável Grau contém 1 Grau a mais.Verifica se este é o primeiro elemento não nulo e positivo
        For I = Num To 0 Step -1
            If Coeficiente(I) <> 0 Then
                Aux2 = I
                Exit For
            End If
        Next I
        'Determinação do Grau Aprimorado

        'Procura pelo coeficiente Negativo
        For I = Num To 0 Step -1
            If Coeficiente(I) < 0 Then
                Aux1 = I
                Exit For
            End If
        Next I

        Grau_Calculo = Aux2 - Aux1
    End Function

    ''' <summary>
    ''' Lagrange bound on positive roots, using the largest negative magnitude Bn, the leading
    ''' coefficient An and the index gap from Grau_Calculo. For x^3 - 8: 1 + (8/1)^(1/3) = 3.
    ''' </summary>
    Public Function LimSuperior(ByRef Bn As Single, ByRef An As Single, ByRef Grau As Short) As Single
        'Determinação do Limite Superior da Profundidade
        LimSuperior = 1 + (Bn / An) ^ (1 / Grau)
    End Function

    ''' <summary>
    ''' Reciprocal of the bound passed in, so 3 gives 0.333.
    ''' </summary>
    Public Function LimInferior(ByRef LimS1 As Single) As Single
        'Determinação do Limite Inferior da Profundidade
        LimInferior = 1 / LimS1
    End Function


    'Determinação dos Intervalos controláveis para o plot do gráfico
    'NÚMERO MÁXIMO DE INTERVALOS e considerava desta forma 22 intervalos
    'ESTA FUNÇÃO FOI ALTERADA PARA INTERVALO DE 100, PARA EVITAR OS LOOP´S INFINITOS
    Public Function Calculo_Profundidade(ByRef CoefS() As Single, ByRef LimS As Single, ByRef LimI As Single, ByRef Num As Short) As Single
        Dim Intervalo As Single, U As Short, I As Short, A As Single, B As Single, q As Short
        Dim T1 As Double, T2 As Double
        Dim Max As Short
        Dim TMP(22) As Single
        ' Bracketing pairs are stored from index 1 as (lower, upper), two slots each, so TMP has
        ' room for eleven pairs.
        q = 1
        Intervalo = LimS - LimI

        ' The range is cut into 100 steps when it is 100 wide or less, otherwise into 1000.
        ' Example: LimS 3 and LimI 0.333 give a step of 0.02667.
        If Intervalo <= 100 Then
            Intervalo = (LimS - LimI) / 100
            Max = 100
        ElseIf Intervalo > 100 Then
            Intervalo = (LimS - LimI) / 1000
            Max = 1000
        End If
        For I = 0 To Max
            A = LimS - (I * Intervalo)
            B = LimS - ((I + 1) * Intervalo)

            ' The scan stops once the lower end would be negative, so only nonnegative depths are
            ' examined.
            If B < 0 Then
                Exit For
            End If

            T1 = 0

            For U = 0 To Num Step 1
                T1 = T1 + (CoefS(U) * B ^ U)
            Next U

            T2 = 0
            For U = 0 To Num Step 1
                T2 = T2 + (CoefS(U) * A ^ U)
            Next U
            ' x / |x| reduces each value to +1 or -1. A value of exactly zero gives NaN, so a zero
            ' is recorded only when it lies on the lower end B of the step.
            If T1 = 0 Or (T1 / Math.Abs(T1)) * (T2 / Math.Abs(T2)) < 0 Then
                TMP(q) = B
                TMP(q + 1) = A
                q = q + 2
            End If
        Next I
        ' With p pairs stored, q is now 2p - 1, the last even offset Newton_Raphson steps through.
        ' With no pair it is -1, Newton's loop is skipped and 0 is returned.
        q = q - 2
        Calculo_Profundidade = Newton_Raphson(CoefS, TMP, q, Num)
    End Function

    ''' <summary>
    ''' Refines each (lower, upper) pair at Intervalo(I+1) and Intervalo(I+2) by halving. It stops
    ''' when the remaining half-width is 0.001 or less, and the result is the value for the first
    ''' pair.
    ''' </summary>
    Public Function Bisseção(ByRef CoefS() As Single, ByRef Intervalo() As Single, ByRef J As Short, ByRef Num As Short) As Single
        Dim TmpI As Single, TmpS As Single, TmpX As Single, I As Short, K As Short, Limite As Short
        Dim TMP(11) As Single
        K = 0
        Limite = 5000
        For I = 0 To J Step 2
            TmpI = Intervalo(I + 1)
            TmpS = Intervalo(I + 2)
            TmpX = (TmpI + TmpS) / 2
            ' Seeding TMP(I) one above the midpoint forces the While loop to run; the loop ends
            ' only when TMP(I) is set to the current midpoint.
            TMP(I) = TmpX + 1
            While TMP(I) <> TmpX
                TmpX = (TmpI + TmpS) / 2

                'Calcula a função para o novo TmpX
                Dim X1 As Double
                Dim k2 As Object
                X1 = 0
                For k2 = 0 To Num Step 1
                    X1 = X1 + (CoefS(k2) * TmpX ^ k2)
                Next k2
                'Calcula a função para o TmpIMenor
                Dim X2 As Double
                X2 = 0
                For k2 = 0 To Num Step 1
                    X2 = X2 + (CoefS(k2) * TmpI ^ k2)
                Next k2

                Dim Erro As Single
                Erro = 0.001
                ' Compares the sign of the polynomial at the midpoint with its sign at the lower
                ' end. Different signs keep the lower half; otherwise the upper half is kept. A
                ' zero value yields NaN, the test is False and the upper half is taken.
                If ((X1 / Math.Abs(X1)) * (X2 / Math.Abs(X2))) < 0 Then
                    If TmpX - TmpI <= Erro Then
                        TMP(I) = TmpX
                    Else
                        TmpS = TmpX
                    End If
                Else
                    If TmpS - TmpX <= Erro Then
                        TMP(I) = TmpX
                    Else
                        TmpI = TmpX
                    End If
                End If
                ' K is not reset between pairs, so the 5000-iteration cap covers all pairs
                ' together. Once it is passed, each remaining pair ends at 0.
                K = K + 1
                If K > Limite Then
                    TmpX = 0
                    TMP(I) = TmpX
                End If
            End While

        Next I
        'Como o programa sempre busca as maiores raizes positivas, então sempre o primeiro lugar da matriz ve interesse.
        Bisseção = TMP(0)
    End Function


    ''' <summary>
    ''' Newton iteration from one end of each bracket. F is the polynomial and Fdl its derivative,
    ''' the sum of k*a_k*x^(k-1). For x^2 - 4 starting at 3: F = 5, Fdl = 6, giving next x = 2.1667.
    ''' </summary>
    Public Function Newton_Raphson(ByRef CoefS() As Single, ByRef Intervalo() As Single, ByRef J As Short, ByRef Num As Short) As Single
        Dim k1 As Object
        Dim X As Short, I As Short, Tmp1(11) As Single, TMP(11) As Single, K As Short, Limite As Short
        K = 0
        Limite = 5000
        For X = 0 To J Step 2
            Dim F As Double, Fdl As Double
            F = 0
            For k1 = 0 To Num Step 1
                F = F + CoefS(k1) * Intervalo(X + 1) ^ k1
            Next

            ' Starts at the lower end when the polynomial is positive there, otherwise at the
            ' upper end.
            If F > 0 Then
                TMP(X) = Intervalo(X + 1)
            Else
                TMP(X) = Intervalo(X + 2)
            End If

            Tmp1(X) = TMP(X) + 1
            ' Tmp1(X) starts one above TMP(X), so the loop runs until convergence copies the
            ' iterate into Tmp1(X). The pass count K is shared by all pairs, as in Bisseção.
            While Tmp1(X) <> TMP(X) And K <= Limite

                F = 0
                For k1 = 0 To Num Step 1
                    F = F + CoefS(k1) * TMP(X) ^ k1
                Next

                'Cálculo da derivada em Xi
                Fdl = 0
                For k1 = 1 To Num Step 1
                    Fdl = Fdl + k1 * CoefS(k1) * TMP(X) ^ (k1 - 1)
                Next
                'Determinação do Xi+1
                TMP(X) = TMP(X) - (F / Fdl)
                ' Converged once the Newton step falls below 1e-6. The iterate is copied so the
                ' loop condition becomes False.
                If Math.Abs(F / Fdl) < 0.000001F Then
                    Tmp1(X) = TMP(X)
                End If

                ' After 5000 passes the current iterate is accepted as the answer, whether or not
                ' it has converged.
                K = K + 1
                If K > Limite Then
                    Tmp1(X) = TMP(X)
                End If
            End While
        Next
        Newton_Raphson = Tmp1(0)
    End Function

    ''' <summary>
    ''' Returns the smallest of Min(0..Num), with Num counted inclusively.
    ''' </summary>
    Public Function Minimo(ByRef Min() As Single, ByRef Num As Short) As Single
        Dim I As Object
        Minimo = Min(0)
        For I = 0 To Num Step 1
            If Min(I) < Minimo Then Minimo = Min(I)
        Next I
    End Function

    ''' <summary>
    ''' Flow area for depth a. Rectangular is b*a; trapezoidal is (b + z*a)*a with side slope z from
    ''' Variável3; triangular takes depth first and slope second and gives z*a². Circular takes an
    ''' angle in degrees and a diameter, giving z²(θ - sinθ)/8.
    ''' </summary>
    Public Function Área(ByVal Variável1 As Object, ByVal variável2 As Object, ByRef Variável3 As Single, ByRef Variável4 As String) As Single
        Dim AREA As Single, b As Single, Theta As Double, a As Single, h As Single
        Dim X As Single
        Select Case Variável4
            Case Is = "Retangular"
                b = Variável1
                a = variável2
                X = b * a
                AREA = X
            Case Is = "Trapezoidal"
                b = Variável1
                a = variável2
                Dim z As Single
                z = Variável3
                X = (b + z * a) * a
                AREA = X
            Case Is = "Triangular"
                a = Variável1
                Dim z As Single
                z = variável2
                X = z * a ^ 2
                AREA = X
            Case Is = "Circular"
                Dim D As Double, z As Single
                D = Variável1
                z = variável2
                ' Degrees go to radians here. An angle of 180 with z = 2 gives 4*π/8 = 1.571, half
                ' the circle.
                Theta = D * 3.141592654 / 180
                X = (z ^ 2) * (Theta - Math.Sin(Theta)) / 8
                AREA = X
        End Select
        Área = AREA
    End Function

    ''' <summary>
    ''' Wetted perimeter, with the same argument order per shape as Área. For example, a rectangle
    ''' with b = 2 and a = 1 gives 4.
    ''' </summary>
    Public Function Perímetro_Molhado(ByVal Variável1 As Object, ByVal variável2 As Object, ByRef Variável3 As Single, ByRef Variável4 As String) As Single
        Dim PM As Single, b As Single, Theta As Double, a As Single, h As Single
        Dim X As Single
        Select Case Variável4
            Case Is = "Retangular"
                b = Variável1
                a = variável2
                X = b + 2 * a
                PM = X
            Case Is = "Trapezoidal"
                b = Variável1
                a = variável2
                Dim z As Single
                z = Variável3
                X = b + 2 * a * (1 + z ^ 2) ^ 0.5
                PM = X
            Case Is = "Triangular"
                a = Variável1
                Dim z As Single
                z = variável2
                X = 2 * a * (1 + z ^ 2) ^ 0.5
                PM = X
            Case Is = "Circular"
                Dim D As Double, z As Single
                D = Variável1
                z = variável2
                ' Arc length θ*z/2, so 180° with z = 2 gives π.
                Theta = D * 3.141592654 / 180
                X = 0.5 * Theta * z
                PM = X
        End Select
        Perímetro_Molhado = PM
    End Function

    ''' <summary>
    ''' Top width of the water surface. A trapezoid gives b + 2za, a triangle 2za, and a circle
    ''' z*sin(θ/2), so 180° with z = 2 gives 2.
    ''' </summary>
    Public Function Largura_Superficial(ByVal Variável1 As Object, ByVal variável2 As Object, ByRef Variável3 As Single, ByRef Variável4 As String) As Single
        Dim LS As Single, b As Object, Theta As Double, a As Single, h As Single
        Dim X As Single
        ' Profundidade_Hidráulica divides by the value returned here.
        Select Case Variável4
            Case Is = "Retangular"
                b = Variável1
                LS = b
            Case Is = "Trapezoidal"
                b = Variável1
                a = variável2
                Dim z As Single
                z = Variável3
                X = b + 2 * z * a
                LS = X
            Case Is = "Triangular"
                a = Variável1
                Dim z As Single
                z = variável2
                X = 2 * z * a
                LS = X
            Case Is = "Circular"
                Dim D As Double, z As Single
                D = Variável1
                z = variável2
                Theta = D * 3.141592654 / 180
                X = z * Math.Sin(Theta / 2)
                LS = X
        End Select
        Largura_Superficial = LS
    End Function

    ''' <summary>
    ''' Area over top width. A rectangle 2 wide and 1 deep gives 2/2 = 1.
    ''' </summary>
    Public Function Profundidade_Hidráulica(ByRef Área As Single, ByRef Largura_Superficial As Single) As Single
        Dim X As Single, Y As Single
        X = Área
        Y = Largura_Superficial
        Profundidade_Hidráulica = X / Y
    End Function

    ''' <summary>
    ''' Area over wetted perimeter. The same rectangle gives 2/4 = 0.5.
    ''' </summary>
    Public Function Raio_Hidráulico(ByVal Área As Object, ByRef Perímetro As Single) As Single
        Dim X As Single, Y As Single
        X = Área
        Y = Perímetro
        Raio_Hidráulico = X / Y
    End Function

    ''' <summary>
    ''' Variável5 picks which quantity Manning's equation is solved for, and the meaning and order
    ''' of the four numbers change with it. In VB, 2 / 3 is floating division, so the exponent is
    ''' 0.667.
    ''' </summary>
    Public Function Manning(ByRef Variável1 As Single, ByRef variável2 As Single, ByRef Variável3 As Single, ByRef Variável4 As Single, ByRef Variável5 As String) As Single
        Dim Q As Single, n As Single, A As Single, RH As Single, S As Single
        'MANNING : Q = (1/n) * A RH^(2/3) S ^ 0.5
        Select Case Variável5
            Case Is = "Vazão"
                n = Variável1
                A = variável2
                RH = Variável3
                S = Variável4
                ' Example: n 0.013, A 2, RH 0.5 and S 0.001 give 76.92 * 2 * 0.63 * 0.0316, about
                ' 3.07.
                Q = (1 / n) * A * RH ^ (2 / 3) * S ^ (0.5)
                Manning = Q
            Case Is = "Coef_Manning"
                Q = Variável1
                A = variável2
                RH = Variável3
                S = Variável4
                n = (1 / Q) * A * RH ^ (2 / 3) * S ^ (0.5)
                Manning = n
            Case Is = "Declividade"
                Q = Variável1
                n = variável2
                A = Variável3
                RH = Variável4
                ' Manning's equation solved for slope, by squaring Q*n/(A*RH^(2/3)).
                S = (Q * n / (A * RH ^ (2 / 3))) ^ 2
                Manning = S
        End Select
    End Function

    ''' <summary>
    ''' Divides velocity by the wave celerity sqrt(g*H) with g = 9.81. V = 1.5 and H = 1 give 0.479,
    ''' which is below 1 and so subcritical.
    ''' </summary>
    Public Function Froude(ByRef Velocidade As Single, ByRef ProfH As Single) As Single
        Dim V As Single, Lg As Double, H As Single
        V = Velocidade
        H = ProfH
        'FROUDE = Froude = V / (g * H) ^ 0.5
        Froude = V / (9.81 * H) ^ (0.5)
    End Function

    ''' <summary>
    ''' Mean velocity; a zero area divides by zero.
    ''' </summary>
    Public Function Velocidade(ByRef Vazão As Single, ByRef Área As Single) As Single
        'V = Q/A
        Dim Q As Single, A As Single
        Q = Vazão
        A = Área
        Velocidade = Q / A
    End Function

    ''' <summary>
    ''' Only "Vazão" is handled, taking Yc from Variável1 and B from variável2. Any other Incógnita
    ''' returns 0.
    ''' </summary>
    Public Function Crítico(ByVal Variável1 As Object, ByRef variável2 As Single, ByRef Incógnita As String) As Single
        Dim Q As Single, B As Single, Yc As Single
        Select Case Incógnita
            Case Is = "Vazão"
                Yc = Variável1
                B = variável2
                Q = ((9.81 * Yc ^ 3) / B) ^ (0.5)
                Crítico = Q
        End Select
    End Function


    ''' <summary>
    ''' Depth plus velocity head. Y = 1 and V = 2 give 1 + 4/19.62 = 1.204.
    ''' </summary>
    Public Function Energia_Específica(ByVal Profundidade As Object, ByRef Velocidade As Single) As Single
        Dim Em As Single, Y As Single, Vm As Single, AlfaE As Single
        Const G As Double = 9.81
        Y = Profundidade
        Vm = Velocidade
        Energia_Específica = Y + ((Vm) ^ 2) / (2 * G)
    End Function

    Public Function Média(ByRef Variável1 As Single, ByRef variável2 As Single) As Single
        Média = (Variável1 + variável2) / 2
    End Function
End Module
