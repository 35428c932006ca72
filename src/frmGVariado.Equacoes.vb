' Solves for the unknown water depth at a second channel section by Newton's method on an energy
' balance with a known first section, then charts and tabulates the resulting profile.
' Newton_Raphson steps a trial depth using GV_Equação for the residual and GV_EqDerivada for its
' slope. Both re-read flow, coefficients and geometry from the form's text boxes on every call and
' pick the cross-section by K: 1 rectangular, 2 trapezoidal, 3 triangular, 4 circular. GV_Gráfico
' and relatorioGV both read the rows of GridPontosGV, so that grid must be filled before either
' runs. The depth arrays given to GV_Gráfico are read from index 1.
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    '*******************************************************************************************************************************
    '                                                       VARIÁVEIS AUXILIARES
    '*******************************************************************************************************************************

    '*******************************************************************************************************************************
    '                         FUNÇÃO QUE CALCULA AS PROFUNDIDADES USANDO ENERGIAS ESPECÍFIICAS CALCULADAS
    '*******************************************************************************************************************************
    Public Function Newton_Raphson(ByRef K As Short, ByRef Cte As Single, _
                                   ByRef y1 As Double, ByVal Y As Object) As Object
        ' The counter starts at 1 and is raised before the check, so at most 50 Newton steps run
        ' before the search gives up.
        Dim Número_iterações As Short = 1
        Dim Número_Máximo As Short = 50
        ' The search stops once a step moves the depth by less than this amount.
        Dim Prec As Single = 0.000001
        Dim Novo As Double
        ' Y arrives as Object and is converted to Double here; it is the starting depth.
        Dim Antigo As Double = Y
        Dim Equação As Double
        Dim EqDerivada As Double
        ' Novo starts one unit away from Antigo so the loop condition is false on entry. The loop
        ' ends only where Novo is set equal to Antigo: on convergence, on a zero slope, or at the
        ' iteration cap.
        Novo = Antigo + 1
        Do Until Antigo = Novo
            ' Neither function assigns to its parameters, so passing Antigo ByRef leaves the trial
            ' depth unchanged.
            Equação = GV_Equação(K, Cte, y1, Antigo)
            EqDerivada = GV_EqDerivada(K, Cte, y1, Antigo)
            ' A zero slope would divide by zero in the Newton step, so -1 is returned instead.
            ' Callers must read -1 as no solution. If GV_EqDerivada returns nothing for a K
            ' outside 1–4, the value converts to 0 and also lands here.
            If EqDerivada = 0 Or EqDerivada = 0 Then
                Novo = -1
                Antigo = Novo
                Exit Do
            End If
            ' Newton step y ← y − f(y)/f′(y). For example, f = 0.02 and f′ = 0.5 move a depth of
            ' 1.00 to 0.96.
            Antigo = Antigo - Equação / EqDerivada
            ' Convergence is judged on the size of the step just taken, and the stepped value is
            ' the one returned.
            If Math.Abs(Equação / EqDerivada) < Prec Then Novo = Antigo
            Número_iterações = Número_iterações + 1
            ' After the 50th step the counter reaches 51, and the same -1 result as for a zero
            ' slope is produced.
            If Número_iterações > Número_Máximo Then
                Novo = -1
                Antigo = Novo
            End If
        Loop
        Return Antigo
    End Function

    '*******************************************************************************************************************************
    '                                             FUNÇÃO QUE CALCULA A EQUAÇÃO
    '*******************************************************************************************************************************
    Public Function GV_Equação(ByRef K As Short, ByRef Cte As Single, _
                               ByRef y1 As Double, ByRef Y2 As Double)
        ' A failed text conversion or arithmetic error jumps to TrataErro, so the function returns
        ' DBNull instead of raising.
        On Error GoTo TrataErro
        Dim Vazão As Single
        Dim Base As Single
        Dim Rugosidade As Single
        Dim Declividade As Single
        Dim Lado As Single
        Dim Raio As Single
        Dim V_Secção1 As Single
        Dim V_Secção2 As Single
        Dim ENE_Secção1 As Single
        Dim ENE_Secção2 As Single
        Dim Perímetro1 As Single
        Dim Perímetro2 As Single
        Dim RH1 As Single
        Dim RH2 As Single
        Dim Área1 As Single
        Dim Área2 As Single
        Dim Base11 As Double
        Dim Base12 As Double
        Dim Raio2 As Object
        Dim ENE_Montante As Single
        Dim Diferença_ENE As Single
        Dim Na_Esv As Single
        Dim Raio_Hidráulico_Médio As Single
        Dim Área_Média As Single
        ' Section 1 always uses the known depth y1 and section 2 the trial depth Y2. For each
        ' section the case builds area, wetted perimeter, hydraulic radius, velocity and
        ' Energia_Específica's value from depth and velocity.
        Select Case K
            Case 1
                '   ESCOAMENTO EM CANAIS DE SEÇÃO RETANGULAR    '
                Vazão = txtgv_variável1.Text
                ' Text box values convert implicitly to Single, so a non-numeric entry sends
                ' control to TrataErro.
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Lado = txtgv_variável4.Text
                Área1 = Área(Lado, y1, 0, "Retangular")
                ' For rectangular and trapezoidal sections, Área and Perímetro_Molhado take the
                ' fourth box value first and the depth second.
                Perímetro1 = Perímetro_Molhado(Lado, y1, 0, "Retangular")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Área2 = Área(Lado, Y2, 0, "Retangular")
                Perímetro2 = Perímetro_Molhado(Lado, Y2, 0, "Retangular")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                V_Secção2 = Velocidade(Vazão, Área2)
                ENE_Secção2 = Energia_Específica(Y2, V_Secção2)
            Case 2
                '   ESCOAMENTO EM CANAIS DE SEÇÃO TRAPEZOIDAL    '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Lado = txtgv_variável4.Text
                ' Only the trapezoid reads a fifth box, which supplies the side slope passed as
                ' the third argument.
                Declividade = txtgv_variável5.Text
                Área1 = Área(Lado, y1, Declividade, "Trapezoidal")
                Perímetro1 = Perímetro_Molhado(Lado, y1, Declividade, "Trapezoidal")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Área2 = Área(Lado, Y2, Declividade, "Trapezoidal")
                Perímetro2 = Perímetro_Molhado(Lado, Y2, Declividade, "Trapezoidal")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                V_Secção2 = Velocidade(Vazão, Área2)
                ENE_Secção2 = Energia_Específica(Y2, V_Secção2)
            Case 3
                '   ESCOAMENTO EM CANAIS DE SEÇÃO TRIANGULAR    '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                ' In the triangular case the fourth box holds the side slope, and the depth is
                ' passed first.
                Declividade = txtgv_variável4.Text
                Área1 = Área(y1, Declividade, 0, "Triangular")
                Perímetro1 = Perímetro_Molhado(y1, Declividade, 0, "Triangular")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Área2 = Área(Y2, Declividade, 0, "Triangular")
                Perímetro2 = Perímetro_Molhado(Y2, Declividade, 0, "Triangular")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                V_Secção2 = Velocidade(Vazão, Área2)
                ENE_Secção2 = Energia_Específica(Y2, V_Secção2)
            Case 4
                '   ESCOAMENTO EM CANAIS DE SEÇÃO CIRCULAR   '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Raio = txtgv_variável4.Text
                ' The arctangent term plus 2·atan(1), which is π/2, equals arccos(Raio11), so
                ' Base11 = 2·arccos(1 − 2·y1/Raio). A depth of Raio/2 gives Raio11 = 0 and an
                ' angle of π rad, or 180°. A depth outside 0 to Raio makes the square root
                ' argument negative and yields NaN.
                Dim Raio11 As Object = (1 - 2 * (y1 / Raio))
                Base11 = 2 * (Math.Atan(-Raio11 / (Math.Sqrt(-Raio11 * Raio11 + 1))) + 2 * Math.Atan(1)) '   Em Radianos   '
                ' Área and Perímetro_Molhado receive the circular-segment angle in degrees, with π
                ' approximated as 3.141592654.
                Base11 = Base11 * 180 / 3.141592654 '   Em Graus   '
                Área1 = Área(Base11, Raio, 0, "Circular")
                Perímetro1 = Perímetro_Molhado(Base11, Raio, 0, "Circular")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                ' The trial depth Y2 is converted to its angle the same way as y1.
                Raio2 = (1 - 2 * (Y2 / Raio))
                Base12 = 2 * (Math.Atan(-Raio2 / (Math.Sqrt(-Raio2 * Raio2 + 1))) + 2 * Math.Atan(1)) '   Em Radianos   '
                Base12 = Base12 * 180 / 3.141592654 '   Em Graus   '
                Área2 = Área(Base12, Raio, 0, "Circular")
                Perímetro2 = Perímetro_Molhado(Base12, Raio, 0, "Circular")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                V_Secção2 = Velocidade(Vazão, Área2)
                ENE_Secção2 = Energia_Específica(Y2, V_Secção2)
        End Select
        ' Section 2's specific energy is the upstream energy in the balance.
        ENE_Montante = ENE_Secção2
        ' Na_Esv = Cte·Base²·Q², using the second box as Base. For example, Cte = 10, Base = 0.015
        ' and Q = 2 give 0.009.
        Na_Esv = Cte * Base ^ 2 * Vazão ^ 2
        ' Both sections enter the loss term only through Média of their hydraulic radii and areas.
        ' The radius mean is raised to 4/3 and the area mean is squared, giving the denominator of
        ' Na_Esv.
        Raio_Hidráulico_Médio = Média(RH1, RH2) ^ (4 / 3)
        Área_Média = Média(Área1, Área2) ^ 2
        ' This adds Rugosidade·Cte, with the third box as Rugosidade, and subtracts section 1's
        ' energy.
        Diferença_ENE = -ENE_Secção1 + Rugosidade * Cte
        ' Residual f(Y2) = E2 − Cte·Base²·Q²/(R̄^(4/3)·Ā²) + Rugosidade·Cte − E1, which
        ' Newton_Raphson drives to zero. For example, E2 = 1.48, a loss of 0.009, Rugosidade·Cte =
        ' 0.03 and E1 = 1.50 give f = 0.001.
        GV_Equação = ENE_Montante - (Na_Esv / (Raio_Hidráulico_Médio * Área_Média)) + Diferença_ENE
        Exit Function
