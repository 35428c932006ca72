''' <summary>
''' Sizes and checks a branched water network whose data live in the grids of frmRedesRamificadas,
''' with one segment per row giving start node, end node, length, diameter and coefficient, and
''' writes flows, diameters, velocities, head losses and pressures back into other grids. CalQji
''' builds the flows in GridVazoes by adding each downstream row into its parent through matching
''' node numbers, and Confere re-aligns the mean flow. Caldia then picks diameters, CalUmax and
''' ClassUmax compute and flag velocities, Calhf1 or Calhf2 put head loss in column 7 of
''' GridPressao, Pressao carries levels down the network, and ClassPres flags pressures. Each step
''' reads columns written by an earlier one, and the routines share the row count in the module
''' field numt. Numbers often pass through Format as two-decimal text and are converted back to
''' Double with the current culture.
''' </summary>
Module Redes
    ''' <summary>
    ''' numt holds the row count read from Textrecho by Calhf1, Calhf2, CalQji, Pressao and CalUmax.
    ''' Confere, Caldia, ClassUmax and ClassPres use it without reading it again, so one of the
    ''' former must have run first.
    ''' </summary>
    Private Numno, numt As Integer
    ''' <summary>
    ''' A keeps the cross-section area, in square metres, of the last row processed by Calhf2.
    ''' </summary>
    Private A As Double
    Private T As String
    ''' <summary>
    ''' m, j and H are the loop counters of Pressao, ClassUmax and CalUmax; as module fields they
    ''' keep their last value after those loops end.
    ''' </summary>
    Private X, m, j, H, R As Integer
    Private o As Long
    Private co As Double
    Private s As Long
    Private num As Integer
    Private MJA1 As Integer

    ''' <summary>
    ''' Converts a value's decimal separator to the one the current culture uses, then replaces only
    ''' the first dot with a comma or the first comma with a dot. Example: under a comma culture
    ''' "3.75" becomes "3,75"; under a dot culture "3,75" becomes "3.75". A value without the
    ''' separator to replace comes back unchanged.
    ''' </summary>
    Function Configuração_PV11(ByVal Variável As Object)
        Dim _y As Object = 2.5
        Dim _x As Object
        Dim separador As String
        ' num1 is a Byte, so the position InStr finds must fit in 0 to 255; InStr gives 0 when the
        ' character is absent.
        Dim num1 As Byte
        Dim str As String

        ' Left turns the Double 2.5 into text with the current culture, so _x is "2," or "2." and
        ' its last character is the culture's separator.
        _x = Left(_y, 2)
        separador = (Right(_x, 1))

        '2 - Decido se substituo ponto por vírgula ...
        If "," = separador Then
            'A) Localizo o ponto e guardo a posição na variável num1
            num1 = InStr(Variável, ".")
            ' B) Se achar o ponto
            If num1 > 0 Then
                ' a) Guardo a variável numérica como string
                str = Variável

                ' b) Uso a função MidStmt para substituir ponto por vírgula
                Mid(str, num1, 1) = ","

                ' c) Passo a variável de string para numérica
                Variável = str
            End If
            ' In a comma culture only dot-to-comma is tried and the function leaves here, so a
            ' comma already present is kept.
            Configuração_PV11 = Variável
            Exit Function
        End If

        '3 - Decido se substituo a vírgula por ponto.
        'A) Localizo a vírgula e guardo sua posição na variável num1
        num1 = InStr(Variável, ",")

        'B) Se achar a vírgula:
        If num1 > 0 Then
            'a) Guardo a variável numérica como string
            str = Variável
            'b) Uso a função MidStmt para substituir vírgula por ponto
            Mid(str, num1, 1) = "."
            'c) Passo a variável de string para numérica
            Variável = str
        End If

        ' After Mid the value is text, so the result is a String whenever a replacement happened
        ' and the original object otherwise.
        Configuração_PV11 = Variável

    End Function

    ''' <summary>
    ''' Computes the Hazen-Williams head loss per row into column 7 of GridPressao, the column
    ''' Pressao subtracts from each upstream level. Length, diameter in mm and C come from
    ''' GridTrechos, and the mean flow in l/s comes from column 4 of GridVazoes, which CalQji or
    ''' Confere fills. Trace: Q 10 l/s, L 100 m, C 100, D 100 mm give 10.64 × 0.01^1.85 × 100 /
    ''' (100^1.85 × 0.1^4.87) ≈ 0.2123 / 0.0676 ≈ 3.14 m.
    ''' </summary>
    Sub Calhf1()
        ' The text is converted to Integer implicitly, so a non-numeric field raises an
        ' InvalidCastException here.
        numt = frmRedesRamificadas.Textrecho.Text
        frmRedesRamificadas.SSTab1.SelectedIndex = 3
        Dim hf As Double
        Dim Q As Double
        ' Lt and Ch are Integer, so a fractional length or coefficient is rounded to a whole
        ' number on assignment.
        Dim Lt, Ch As Integer
        Dim Diam As Double
        Dim K As Integer

        For K = 0 To numt - 1
            Lt = frmRedesRamificadas.GridTrechos(3, K).Value  'Lt = Comprimento do trecho
            Diam = frmRedesRamificadas.GridTrechos(4, K).Value  'Diam = Diâmetro do trecho
            Ch = frmRedesRamificadas.GridTrechos(5, K).Value  'Ch = Coeficiente C de Hazen-Williams
            Q = frmRedesRamificadas.GridVazoes(4, K).Value  'Q = Vazão em l/s
            Q = Configuração_PV(Q)
            ' Flow goes from l/s to m³/s and diameter from mm to m, the units the 10.64 constant
            ' is used with.
            Q = Q / 1000
            Diam = Diam / 1000
            'Cálculo da perda de carga Hf
            hf = 10.64 * Q ^ 1.85 * Lt / (Ch ^ 1.85 * Diam ^ 4.87)
            hf = Math.Round(hf, 2)
            Dim uA As Double
            ' Format returns two-decimal text that is converted back to Double, so the cell
            ' receives a number.
            uA = Format(hf, "###0.00")
            frmRedesRamificadas.GridPressao(7, K).Value = uA  'Posiciona o valor de hf no grid
        Next K
    End Sub

    ''' <summary>
    ''' Writes into the same column 7 as Calhf1, so whichever ran last decides the losses Pressao
    ''' uses. It takes velocity from flow and area, a Reynolds number, a Swamee-Jain friction
    ''' factor, and finally the Darcy-Weisbach loss 8fQ²L/(π²gD⁵) in metres. Roughness e from column
    ''' 5 of GridTrechos and the diameter are both in mm, so e/(3.7·Diam) is dimensionless.
    ''' </summary>
    Sub Calhf2()
        numt = frmRedesRamificadas.Textrecho.Text
        frmRedesRamificadas.SSTab1.SelectedIndex = 3
        Dim Q, e, D, V, Rey, F, Diam As Double
        Dim Lt, K As Integer

        For K = 0 To numt - 1
            Lt = frmRedesRamificadas.GridTrechos(3, K).Value  'Lt = Comprimento do trecho
            Diam = frmRedesRamificadas.GridTrechos(4, K).Value  'Diam = Diâmetro do trecho
            e = Configuração_PV(frmRedesRamificadas.GridTrechos(5, K).Value)
            Q = Configuração_PV(frmRedesRamificadas.GridVazoes(4, K).Value)
            ' Rey divides V in m/s times the diameter in m by this value, so it must be a
            ' kinematic viscosity in m²/s for Rey to be a Reynolds number; it is the same for
            ' every row.
            D = Configuração_PV(frmRedesRamificadas.tempag.Text)
            'cálculo da perda de carga Hf usando a Fórmula Universal.
            A = 3.141592654 * ((Diam / 1000) ^ 2) / 4
            'Área
            V = Q / 1000 / A
            'Velocidade
            Rey = V * (Diam / 1000) / D
            'Número de Reynolds (Pressupondo uma temperatura específica)
            Dim c As Double
            ' Math.Log is the natural logarithm, and 1.325 over its square equals 0.25 over the
            ' squared base-10 log of Swamee-Jain. Example: Diam 100 mm gives A ≈ 0.007854 m², and
            ' 10 l/s then gives V ≈ 1.27 m/s.
            c = (1.325 / ((Math.Log((e / (3.7 * Diam)) + (5.74 / (Rey ^ 0.9)))) ^ 2))
            'Fator de atrito de Swamee-Jain
            F = 8 * c * (Q / 1000) ^ 2 / ((3.141592654 ^ 2) * 9.81 * ((Diam / 1000) ^ 5)) * Lt
            ' Rounded to two decimals, matching the format Calhf1 writes into the same column.
            F = Math.Round(F, 2)
            Dim uF As Double
            uF = Format(F, "###0.00")
            'Posiciona o valor de hf no grid
            frmRedesRamificadas.GridPressao(7, K).Value = uF

        Next K
    End Sub

    ''' <summary>
    ''' Fills GridVazoes in two passes. The first sets column 2 to length times the per-length flow
    ''' from GridVazaoMarcha, column 1 to column 2 plus column 3, and column 4 to the mean of
    ''' columns 1 and 3. The second adds to column 3 of each row the column 1 of every row starting
    ''' at its end node, so totals build up toward the first row. Trace: length 100, 0.01 per metre
    ''' and an empty column 3 give column 2 = 1.00, column 1 = 1.00, column 4 = 0.50.
    ''' </summary>
    Sub CalQji()
        frmRedesRamificadas.SSTab1.SelectedIndex = 2
        numt = frmRedesRamificadas.Textrecho.Text
        'Este for é para lançar as vazões em marcha nos trechos (qi em l/s)
        Dim moto, mot, movm, qj, qi As Double
        Dim I, jj, xj, X2 As Integer
        Dim Q1, Q2, movd, Q, movad, hg, movae, uG As Double
        Dim uI As Double
        Dim movad1, uQ, uD As Double
        Dim uM, co1, hg1 As Double
        For jj = 0 To numt - 1
            movm = Configuração_PV(frmRedesRamificadas.GridVazaoMarcha(1, jj).Value)
            ' Movm = Vazão em marcha (em l/s) = qi
            moto = frmRedesRamificadas.GridTrechos(3, jj).Value  'moto = Comprimento do trecho
            qj = moto * movm 'qj = Vazão em marcha entre os nós i e j ou seja movido para jusante do nó j
            uM = Format(qj, "###0.00")
            frmRedesRamificadas.GridVazoes(2, jj).Value = uM 'uM = Vazão em Marcha
            mot = 0
            ' An empty cell counts as zero; the first pass then writes every column 3 back as a
            ' formatted number.
            If Not frmRedesRamificadas.GridVazoes(3, jj).Value = "" Then
                mot = frmRedesRamificadas.GridVazoes(3, jj).Value 'mot = vazão a montante do trecho (l/s)
            End If
            Q2 = qj + mot 'Q2 = vazão a jusante do trecho (l/s)
            uD = Format(Q2, "###0.00")
            frmRedesRamificadas.GridVazoes(1, jj).Value = uD 'Posiciona Q2 em l/s no grid
            ' Example: column 1 at 1.00 and column 3 at 0.00 give a mean of 0.50 in column 4.
            Q = CDec((Q2 + mot) / 2) 'Q = Vazão usada nos cálculos (l/s)
            Dim UsaQ As Double
            UsaQ = Format(Q, "###0.00")
            frmRedesRamificadas.GridVazoes(4, jj).Value = UsaQ 'posicona q no grid

            frmRedesRamificadas.GridVazoes(3, jj).Value = Format(mot, "###0.00")
        Next jj
        ' Calcula vazão a jusante do trecho
        For Z As Integer = numt - 1 To 0 Step -1
            I = frmRedesRamificadas.GridTrechos(1, Z).Value
            xj = frmRedesRamificadas.GridTrechos(2, Z).Value
            For j1 As Integer = 0 To numt - 1
                I = frmRedesRamificadas.GridTrechos(1, j1).Value
                X2 = frmRedesRamificadas.GridTrechos(2, j1).Value
                ' Corrige a vazão intermediária Q
                Q1 = frmRedesRamificadas.GridVazoes(1, j1).Value
                Q2 = frmRedesRamificadas.GridVazoes(3, j1).Value
                qi = (Q1 + Q2) / 2
                co1 = frmRedesRamificadas.GridVazoes(4, j1).Value
                ' co1 is the two-decimal value in column 4 while qi is unrounded, so an average
                ' with more decimals counts as different. When a row's column 3 has grown in an
                ' earlier Z pass, this branch rewrites its mean and rebuilds column 1 as
                ' distributed plus upstream flow before that row feeds its own parent.
                If Not co1 = qi Then
                    movd = frmRedesRamificadas.GridVazoes(1, j1).Value
                    hg = frmRedesRamificadas.GridVazoes(3, j1).Value
                    uI = (movd + hg) / 2
                    uQ = Format(uI, "###0.00")
                    frmRedesRamificadas.GridVazoes(4, j1).Value = uQ
                    movae = frmRedesRamificadas.GridVazoes(2, j1).Value
                    movad1 = movae + hg
                    uD = Format(movad1, "###0.00")
                    frmRedesRamificadas.GridVazoes(1, j1).Value = uD
                End If
                ' Row j1 starts at the node where row Z ends, so its column 1 is added to Z's
                ' column 3. Example: a child with column 1 at 1.00 raises a parent's column 3 from
                ' 0.00 to 1.00.
                If xj = I Then

                    movad = CDec(frmRedesRamificadas.GridVazoes(1, j1).Value)
                    If Not CStr(frmRedesRamificadas.GridVazoes(3, Z).Value) = "" Then
                        mot = frmRedesRamificadas.GridVazoes(3, Z).Value
                    End If
                    uG = mot + movad
                    hg1 = Format(uG, "###0.00")
                    frmRedesRamificadas.GridVazoes(3, Z).Value = hg1
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Re-aligns each row of GridVazoes: when the two-decimal mean of columns 1 and 3 differs from
    ''' column 4, it rebuilds column 1 as column 3 plus column 2 and writes the new mean. Trace:
    ''' columns 1, 2, 3, 4 at 5.00, 1.00, 2.00, 1.50 give a mean of 3.50, which differs; column 1
    ''' becomes 3.00 and column 4 ends at 2.50.
    ''' </summary>
    Sub Confere()
        Dim movd, hg, uD, Qmed, b, movae, movad1 As Double
        Dim K As Integer
        For K = 0 To numt - 1
            movd = Configuração_PV(frmRedesRamificadas.GridVazoes(1, K).Value) 'movd = a jusante
            hg = Configuração_PV(frmRedesRamificadas.GridVazoes(3, K).Value) ' hg = a montante
            Qmed = (movd + hg) / 2 'Q = Vazão usada nos calculos (l/s)
            Qmed = Math.Round(Qmed, 3)
            Dim uD2 As Double
            ' Both sides pass through two-decimal Format and back to Double, so differences beyond
            ' the second decimal are ignored.
            uD2 = Format(Qmed, "###0.00")

            b = Configuração_PV(Math.Round(frmRedesRamificadas.GridVazoes(4, K).Value, 3))
            'b = valor no grid
            uD = Format(b, "###0.00") 'uD é o valor de "b"
            'Se "b" for diferente de "Qmed" então coloca "Qmed" em "4" e modifica também "1"
            If Not uD = uD2 Then
                ' This write of the first mean is replaced once column 1 has been rebuilt below.
                frmRedesRamificadas.GridVazoes(4, K).Value = uD2
                movae = frmRedesRamificadas.GridVazoes(3, K).Value
                ' movae = vazão a montante
                movad1 = frmRedesRamificadas.GridVazoes(2, K).Value
                ' movad1 = vazão em marcha
                movd = movae + movad1
                uD = Format(movd, "###0.00")
                frmRedesRamificadas.GridVazoes(1, K).Value = uD
                movd = Configuração_PV(frmRedesRamificadas.GridVazoes(1, K).Value) 'movd = a jusante
                hg = Configuração_PV(frmRedesRamificadas.GridVazoes(3, K).Value) ' hg = a montante
                Qmed = (movd + hg) / 2 'Q = Vazão usada nos calculos (l/s)
                Qmed = Math.Round(Qmed, 3)
                uD2 = Format(Qmed, "###0.00")
                frmRedesRamificadas.GridVazoes(4, K).Value = uD2
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets levels and pressures in GridPressao from the node levels (cotas) in columns 1 and 2 and
    ''' the head loss in column 7. Columns 3 and 4 receive the level at each row's start and end,
    ''' and columns 5 and 6 the pressure at each. It starts from the highest level, carries each
    ''' row's end level to every row starting at that node, then subtracts the node levels.
    ''' </summary>
    Sub Pressao()
        Dim mum8, mum2, mum4, mum6, hg1 As Double
        Dim x1 As String

        numt = frmRedesRamificadas.Textrecho.Text
        ' maien collects the largest value of columns 1 and 2; mum6 and mum8 are not reset per
        ' row, so each comparison also sees values left from earlier rows.
        Dim maien As Double = 0
        For m = 0 To numt - 1
            mum2 = frmRedesRamificadas.GridPressao(1, m).Value
            mum4 = frmRedesRamificadas.GridPressao(2, m).Value
            If mum2 = mum4 Then mum6 = mum2
            If mum2 > mum4 Then mum6 = mum2
            If mum4 > mum2 Then mum8 = mum4

            If mum6 > mum8 And mum6 > maien Then maien = mum6
            If mum8 > mum6 And mum8 > maien Then maien = mum8
        Next
        For j = 0 To numt - 1
            ' Only rows whose column 1 equals that maximum get it as the starting level in column
            ' 3; if row 0 is not one of them, its column 3 keeps whatever it held.
            If maien = CDec(frmRedesRamificadas.GridPressao(1, j).Value) Then
                frmRedesRamificadas.GridPressao(3, j).Value = (Format(maien, "###0.00"))
            End If
        Next
        ' The first row must have a starting level. If none was set, the form is closed and no pressures
        ' are computed.
        x1 = CStr(frmRedesRamificadas.GridPressao(3, 0).Value)
        If x1 = "" Then
            MsgBox("Entre com valores apropriados para as cotas.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Close()
        Else
            Dim movc1, movs1, cmpig1 As Double
            movc1 = frmRedesRamificadas.GridPressao(3, 0).Value
            movs1 = frmRedesRamificadas.GridPressao(7, 0).Value
            ' The downstream level of the first row is its upstream level minus its head loss in column 7.
            cmpig1 = CDec(movc1 - movs1)
            Dim uC As Double
            uC = Format(cmpig1, "###0.00")
            frmRedesRamificadas.GridPressao(4, 0).Value = uC
            Dim Treco1, Treco2 As Double
            Dim si As Integer
            Dim s1, s2 As Double
            Dim Treco3, Treco4 As Double
            Dim si2 As Integer
            Dim K2 As Integer
            ' Rows are visited in order and column 4 of row si is read as it stands, so a child
            ' must come after its parent to receive an already computed level. Example: a parent
            ' end level of 96.86 and a child loss of 1.20 give the child 96.86 in column 3 and
            ' 95.66 in column 4.
            For si = 0 To numt - 1
                Treco1 = frmRedesRamificadas.GridTrechos(1, si).Value
                Treco2 = frmRedesRamificadas.GridTrechos(2, si).Value
                cmpig1 = frmRedesRamificadas.GridPressao(4, si).Value
                For si2 = 0 To numt - 1
                    Treco3 = frmRedesRamificadas.GridTrechos(1, si2).Value
                    Treco4 = frmRedesRamificadas.GridTrechos(2, si2).Value
                    If Treco2 = Treco3 Then
                        frmRedesRamificadas.GridPressao(3, si2).Value = (Format(cmpig1, "###0.00"))
                        Dim s21 As Double
                        s21 = (frmRedesRamificadas.GridPressao(7, si2).Value)
                        frmRedesRamificadas.GridPressao(4, si2).Value = (Format(CDec(cmpig1 - s21), "###0.00"))
                    End If
                Next
            Next
            ' Trace: column 3 at 100.00, column 7 at 3.14, column 1 at 100.00 and column 2 at
            ' 80.00 give column 4 = 96.86, column 5 = 0.00 and column 6 = 16.86.
            For K2 = 0 To numt - 1
                s1 = frmRedesRamificadas.GridPressao(1, K2).Value
                s2 = frmRedesRamificadas.GridPressao(3, K2).Value
                frmRedesRamificadas.GridPressao(5, K2).Value = Format(Math.Round((s2 - s1), 2), "###0.00")
                ' Este valor é a Pressão (PE). Está alinhado ao trecho, nó de montante.
                mum4 = frmRedesRamificadas.GridPressao(2, K2).Value
                hg1 = frmRedesRamificadas.GridPressao(4, K2).Value
                frmRedesRamificadas.GridPressao(6, K2).Value = Format(Math.Round((hg1 - mum4), 2), "###0.00")
                ' Este valor é a Pressão (PJ), no nó de jusante.
            Next
        End If
    End Sub

    ''' <summary>
    ''' Picks a diameter in mm for each row from the band holding its flow in column 1 of
    ''' GridVazoes, rounded to one decimal. Bands include their lower bound and exclude the upper
    ''' one, so a flow falls in at most one. A negative flow matches no band and leaves both grids
    ''' untouched for that row. It uses numt from an earlier call.
    ''' </summary>
    Sub Caldia()
        frmRedesRamificadas.SSTab1.SelectedIndex = 1 ' Para a página de solução selecionada
        Dim Q, q1 As Double
        Dim K As Integer
        For K = 0 To numt - 1
            Q = (frmRedesRamificadas.GridVazoes(1, K).Value)
            Q = CDec(Q)
            ' Math.Round uses banker's rounding by default, so 0.25 becomes 0.2 and lands in the
            ' 25 mm band, while 10.04 becomes 10.0 and gets 150 mm.
            Q = Math.Round(Q, 1)
            If 0 <= Q And Q < 0.2 Then
                q1 = 20
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                ' The recommended diameter is always written to GridDRecomendado. Column 4 of
                ' GridTrechos (the diameter) receives it only when that cell does not already hold a positive
                ' value.
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 0.2 <= Q And Q < 0.3 Then
                q1 = 25
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 0.3 <= Q And Q < 1.3 Then
                q1 = 50
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 1.3 <= Q And Q < 2 Then
                q1 = 60
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 2 <= Q And Q < 3.6 Then
                q1 = 80
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 3.6 <= Q And Q < 5.9 Then
                q1 = 100
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 5.9 <= Q And Q < 14.6 Then
                q1 = 150
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 14.6 <= Q And Q < 28.3 Then
                q1 = 200
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 28.3 <= Q And Q < 47.9 Then
                q1 = 250
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 47.9 <= Q And Q < 74.2 Then
                q1 = 300
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 74.2 <= Q And Q < 108.2 Then
                q1 = 350
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 108.2 <= Q And Q < 150.8 Then
                q1 = 400
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 150.8 <= Q And Q < 202.8 Then
                q1 = 450
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 202.8 <= Q And Q < 265.1 Then
                q1 = 500
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 265.1 <= Q And Q < 424.1 Then
                q1 = 600
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 424.1 <= Q And Q < 635 Then
                q1 = 700
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 635 <= Q And Q < 904.8 Then
                q1 = 800
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 904.8 <= Q And Q < 1240.5 Then
                q1 = 900
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 1240.5 <= Q And Q < 1649.3 Then
                q1 = 1000
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 1649.3 <= Q And Q < 2714.3 Then
                q1 = 1200
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 2714.3 <= Q And Q < 4156.3 Then
                q1 = 1400
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 4156.3 <= Q And Q < 5036.4 Then
                q1 = 1500
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 5036.4 <= Q And Q < 6031.9 Then
                q1 = 1600
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 6031.9 <= Q And Q < 8397.5 Then
                q1 = 1800
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            If 8397.5 <= Q And Q < 11309.7 Then
                q1 = 2000
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If

            ' Flows beyond the last band keep the largest diameter of the table.
            If Q > 11309.7 Then
                q1 = 2000
                frmRedesRamificadas.GridDRecomendado(1, K).Value = q1
                If frmRedesRamificadas.GridTrechos(4, K).Value > 0 Then
                    Continue For
                End If
                frmRedesRamificadas.GridTrechos(4, K).Value = q1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Marks in red each velocity that exceeds 0.6 + 1.5 × diameter in metres: 100 mm gives a limit
    ''' of 0.75 m/s, so 1.27 m/s is flagged. It only sets the colour and never clears it, and it
    ''' reads velocities and numt that CalUmax leaves.
    ''' </summary>
    Sub ClassUmax()
        Dim ums As Integer
        Dim prpa As Double
        For j = 0 To numt - 1
            ' ums is Integer, so a fractional diameter is rounded before the limit is computed.
            ums = frmRedesRamificadas.GridTrechos(4, j).Value 'ums = diâmetro (mm)
            Dim ums2 As Double
            ums2 = (0.6 + (1.5 * (ums / 1000))) 'ums2 = U máx
            prpa = frmRedesRamificadas.GridVelocidade(1, j).Value
            If prpa > ums2 Then
                frmRedesRamificadas.GridVelocidade(1, j).Style.BackColor = Color.Red
            End If
        Next
    End Sub
    ''' <summary>
    ''' Computes V = 4Q/(πD²) per row from column 1 of GridVazoes in l/s and the diameter in mm,
    ''' both converted to SI. Example: 10 l/s in 100 mm gives 0.01 × 4 / (π × 0.01) ≈ 1.27 m/s. The
    ''' diameter divides the flow, so it needs the positive values Caldia writes into empty or zero
    ''' cells.
    ''' </summary>
    Sub CalUmax()
        numt = frmRedesRamificadas.Textrecho.Text
        frmRedesRamificadas.SSTab1.SelectedIndex = 1
        Dim VQ As Double
        Dim Q As Double
        Dim Diam As Double
        For H = 0 To numt - 1
            Diam = frmRedesRamificadas.GridTrechos(4, H).Value
            Q = frmRedesRamificadas.GridVazoes(1, H).Value
            VQ = Q / 1000 * 4 / (3.141592654 * (Diam / 1000) ^ 2)
            VQ = Math.Round(VQ, 2)
            Dim uV As Double
            uV = Format(VQ, "###0.00")
            frmRedesRamificadas.GridVelocidade(1, H).Value = uV ' Posiciona o valor da velocidade no grid
        Next H
    End Sub

    ''' <summary>
    ''' Marks in yellow each pressure in columns 5 and 6 below 10 or above 50; the bounds themselves
    ''' pass, so 0.00 is flagged and 16.86 is not. Like ClassUmax it never clears a colour, and it
    ''' reads the pressures Pressao writes.
    ''' </summary>
    Sub ClassPres()
        Dim Pre As Double
        For K As Integer = 0 To numt - 1
            frmRedesRamificadas.SSTab1.SelectedIndex = 3
            Pre = frmRedesRamificadas.GridPressao(5, K).Value
            If Pre > 50 Then
                frmRedesRamificadas.GridPressao(5, K).Style.BackColor = Color.Yellow
            End If
            If Pre < 10 Then
                frmRedesRamificadas.GridPressao(5, K).Style.BackColor = Color.Yellow
            End If
            Pre = frmRedesRamificadas.GridPressao(6, K).Value
            If Pre > 50 Then
                frmRedesRamificadas.GridPressao(6, K).Style.BackColor = Color.Yellow
            End If
            If Pre < 10 Then
                frmRedesRamificadas.GridPressao(6, K).Style.BackColor = Color.Yellow
            End If
        Next
    End Sub


    'Rotinas dos RadioButtons da aba calcular
    Sub roterro1()
        ' A non-numeric C resets the box to 60 without moving focus. The range test below compares
        ' Text with numbers by converting it to Double, which is why the numeric test must come
        ' first.
        If Not IsNumeric(frmRedesRamificadas.Textc.Text) Then
            MsgBox("Entre com valores apropriados para C. Valores entre 60 e 140.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Textc.Text = 60
            Exit Sub
        End If

        If frmRedesRamificadas.Textc.Text < 60 Or frmRedesRamificadas.Textc.Text > 140 Then
            MsgBox("Entre com valores apropriados para C. Valores entre 60 e 140.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Textc.Focus()
            frmRedesRamificadas.Textc.Text = 60
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Checks roughness, then temperature, and stops at the first failure, so one call shows at
    ''' most one message and the temperature is only checked once e is valid. Non-numeric or
    ''' out-of-range roughness resets the box to 0.0015.
    ''' </summary>
    Sub roterro2()
        Dim x1 As Double

        If Not IsNumeric(Configuração_PV(frmRedesRamificadas.Texte.Text)) Then
            MsgBox("Entre com valores apropriados para e. Valores entre 0.0015 e 13.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Texte.Text = 0.0015
            Exit Sub
        End If
        x1 = Configuração_PV(frmRedesRamificadas.Texte.Text)

        If x1 < 0.0015 Or x1 > 13 Then
            MsgBox("Entre com valores apropriados para e. Valores entre 0.0015 e 13.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Texte.Focus()
            frmRedesRamificadas.Texte.Text = 0.0015
            Exit Sub
        End If

        ' SelectedIndex -1 means no item of tempa is chosen; the text is set to 20 and the routine
        ' exits.
        If frmRedesRamificadas.tempa.SelectedIndex = -1 Then
            MsgBox("Selecione a temperatura da água. A mais indicada é de 20 graus C.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.tempa.Text = 20
            Exit Sub
        End If

    End Sub
End Module
