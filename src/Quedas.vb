Module Quedas

    Public Function Configuração_PV_Degrau(ByVal Variável) As Object

        'Configuração do separador decimal utilizado no computador local
        Return Escadas.Configuração_PV_Escadas(Variável)

    End Function

    Public Function Num_quedas(ByVal Var_Quedas1, ByVal Var_Quedas2, ByVal Var_Quedas3) As Single

        Dim Q As Single
        Dim h As Single
        Dim B As Single

        Q = Var_Quedas1
        h = Var_Quedas2
        B = Var_Quedas3

        'Número de queda: D = q² / (g h³), com q = Q / B
        Return (Q / B) ^ 2 / (9.81 * h ^ 3)

    End Function

    Public Function Compr_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single

        Dim D As Single
        Dim h As Single

        D = Var_Quedas1
        h = Var_Quedas2

        Return 4.3 * h * D ^ 0.27

    End Function

    Public Function Prof_anterior_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single

        Dim D As Single
        Dim h As Single

        D = Var_Quedas1
        h = Var_Quedas2

        'Profundidade do colchão sob a lâmina
        Return h * D ^ 0.22

    End Function

    Public Function Prof_posterior_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single

        Dim D As Single
        Dim h As Single

        D = Var_Quedas1
        h = Var_Quedas2

        'Profundidade no pé da queda
        Return 0.54 * h * D ^ 0.425

    End Function

    Public Function Prof_conjugada_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single

        Dim D As Single
        Dim h As Single

        D = Var_Quedas1
        h = Var_Quedas2

        'Profundidade a jusante do ressalto
        Return 1.66 * h * D ^ 0.27

    End Function

    Public Function Compr_ressalto_degrau(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single

        Dim y1 As Single
        Dim y2 As Single

        y1 = Var_Quedas1
        y2 = Var_Quedas2

        Return 6.9 * (y2 - y1)

    End Function

    Public Function Prof_critica_degrau(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single

        'Profundidade crítica da seção retangular: (Q² / (g B²))^(1/3)
        Return Escadas.Prof_critica_Escadas(Var_Quedas1, Var_Quedas2)

    End Function

End Module