TrataErro:
        GV_Equação = System.DBNull.Value
    End Function

    '*******************************************************************************************************************************
    '                                             FUNÇÃO QUE CALCULA A EQUAÇÃO DERIVADA
    '*******************************************************************************************************************************
    Public Function GV_EqDerivada(ByRef K As Short, ByRef Cte As Single, _
                                  ByRef y1 As Double, ByRef Y2 As Double)
        ' Each case must stay the slope of GV_Equação with respect to Y2 for the same K, because
        ' Newton_Raphson divides one by the other. A change to a formula in one function needs the
        ' matching change in the other.
        On Error GoTo TrataErro
        Dim Vazão As Single
        Dim Base As Single
        Dim Rugosidade As Single
        Dim Declividade As Single
        Dim Lado As Single
        Dim Raio As Single
        Dim T1 As Single
        Dim T2 As Single
        Dim T3 As Single
        Dim T4 As Single
        Dim Área1 As Single
        Dim Área2 As Single
        Dim Base1 As Double
        Dim Base2 As Double
        Dim Perímetro1 As Single
        Dim Perímetro2 As Single
        Dim RH1 As Single
        Dim RH2 As Single
        Dim V_Secção1 As Single
        Dim ENE_Secção1 As Single
        Dim Raio1 As Object
        Dim Raio2 As Object
        Dim Temp1 As Single
        Dim Temp2 As Single
        Dim Temp3 As Single
        Dim Temp4 As Single
        Select Case K
            Case 1
                '   ESCOAMENTO EM CANAIS DE SEÇÃO RETANGULAR    '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Lado = txtgv_variável4.Text
                Área1 = Área(Lado, y1, 0, "Retangular")
                Perímetro1 = Perímetro_Molhado(Lado, y1, 0, "Retangular")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Área2 = Área(Lado, Y2, 0, "Retangular")
                Perímetro2 = Perímetro_Molhado(Lado, Y2, 0, "Retangular")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                ' T1 = 1 − Q²/(9.81·Lado²·Y2³) is the slope of section 2's energy, with g taken as
                ' 9.81.
                Temp1 = Math.Pow(Vazão, 2)
                Temp2 = 9.81
                Temp3 = Math.Pow(Lado, 2)
                Temp4 = Math.Pow(Y2, 3)
                T1 = Temp1 / (Temp2 * Temp3 * Temp4)
                T1 = 1 - T1
                ' The exponent 7/3 comes from differentiating the 4/3 power of the mean radius. T3
                ' = 0.5·RH2/Y2 − RH2/(Lado + 2·Y2) is half the change of RH2 with Y2, because the
                ' mean carries half of section 2's change.
                T2 = 4 / 3 * Cte * Math.Pow(Base, 2) * Math.Pow(Vazão, 2)
                Temp1 = Math.Pow(Média(RH1, RH2), 7 / 3)
                Temp2 = Math.Pow(Média(Área1, Área2), 2)
                T2 = T2 / (Temp1 * Temp2)
                T3 = 0.5 * (RH2 / Y2) - RH2 / (Lado + 2 * Y2)
                ' T4 is the slope through the mean area. The area's change per unit depth is Lado,
                ' halved by the mean and doubled by the squared power, so the Ā³ denominator
                ' remains.
                Temp3 = Math.Pow(Base * Vazão, 2)
                Temp4 = Cte * Temp3 * Lado
                Temp1 = Math.Pow(Média(RH1, RH2), 4 / 3)
                Temp2 = Math.Pow(Média(Área1, Área2), 3)
                T4 = Temp4 / (Temp1 * Temp2)
                GV_EqDerivada = T1 + T2 * T3 + T4
            Case 2
                '   ESCOAMENTO EM CANAIS DE SEÇÃO TRAPEZOIDAL    '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Lado = txtgv_variável4.Text
                Declividade = txtgv_variável5.Text
                Área1 = Área(Lado, y1, Declividade, "Trapezoidal")
                Perímetro1 = Perímetro_Molhado(Lado, y1, Declividade, "Trapezoidal")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Área2 = Área(Lado, Y2, Declividade, "Trapezoidal")
                Perímetro2 = Perímetro_Molhado(Lado, Y2, Declividade, "Trapezoidal")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                ' T1 − T2 equals 1 − Q²·(Lado + 2·Declividade·Y2)/(9.81·A2³), written as two
                ' fractions using A2 = (Lado + Declividade·Y2)·Y2.
                Temp1 = Math.Pow(Vazão, 2) * Declividade
                Temp2 = 9.81 * Math.Pow(Lado + Declividade * Y2, 3) * Math.Pow(Y2, 2)
                T1 = 1 - (Temp1 / Temp2)
                Temp1 = Math.Pow(Vazão, 2)
                Temp2 = 9.81 * Math.Pow(Lado + Declividade * Y2, 2) * Math.Pow(Y2, 3)
                T2 = Temp1 / Temp2
                ' T3 is the part of the slope that comes through the mean hydraulic radius, again
                ' with the 7/3 exponent.
                Temp1 = 4 / 3 * Cte * Math.Pow(Base * Vazão, 2)
                Temp2 = Math.Pow(Média(RH1, RH2), 7 / 3) * Math.Pow(Média(Área1, Área2), 2)
                Temp3 = 0.5 * Declividade * RH2 / (Lado + Declividade * Y2) + (0.5 * RH2 / Y2)
                Temp4 = RH2 * Math.Pow(1 + Math.Pow(Declividade, 2), 0.5)
                T3 = Temp1 / Temp2 * (Temp3 - Temp4)
                ' Declividade·Y2 + 0.5·Lado is half the surface width, which is the share of the
                ' area change that reaches the mean area.
                Temp1 = 2 * Cte * Math.Pow(Base * Vazão, 2)
                Temp2 = Declividade * Y2 + 0.5 * Lado
                Temp3 = Math.Pow(Média(RH1, RH2), 4 / 3) * Math.Pow(Média(Área1, Área2), 3)
                T4 = Temp1 * Temp2 / Temp3
                GV_EqDerivada = T1 - T2 + T3 + T4
            Case 3
                '   ESCOAMENTO EM CANAIS DE SEÇÃO TRIANGULAR   '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Declividade = txtgv_variável4.Text
                Área1 = Área(y1, Declividade, 0, "Triangular")
                Perímetro1 = Perímetro_Molhado(y1, Declividade, 0, "Triangular")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Área2 = Área(Y2, Declividade, 0, "Triangular")
                Perímetro2 = Perímetro_Molhado(Y2, Declividade, 0, "Triangular")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                ' The energy slope here is written as 1 − 2·Q²/(9.81·Declividade²·Y2⁵).
                T1 = 1 - 2 * Math.Pow(Vazão, 2) / (9.81 * Math.Pow(Declividade, 2) * Math.Pow(Y2, 5))
                ' 1/3·(2·RH2/Y2) equals (4/3)·0.5·(RH2/Y2). The denominator is built in Temp3 and
                ' divided in only at the final sum, because Temp1 and Temp2 are reused below.
                T2 = 1 / 3 * Cte * Math.Pow(Base * Vazão, 2) * (2 * RH2 / Y2)
                Temp1 = Math.Pow(Média(RH1, RH2), 7 / 3)
                Temp2 = Math.Pow(Média(Área1, Área2), 2)
                Temp3 = Temp1 * Temp2
                T3 = 2 * Cte * Math.Pow(Base * Vazão, 2) * (Área2 / Y2)
                Temp1 = Math.Pow(Média(RH1, RH2), 4 / 3)
                Temp2 = Math.Pow(Média(Área1, Área2), 3)
                T4 = T3 / (Temp1 * Temp2)
                GV_EqDerivada = T1 + (T2 / Temp3) + T4
            Case 4
                '   ESCOAMENTO EM CANAIS DE SEÇÃO CIRCULAR    '
                Vazão = txtgv_variável1.Text
                Base = txtgv_variável2.Text
                Rugosidade = txtgv_variável3.Text
                Raio = txtgv_variável4.Text
                ' The depth-to-angle conversion is the same as in GV_Equação, so both functions
                ' see identical section 1 and 2 geometry.
                Raio1 = (1 - 2 * (y1 / Raio))
                Base1 = 2 * (Math.Atan(-Raio1 / (Math.Sqrt(-Raio1 * Raio1 + 1))) + 2 * Math.Atan(1)) '   Em Radianos   '
                Base1 = Base1 * 180 / 3.141592654 '   Em Graus   '
                Área1 = Área(Base1, Raio, 0, "Circular")
                Perímetro1 = Perímetro_Molhado(Base1, Raio, 0, "Circular")
                RH1 = Raio_Hidráulico(Área1, Perímetro1)
                V_Secção1 = Velocidade(Vazão, Área1)
                ENE_Secção1 = Energia_Específica(y1, V_Secção1)
                Raio2 = (1 - 2 * (Y2 / Raio))
                Base2 = 2 * (Math.Atan(-Raio2 / (Math.Sqrt(-Raio2 * Raio2 + 1))) + 2 * Math.Atan(1)) ' Em Radianos     ''
                Base2 = Base2 * 180 / 3.141592654 '   Em Graus   '
                Área2 = Área(Base2, Raio, 0, "Circular")
                Perímetro2 = Perímetro_Molhado(Base2, Raio, 0, "Circular")
                RH2 = Raio_Hidráulico(Área2, Perímetro2)
                ' Área and Perímetro_Molhado took the angle in degrees, but Sin, Cos and the slope
                ' formulas below need radians.
                Base2 = Base2 * 3.141592654 / 180 '   Em Radianos   '
                ' With depth = Raio/2·(1 − cos(θ/2)), this is its change per radian. At θ = π it
                ' gives 0.25·Raio.
                T1 = 0.25 * Raio * Math.Sin(Base2 / 2)
                ' T2 = Q²·0.125·(1 − cosθ)/(9.81·(0.125·(θ − sinθ))³·Raio⁴), which is Q² times the
                ' area's change per radian over 9.81·A³. The Raio² factor in the numerator over
                ' Raio⁶ in the denominator leaves Raio⁴ below.
                Temp1 = Math.Pow(Vazão, 2) * 0.125 * (1 - Math.Cos(Base2))
                Temp2 = 9.81 * Math.Pow(0.125 * (Base2 - Math.Sin(Base2)), 3)
                Temp3 = Math.Pow(Raio, 4)
                Temp4 = Temp2 * Temp3
                T2 = Temp1 / Temp4
                Temp1 = 4 / 3 * Cte * Math.Pow(Base * Vazão, 2)
                Temp2 = Math.Pow(Média(RH1, RH2), 7 / 3)
                Temp3 = Math.Pow(Média(Área1, Área2), 2)
                Temp4 = Temp2 * Temp3
                ' 0.125·(1 − cosθ)·Raio is used here to form the hydraulic-radius slope with
                ' respect to θ inside T3.
                Temp2 = 0.125 * (1 - Math.Cos(Base2)) * Raio
                T3 = Temp1 * (Temp2 / Base2 - RH2 / (2 * Base2)) / Temp4
                ' T4 is the mean-area term, where 0.125·(1 − cosθ)·Raio² is the area's change per
                ' radian.
                Temp1 = Cte * Math.Pow(Base * Vazão, 2)
                Temp2 = 0.125 * (1 - Math.Cos(Base2)) * Math.Pow(Raio, 2)
                Temp3 = Temp1 * Temp2
                Temp1 = Math.Pow(Média(RH1, RH2), 4 / 3)
                Temp2 = Math.Pow(Média(Área1, Área2), 3)
                Temp4 = Temp1 * Temp2
                T4 = Temp3 / Temp4
                ' The terms are slopes with respect to the angle Base2; T1 is dY2/dBase2, so dividing
                ' by it gives the slope with respect to Y2 that Newton_Raphson steps.
                GV_EqDerivada = (T1 - T2 + T3 + T4) / T1
        End Select
        ' Leaving here keeps a successful result from running into the error handler below.
        Exit Function
