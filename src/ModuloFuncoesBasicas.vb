''' <summary>
''' Hydraulic formulas for a rectangular open channel in SI units (g = 9.81): critical depth, Froude
''' number, normal depth from Manning's equation, velocity and wetted area. Each function copies its
''' ByRef arguments into locals and never assigns back, so callers' variables stay unchanged.
''' Several work in Single precision, so their results keep about seven significant digits.
''' </summary>
Module ModuloFuncoesBasicas

    Public idioma As String


    '*****************************************
    'CÁLCULOS BÁSICOS
    '*****************************************

    'Cálculo da Profundidade Crítica
    Function CalcProfCritica(ByRef vazao As Double, ByRef largura As Double) As Double
        Dim localVazao As Double
        Dim localLargura As Double
        Dim localProfCritica As Double

        localVazao = vazao
        localLargura = largura
        ' With Q = 10 and b = 5, 100 / (25 × 9.81) ≈ 0.408, whose cube root gives yc ≈ 0.741.
        localProfCritica = ((localVazao ^ 2) / ((localLargura ^ 2) * 9.81)) ^ (1 / 3)

        Return localProfCritica
    End Function

    'Cálculo do Número de Froude
    Function CalcNumeroFroude(ByRef velocidade As Double, ByRef profNormal As Double) As Double
        Dim localVelocidade As Single
        Dim localProfNormal As Single
        Dim localNumFroude As Single

        localVelocidade = velocidade
        localProfNormal = profNormal
        ' Velocity over the square root of g times depth, computed in Single; values below 1 mean
        ' subcritical flow and above 1 supercritical.
        localNumFroude = localVelocidade / ((9.81 * localProfNormal) ^ 0.5)

        Return localNumFroude
    End Function

    'Cálculo da Profundidade Normal
    Function CalcProfNormal(ByRef vazao As Double, ByRef declividade As Double, ByRef largura As Double, ByRef coefRugosidade As Double) As Double
        Dim an(5) As Single
        Dim an1(5) As Single
        Dim B As Double
        Dim bn As Single
        Dim an2 As Single
        Dim m, grau As Integer
        Dim ult As Single
        Dim fn As Double
        Dim ult1 As Single
        Dim fn1 As Single

        ' Manning with A = b·y and P = b + 2y gives (Qn/√S)³ = b⁵y⁵/(b + 2y)², so B is the left
        ' side and the depth is a root of (b⁵/B)y⁵ − 4y² − 4by − b² = 0, whose coefficients fill
        ' an; unset entries stay zero.
        B = ((vazao * coefRugosidade) / (declividade ^ 0.5)) ^ 3
        an(5) = (largura ^ 5) / B
        an(2) = -4
        an(1) = -4 * largura
        an(0) = -(largura ^ 2)

        For m = 0 To 5
            an(m) = Verificação_An(an, an(m), 5)
        Next
        bn = Bn_Calculo(an, 5)
        an2 = An_Calculo(an, 5)
        grau = Grau_Calculo(an, 5)
        ult = LimSuperior(bn, an2, grau)

        ' an1 holds the same coefficients in reverse order, the polynomial whose roots are the
        ' reciprocals of those of an, and its upper bound ult1 is passed to LimInferior to get
        ' fn1.
        an1(5) = an(0)
        an1(4) = an(1)
        an1(3) = an(2)
        an1(0) = an(5)
        For m = 0 To 5
            an1(m) = Verificação_An(an1, an1(m), 5)
        Next

        bn = Bn_Calculo(an1, 5)
        an2 = An_Calculo(an1, 5)
        grau = Grau_Calculo(an1, 5)
        ult1 = LimSuperior(bn, an2, grau)
        fn1 = LimInferior(ult1)
        ' The depth is sought from the coefficients in an between the bounds fn1 and ult.
        fn = Calculo_Profundidade(an, ult, fn1, 5)

        Return fn
    End Function

    'Cálculo da Velocidade
    Function CalcVelocidade(ByRef vazao As Single, ByRef area As Single) As Single
        Dim localVazao As Single
        Dim localArea As Single
        Dim localVelocidade As Single

        localVazao = vazao
        localArea = area
        localVelocidade = localVazao / localArea

        Return localVelocidade
    End Function

    'Cálculo da Área
    Function CalcArea(ByVal largura As Double, ByVal ynormal As Double) As Single
        Dim localLargura As Single
        Dim localColhera As Single
        Dim localArea As Single

        localLargura = largura
        localColhera = ynormal
        ' Width times depth, kept in Single; b = 5 and y = 0.8 give 4.
        localArea = localLargura * localColhera

        Return localArea
    End Function

End Module