TrataErro:
        GV_EqDerivada = System.DBNull.Value
    End Function

    ''' <summary>
    ''' Draws the depths in GridPontosGV in blue, normal depths in dark cyan and critical depths as
    ''' a red dash-dot line, all as splines. Array element i + 1 pairs with grid row i, so each
    ''' array needs at least Rows.Count + 1 elements.
    ''' </summary>
    Public Sub GV_Gráfico(ByRef ProfNormal() As Single, ByRef ProfCrítico() As Single)
        ' Clearing first keeps repeated calls from stacking old curves on the chart.
        grafico.Series.Clear()
        Dim SeGVa As New System.Windows.Forms.DataVisualization.Charting.Series
        Dim SeGVb As New System.Windows.Forms.DataVisualization.Charting.Series
        Dim SeGVc As New System.Windows.Forms.DataVisualization.Charting.Series
        SeGVa.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeGVb.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeGVc.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeGVa.Color = System.Drawing.Color.Blue
        SeGVb.Color = System.Drawing.Color.DarkCyan
        SeGVc.Color = System.Drawing.Color.Red
        SeGVc.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        SeGVa.BorderWidth = 2
        SeGVb.BorderWidth = 2
        SeGVc.BorderWidth = 2
        Dim X, Y, Yn, Yc As Double
        With grafico.ChartAreas(0)
            .AxisX.Title = "Distância (m)"
            .AxisY.Title = "Profundidade (m)"
        End With
        ' The grid has no new-row line (AllowUserToAddRows is False), so every row to Count − 1 is
        ' a profile point. The cells must hold numbers, since Value is converted to Double.
        For i As Integer = 0 To GridPontosGV.Rows.Count - 1
            X = GridPontosGV.Item(0, i).Value
            Y = GridPontosGV.Item(1, i).Value
            SeGVa.Points.AddXY(X, Y)
            ' For profile types H2, H3, A2 and A3 no normal-depth points are added, and the cyan
            ' series is still added to the chart but stays empty.
            If Tipo <> "H2" And Tipo <> "H3" And Tipo <> "A2" And Tipo <> "A3" Then
                Yn = ProfNormal(i + 1)
                SeGVb.Points.AddXY(X, Yn)
            End If
            Yc = ProfCrítico(i + 1)
            ' Each critical-depth point is placed one unit to the right of its row's distance.
            SeGVc.Points.AddXY(X + 1, Yc)
        Next
        grafico.Series.Add(SeGVa)
        grafico.Series.Add(SeGVb)
        grafico.Series.Add(SeGVc)
    End Sub
    ''' <summary>
    ''' Empties the profile grid that GV_Gráfico and relatorioGV read row by row.
    ''' </summary>
    Private Sub limpaFlexGrid()
        GridPontosGV.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Changes the grid's own style objects in place. Selection colours match the normal ones, so
    ''' selected cells look unselected.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)

        Dim defaultStyle As DataGridViewCellStyle = dataGrid.DefaultCellStyle
        defaultStyle.Font = New System.Drawing.Font("Calibri", 11, FontStyle.Regular)
        defaultStyle.ForeColor = Color.Black
        defaultStyle.BackColor = Color.White
        defaultStyle.SelectionBackColor = Color.White
        defaultStyle.SelectionForeColor = Color.Black

        Dim headerStyle As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        headerStyle.Font = New System.Drawing.Font("Calibri", 12, FontStyle.Regular)

    End Sub
    Private Sub relatorioGV()
        ' Both report grids are emptied first, so the row indices used below start at 0 on every
        ' call.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioPontos.Rows.Clear()
        configuraDataGrid(GridRelatorioDados)
        configuraDataGrid(GridRelatorioPontos)
        ' Rectangular, triangular and circular sections report six inputs plus a title row. The
        ' trapezoid reports seven inputs because of its extra sixth variable.
        Select Case K
            Case 1, 3, 4
                For i As Integer = 0 To 6
                    GridRelatorioDados.Rows.Add()
                Next
                ' Both cells of row 0 are replaced by HMergedCell spanning columns 0 to 1, so the
                ' title is drawn across the table.
                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
                    Dim MergeCell = DirectCast(GridRelatorioDados.Rows(0).Cells(i), HMergedCell)
                    MergeCell.LeftColumn = 0
                    MergeCell.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
                GridRelatorioDados.Item(0, 1).Value = lblgv_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblgv_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblgv_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblgv_variável4.Text
                GridRelatorioDados.Item(0, 5).Value = lblgv_variável5.Text
                ' The sixth variable is skipped for these shapes, so the last row pairs label 7
                ' with the interval box.
                GridRelatorioDados.Item(0, 6).Value = lblgv_variável7.Text
                GridRelatorioDados.Item(1, 1).Value = txtgv_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtgv_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtgv_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtgv_variável4.Text
                GridRelatorioDados.Item(1, 5).Value = txtgv_variável5.Text
                GridRelatorioDados.Item(1, 6).Value = txtgv_intervalo.Text
            Case 2
                For i As Integer = 0 To 7
                    GridRelatorioDados.Rows.Add()
                Next
                For i As Integer = 0 To 1
                    GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
                    Dim MergeCell = DirectCast(GridRelatorioDados.Rows(0).Cells(i), HMergedCell)
                    MergeCell.LeftColumn = 0
                    MergeCell.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
                GridRelatorioDados.Item(0, 1).Value = lblgv_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblgv_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblgv_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblgv_variável4.Text
                GridRelatorioDados.Item(0, 5).Value = lblgv_variável5.Text
                GridRelatorioDados.Item(0, 6).Value = lblgv_variável6.Text
                GridRelatorioDados.Item(0, 7).Value = lblgv_variável7.Text
                GridRelatorioDados.Item(1, 1).Value = txtgv_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtgv_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtgv_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtgv_variável4.Text
                GridRelatorioDados.Item(1, 5).Value = txtgv_variável5.Text
                GridRelatorioDados.Item(1, 6).Value = txtgv_variável6.Text
                GridRelatorioDados.Item(1, 7).Value = txtgv_intervalo.Text
        End Select
        ' This uses the same Count − 1 bound as GV_Gráfico, so every profile point is reported.
        ' GridRelatorioPontos needs at least four columns.
        For i As Integer = 0 To GridPontosGV.Rows.Count - 1
            ' Each row is added before it is written, so index i exists, which relies on the grid
            ' having been cleared above.
            GridRelatorioPontos.Rows.Add()
            GridRelatorioPontos.Item(0, i).Value = GridPontosGV.Item(0, i).Value
            GridRelatorioPontos.Item(1, i).Value = GridPontosGV.Item(1, i).Value
            GridRelatorioPontos.Item(2, i).Value = GridPontosGV.Item(2, i).Value
            GridRelatorioPontos.Item(3, i).Value = GridPontosGV.Item(3, i).Value
        Next
        ' The alignment is set through the default style, so it also applies to rows already
        ' added.
        GridRelatorioPontos.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

End Class
