Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the inputs of the chosen culvert, classifies the flow and writes results, figure and
    ''' report. opcao_tipo 1 to 3 are circular with one, two and three barrels, as the per-barrel
    ''' discharges h, h/2 and h/3 show. Values 4 to 6 are box sections read as width and height.
    ''' opcao_condição 1 runs the pressurised check; 2 runs the open-channel check and, when that
    ''' capacity is exceeded, the orifice check. Every path ends after the report, or at Final_Baixa
    ''' or Final_Alta.
    ''' </summary>
    Sub Calculo_bueiros()
        ' i holds the diameter in every circular branch, read from txtbueiro5 after
        ' Configuração_PV_bueiros has rewritten that box. The box branches read width and height
        ' into Larg and Alt instead and never assign i.
        Dim i As Single
        ' J has three roles in turn. After a coarse scan it is the whole degree with the smallest
        ' residual. During refinement it is an offset in units of the current step. In the box
        ' branches it is the counter over polynomial coefficients. Each stage overwrites the
        ' previous value, so a stage can use J only after setting it itself.
        Dim J As Double
        ' Larg_sup receives the free-surface width from Largura_Superficial. Only the
        ' critical-depth searches use it, passing it to Crítico together with the wetted area at
        ' the same angle.
        Dim Larg_sup As Single
        ' Ta changes meaning along a branch. In the pressurised check it is the per-barrel
        ' discharge. In the channel check it is the admissible discharge, scaled for the barrel
        ' count. Before Altura_de_carga it is the per-barrel discharge again. Qp is the discharge
        ' each depth search matches, h divided by the barrel count. Example: three barrels with h
        ' = 5.4 m³/s give Ta = 2.0 m³/s for the head but Qp = 1.8 m³/s for the depths.
        Dim Ie, Hc, Inf_s, De, Alt, B, Larg, h, Hm, Tu, Pa, Tan, z, Ta, Altura_total, Yn, Yc, Prof_montante, V2g, R, Area_secao, Qp As Single
        Dim Variavel As String
        ' Teta, Ang_inf, Ang_sup and Ang_base are central angles in degrees. UU first holds the
        ' smallest coarse residual that Minimo returns. It then becomes the divisor that sets the
        ' refinement step, from 10 up to 10^8. PCONT and AH are Double counters over array slots,
        ' so the angle arithmetic they feed stays in Double.
        Dim Ang_sup, Q, PCONT, UU, Teta, Pontos, AH, Ang_inf, Ang_base As Double
        ' Indices 0 to 360: one slot per whole degree plus slot 0 for the empty section. The
        ' refinement passes reuse slots 0 to 9, and the side probes reuse 0 and 1.
        Dim AA(361) As Single
        ' Dif holds the latest residual |Qp - Q|, or the smaller probe residual that each Select
        ' Case tests. A is the wetted area from the latest Área call, and later velocity steps
        ' read it without recomputing it. D7 counts refinement passes. op, An, CH, VH and DH carry
        ' values between the polynomial helpers in the box branches.
        Dim Dif, A, D7, op, CH, VH, DH, An As Single
        ' PH receives Grau_Calculo's result and is passed straight on to LimSuperior.
        Dim PH As Short
        ' Qm is the check discharge of the box channel branches. It is Manning evaluated at the
        ' polynomial depth and compared with Qp to decide whether Bisseção has to run.
        Dim Qm As Single
        ' Only Ds(1) and Ds(2) are written. The Bisseção calls receive the array together with the
        ' starting index 1.
        Dim Ds(2) As Single
        ' Style does double duty. It carries the MsgBox style as text. In the two- and
        ' three-barrel pressurised checks it also carries the full-pipe area as text for
        ' Velocidade_bueiro.
        Dim titulo, mens, Style As String
        ' Pm is the wetted perimeter passed to Raio_Hidráulico. y3 is the left-hand side of the
        ' rectangular depth polynomial in the box branches.
        Dim Pm, y3 As Single
        ' Each index is a power of the depth. Entries that are never assigned stay zero, since
        ' local arrays start at zero on every call.
        Dim invBeta(11), Beta8(11) As Single
        ' Variavel1 and Msg_Apresent1 to Msg_Apresent6 are the caption texts passed to
        ' Apresentacao4. An empty string marks a row the current layout does not use.
        Dim Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6 As String
        ' Dn is the ratio Yn / i that the circular depth warnings test. It is Double, so the 0.8
        ' and 1 bounds are compared in Double precision.
        Dim Dn As Double

        ' An opcao_tipo, opcao_material or opcao_condição value with no matching Case drops out of
        ' these Selects into Final_Baixa. That path shows the upstream-head message and sets
        ' controleBueiros to 1 with nothing computed.
        Select Case opcao_tipo
            ' Single circular barrel. Every discharge in this branch is the full h, with no
            ' division by a barrel count or a capacity factor.
            Case 1
                ' Materials 1 and 2 run identical code in every case. opcao_material reaches the
                ' calculation only as an argument to Tipo_de_bueiro, whose returned text opens the
                ' results and the figure.
                Select Case opcao_material
                    Case 1, 2
                        ' Condition 1 reads nine boxes, including the entrance and exit
                        ' coefficients and the stilling-basin depth. Condition 2 reads six boxes
                        ' and never consults those three.
                        Select Case opcao_condição
                            ' Pressurised check. The barrel runs full, so area and hydraulic
                            ' radius come straight from the diameter and no depth search is
                            ' needed.
                            Case 1
                                ' Each box is rewritten with what Configuração_PV_bueiros returns
                                ' before CSng reads it, so the form shows the values the
                                ' calculation used. CSng raises InvalidCastException on text it
                                ' cannot parse, so the returned text has to be numeric.
                                txtCoef_entrada.Text = CStr(Configuração_PV_bueiros(txtCoef_entrada.Text))
                                txtCoef_saida.Text = CStr(Configuração_PV_bueiros(txtCoef_saida.Text))
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                De = CSng(txtCoef_entrada.Text) 'Coeficiente de Entrada
                                z = CSng(txtCoef_saida.Text) 'Coeficiente de Saida
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                i = CSng(txtbueiro5.Text) 'Diâmetro do bueiro
                                ' Pa is the limit that the computed upstream depth, or the total
                                ' upstream height in the orifice checks, must stay strictly under.
                                ' Every successful path compares against it before it writes any
                                ' result.
                                Pa = CSng(txtbueiro6.Text)
                                ' Tan is read only under condition 1, where Profundidade_montante
                                ' takes it as its first argument, and where it is also shown in
                                ' the results.
                                Tan = CSng(txtbueiro7.Text) 'Profundidade do tanque de calma
                                ' Funcionamento_bueiro, Regime_bueiro and tipoCanal are not
                                ' declared in this method. Values written to them therefore
                                ' outlive the call. Funcionamento_bueiro is also passed explicitly
                                ' to the results and figure calls.
                                Funcionamento_bueiro = "Conduto Forçado"
                                ' Single barrel: the whole design discharge passes through one
                                ' section.
                                Ta = h
                                ' Full circular pipe: R = A/P = (π·D²/4)/(π·D) = D/4. For D = 1.2
                                ' m, R = 0.30 m and the area below is 1.131 m².
                                R = i / 4
                                Area_secao = 3.141592654 * i ^ 2 / 4
                                ' The single-barrel case calls Velocidade with the discharge and
                                ' the area. The multi-barrel and box pressurised checks use
                                ' Velocidade_bueiro for the same step.
                                V2g = Velocidade(h, Area_secao)
                                ' Only this pressurised path reads the entrance and exit
                                ' coefficients. Loss and velocity both use the full-section R and
                                ' area.
                                Ie = Perda_de_carga(De, z, R, V2g, B, Tu)
                                ' Profundidade_montante combines the stilling-basin depth, the
                                ' slope, the downstream level and the loss just computed. That
                                ' loss must be in Ie before this call, and the order of the two
                                ' lines cannot be swapped.
                                Prof_montante = Profundidade_montante(Tan, Hm, Tu, Ie)
                                ' Only an upstream depth strictly below Pa passes. A depth equal
                                ' to Pa goes to Final_Baixa.
                                If Prof_montante < Pa Then
                                    ' The last argument is 0 for circular sections. The box cases
                                    ' pass the height there and the width in the first slot.
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Perda de carga (m)"
                                    Msg_Apresent3 = "Profundidade montante (m)"
                                    Msg_Apresent4 = "Velocidade do Escoamento (m/s)"
                                    Msg_Apresent5 = ""
                                    Msg_Apresent6 = ""
                                    ' Captions go first, results second, figure third and report
                                    ' last on every successful path in this method.
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' Zeros fill slots this layout does not use. Math.Round on
                                    ' four decimals defaults to round-half-to-even and affects
                                    ' only the displayed values.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Ie, 4), System.Math.Round(Prof_montante, 4), System.Math.Round(Tan, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), System.Math.Round(Pa, 4), 0, System.Math.Round(V2g, 4), 0)
                                    ' The pressurised figure gets zeros in the regime, head and
                                    ' size slots, which the channel and orifice paths fill with
                                    ' values.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, 0, 0)
                                    ' Relatório_bueiros takes no arguments. It runs last, after
                                    ' captions, results and figure have been set.
                                    Relatório_bueiros()
                                    ' Without Exit Sub, execution would run on past End Select
                                    ' into Final_Baixa, and its failure message and flag would
                                    ' follow a valid result.
                                    Exit Sub
                                Else
                                    ' An upstream depth at or above Pa leaves with no results
                                    ' written in this call.
                                    GoTo Final_Baixa
                                End If

                            ' Open-channel check. It classifies the slope and compares the
                            ' discharge with the admissible one. It then either reports
                            ' uniform-flow and critical depths, or continues below with the
                            ' orifice check.
                            Case 2
                                ' Only the six boxes this condition uses are passed through
                                ' Configuração_PV_bueiros. The coefficient boxes and txtbueiro7
                                ' keep whatever text they held.
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                i = CSng(txtbueiro5.Text) 'Diâmetro do bueiro
                                Pa = CSng(txtbueiro6.Text)
                                Inf_s = Declividade_critica_bueiros(B, i, opcao_tipo, 0)
                                ' A slope equal to the critical slope is classed as supercritical.
                                ' The trailing 0 in the call above marks a circular section, where
                                ' box cases pass the width.
                                If Hm < Inf_s Then
                                    Regime_bueiro = "Subcrítico"
                                    ' Regime_bueiro is assigned before the call because
                                    ' Vazao_admissivel_bueiros receives it as an argument. The
                                    ' admissible discharge therefore depends on the regime just
                                    ' chosen, and moving the assignment below the call would pass
                                    ' the previous run's regime.
                                    Ta = Vazao_admissivel_bueiros(i, Hm, B, opcao_tipo, Regime_bueiro, 0)
                                    ' tipoCanal receives the same text as Regime_bueiro, and both
                                    ' remain set after this method returns.
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Ta = Vazao_admissivel_bueiros(i, Hm, B, opcao_tipo, Regime_bueiro, 0)
                                    tipoCanal = "Supercrítico"
                                End If
                                ' A discharge equal to the admissible one still counts as
                                ' open-channel flow. Above it, execution falls past this block
                                ' into the orifice check.
                                If h <= Ta Then
                                    Funcionamento_bueiro = "Canal"
                                    ' One barrel carries the whole discharge, so the depth
                                    ' searches match h itself.
                                    Qp = h
                                    ' Slot 0 stands for an empty section. It carries no flow, so
                                    ' its residual is Qp itself. The coarse scan fills slots 1 to
                                    ' 360, one per whole degree of the central angle Teta.
                                    AA(0) = Qp
                                    For PCONT = 1 To 360
                                        Teta = PCONT
                                        ' Each degree goes through the same chain: area, wetted
                                        ' perimeter, hydraulic radius and Manning discharge. A
                                        ' change to any of these helpers therefore changes every
                                        ' circular search in this method alike.
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        ' Manning receives the roughness B, the slope Hm and the
                                        ' mode text "Vazão". The residual against Qp is stored
                                        ' unsigned, so the scan finds where the discharge curve
                                        ' meets Qp from either side.
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    ' The loop below keeps the last degree whose residual equals
                                    ' the minimum, so a tie resolves to the larger angle. If Qp
                                    ' exceeds every discharge Manning returns over the scan, the
                                    ' smallest residual sits at the angle of the largest returned
                                    ' discharge, not at a full pipe.
                                    UU = Minimo(AA, 360)
                                    For AH = 0 To 360
                                        ' Slots 1 to 360 already hold absolute values, so Math.Abs
                                        ' here does not change the comparison. Equality is exact
                                        ' against the value Minimo returned.
                                        If UU = System.Math.Abs(AA(AH)) Then J = AH
                                    Next AH
                                    ' Probe 0.1° on each side of J. A better lower probe means the
                                    ' root lies in the degree below J, so the fine scan starts at
                                    ' J - 1. Otherwise it starts at J, and the ten tenths it scans
                                    ' cover J to J + 0.9.
                                    Ang_inf = J - 0.1
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    ' Slot 0 now takes the lower probe residual. The coarse values
                                    ' in slots 2 onward stay in AA but are not read again, because
                                    ' the next Minimo call looks only at slots 0 and 1.
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    Ang_sup = J + 0.1
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    Dif = Minimo(AA, 1)
                                    ' If both probes give the same residual, the first Case
                                    ' matches. The fine scan then starts one degree lower, at J -
                                    ' 1.
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            ' Example: J = 120 and the 119.9 probe is closer, so
                                            ' Teta = 119 and the first fine pass scans 119.0 to
                                            ' 119.9.
                                            Teta = J - 1
                                        Case System.Math.Abs(AA(1))
                                            ' Example: J = 120 and the 120.1 probe is closer, so
                                            ' Teta = 120 and the first fine pass scans 120.0 to
                                            ' 120.9.
                                            Teta = J
                                    End Select
                                    ' Decimal refinement of the root. Each pass scans ten points
                                    ' with a step of 1/UU starting at Ang_base. It then probes one
                                    ' tenth of a step on either side of the best point, keeps the
                                    ' side that holds the root and divides the step by ten.
                                    ' Example: J = 57 and the 56.9 probe wins, so Ang_base = 56.
                                    ' The first pass scans 56.0 to 56.9 and finds 56.7 best. It
                                    ' probes 56.69 and 56.71, and if 56.71 wins, the next pass
                                    ' scans 56.70 to 56.79. Eight passes take UU from 10 to 10^8,
                                    ' so the last pass steps 1e-8 degree.
                                    Ang_base = Teta
                                    D7 = 0
                                    ' Each search starts from UU = 10. A finished search leaves UU
                                    ' at 10^9 after its eighth multiplication, and the next coarse
                                    ' Minimo call overwrites UU with a residual.
                                    UU = 10
                                    For D7 = 1 To 8
                                        For PCONT = 0 To 9
                                            ' PCONT / UU is the offset of the point in degrees.
                                            ' With UU = 1000 the ten points sit 0.000 to 0.009
                                            ' above Ang_base.
                                            Teta = Ang_base + PCONT / UU
                                            A = Área(Teta, i, 0, "Circular")
                                            Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                            R = Raio_Hidráulico(A, Pm)
                                            Q = Manning(B, A, R, Hm, "Vazão")
                                            Dif = System.Math.Abs(Qp - Q)
                                            ' Only slots 0 to 9 are rewritten each pass. Higher
                                            ' slots keep coarse residuals that Minimo(AA, 9) never
                                            ' reads.
                                            AA(PCONT) = Dif
                                        Next PCONT
                                        ' Pontos is the smallest of the ten residuals of this
                                        ' pass. A, R and Dif are Single, so late passes can give
                                        ' neighbouring points identical residuals. The loop below
                                        ' then keeps the highest index among them.
                                        Pontos = Minimo(AA, 9)
                                        For AH = 0 To 9
                                            ' From here on J holds an offset from Ang_base in
                                            ' units of the current step, not an absolute angle as
                                            ' it did after the coarse scan.
                                            If Pontos = AA(AH) Then J = AH / UU
                                        Next AH
                                        ' The probes sit one tenth of the current step either side
                                        ' of the best point. Example: UU = 100 and J = 0.03 put
                                        ' them at Ang_base + 0.029 and Ang_base + 0.031.
                                        Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                        A = Área(Ang_inf, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        AA(0) = System.Math.Abs(Qp - Q)
                                        ' A residual of 1e-6 m³/s or less at either probe stops
                                        ' the passes early, with that probe angle in Teta.
                                        If AA(0) <= 0.000001 Then
                                            Teta = Ang_inf
                                            Exit For
                                        End If
                                        Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                        A = Área(Ang_sup, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        AA(1) = System.Math.Abs(Qp - Q)
                                        If AA(1) <= 0.000001 Then
                                            Teta = Ang_sup
                                            Exit For
                                        End If
                                        ' Only the two probe slots are compared. The ten-point
                                        ' scan has already fixed J, and this comparison only
                                        ' decides which neighbouring step the next pass covers.
                                        Dif = Minimo(AA, 1)
                                        Select Case Dif
                                            Case System.Math.Abs(AA(0))
                                                ' Lower probe wins: step back one full step from the
                                                ' best point, so the next, ten times finer scan
                                                ' covers best - 1/UU up to best - 1/(10·UU). Upper
                                                ' probe wins: start at the best point and cover the
                                                ' step above it. If both residuals are equal the
                                                ' first Case matches and the lower side is taken.
                                                Ang_base = Ang_base + J - 1 / UU
                                            Case System.Math.Abs(AA(1))
                                                Ang_base = Ang_base + J
                                        End Select
                                        ' These lines evaluate the section at the new base. The
                                        ' next pass recomputes the same point as its PCONT = 0
                                        ' entry, so inside the loop their results are not read
                                        ' again. After the final pass they leave A, and the
                                        ' discharge residual, at Ang_base.
                                        A = Área(Ang_base, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        ' The step shrinks tenfold per pass: 0.1° in the first
                                        ' pass, 0.01° in the second, and down to 1e-8° in the
                                        ' eighth.
                                        UU = UU * 10
                                    Next D7
                                    ' The depth is taken from Ang_base. An angle that an early
                                    ' exit stored in Teta is replaced here.
                                    Teta = Ang_base
                                    ' Depth of a circular segment from its central angle: y =
                                    ' (D/2)·(1 - cos(θ/2)). θ/2 is converted to radians as
                                    ' Teta·π/360. For D = 1.0 m, Teta = 180 gives 0.50 m and Teta
                                    ' = 240 gives 0.75 m.
                                    Yn = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                    ' A is recomputed at the final angle. An early exit would
                                    ' otherwise leave it at a probe angle, and the velocity would
                                    ' not match Yn.
                                    A = Área(Teta, i, 0, "Circular")
                                    ' Velocity of the uniform flow, from the per-barrel discharge
                                    ' and the wetted area at the angle just found.
                                    V2g = Velocidade(Qp, A)

                                    ' Qp is set again before the critical search, and the critical
                                    ' discharges from Crítico are matched against it.
                                    Qp = h
                                    AA(0) = Qp
                                    ' The critical search stops at 359°, because at 360° the
                                    ' free-surface width of a circle closes to zero. Slot 0 was
                                    ' set to Qp again just above, and the index loop below looks
                                    ' only at slots 0 to 359.
                                    For PCONT = 1 To 359
                                        Teta = PCONT
                                        A = Área(Teta, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Teta, i, 0, "Circular")
                                        ' Crítico receives the area and surface width at the same
                                        ' angle and the mode text "Vazão". Its residual against Qp
                                        ' is minimised by the same coarse scan and refinement as
                                        ' the Manning search.
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    ' The upper index 359 keeps slot 360, still holding the
                                    ' Manning scan's residual, out of the minimum.
                                    UU = Minimo(AA, 359)
                                    For AH = 0 To 359
                                        If UU = System.Math.Abs(AA(AH)) Then J = AH
                                    Next AH
                                    Ang_inf = J - 0.1
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Larg_sup = Largura_Superficial(Ang_inf, i, 0, "Circular")
                                    Q = Crítico(A, Larg_sup, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    Ang_sup = J + 0.1
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Larg_sup = Largura_Superficial(Ang_sup, i, 0, "Circular")
                                    Q = Crítico(A, Larg_sup, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Teta = J - 1
                                        Case System.Math.Abs(AA(1))
                                            Teta = J
                                    End Select
                                    ' The refinement below is the same as in the normal-depth
                                    ' search. Largura_Superficial and Crítico replace
                                    ' Perímetro_Molhado and Manning.
                                    Ang_base = Teta
                                    D7 = 0
                                    UU = 10
                                    ' Unlike the normal-depth search, no Teta = Ang_base follows
                                    ' this loop, so Yc uses the last value written to Teta. After
                                    ' an early exit that is the probe angle. After all eight
                                    ' passes it is the last point of the final scan, 9·10^-8
                                    ' degree above that pass's Ang_base.
                                    For D7 = 1 To 8
                                        For PCONT = 0 To 9
                                            Teta = Ang_base + PCONT / UU
                                            A = Área(Teta, i, 0, "Circular")
                                            Larg_sup = Largura_Superficial(Teta, i, 0, "Circular")
                                            Q = Crítico(A, Larg_sup, "Vazão")
                                            Dif = System.Math.Abs(Qp - Q)
                                            AA(PCONT) = Dif
                                        Next PCONT
                                        Pontos = Minimo(AA, 9)
                                        For AH = 0 To 9
                                            If Pontos = AA(AH) Then J = AH / UU
                                        Next AH
                                        Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                        A = Área(Ang_inf, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_inf, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        AA(0) = System.Math.Abs(Qp - Q)
                                        If AA(0) <= 0.000001 Then
                                            Teta = Ang_inf
                                            Exit For
                                        End If
                                        Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                        A = Área(Ang_sup, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_sup, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        AA(1) = System.Math.Abs(Qp - Q)
                                        If AA(1) <= 0.000001 Then
                                            Teta = Ang_sup
                                            Exit For
                                        End If
                                        Dif = Minimo(AA, 1)
                                        Select Case Dif
                                            Case System.Math.Abs(AA(0))
                                                Ang_base = Ang_base + J - 1 / UU
                                            Case System.Math.Abs(AA(1))
                                                Ang_base = Ang_base + J
                                        End Select
                                        A = Área(Ang_base, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_base, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        UU = UU * 10
                                    Next D7
                                    ' Critical depth by the same segment formula, from the angle
                                    ' the critical search left in Teta.
                                    Yc = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                    ' The channel layout has six captions, against four in the
                                    ' pressurised layout, and the same six appear in every
                                    ' circular channel report.
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Declividade crítica (m/m)"
                                    Msg_Apresent3 = "Profundidade crítica (m)"
                                    Msg_Apresent4 = "Vazão admissível (m³/s)"
                                    Msg_Apresent5 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent6 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' Critical slope, critical depth and admissible discharge come
                                    ' first, and the velocity is the last argument. Every channel
                                    ' report in this method keeps this argument order.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Inf_s, 4), System.Math.Round(Yc, 4), System.Math.Round(Ta, 4), System.Math.Round(Yn, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), 0, System.Math.Round(Pa, 4), System.Math.Round(V2g, 4))
                                    ' Example: D = 1.2 m and Yn = 0.9 m give Dn = 0.75 and no
                                    ' warning, while Yn = 1.0 m gives Dn ≈ 0.833 and the warning.
                                    Dn = Yn / i
                                    ' And binds tighter than Or, so this reads as Yn above the
                                    ' diameter, or Yn between 80 % and 100 % of it. The message
                                    ' therefore appears from 0.8·D upward. For D = 1.0 m, Yn =
                                    ' 0.85 m gives Dn = 0.85 and shows it.
                                    If i < Yn Or Dn >= 0.8 And Dn <= 1 Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        ' vbInformation is turned into text here. Because Option
                                        ' Strict is Off, MsgBox converts that text back to the
                                        ' style value.
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        ' Depth and velocity are the fifth and sixth captions of
                                        ' this layout, whose rows are blanked here. This must come
                                        ' after the results call, which would otherwise write them
                                        ' again.
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' The channel figure receives Regime_bueiro in its third slot,
                                    ' where the pressurised figure passes 0.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    ' Exit Sub keeps the orifice check below from running after a
                                    ' channel result has been written.
                                    Exit Sub
                                End If
                                ' Orifice check. Ta is overwritten with the per-barrel discharge
                                ' that Altura_de_carga turns into a head; it no longer holds the
                                ' admissible value.
                                Ta = h
                                ' Altura_de_carga receives the barrel type and, as in the other
                                ' circular calls, 0 in the width slot. The head therefore depends
                                ' on the per-barrel discharge and the diameter only.
                                Hc = Altura_de_carga(Ta, i, opcao_tipo, 0)
                                ' Hc is counted from the culvert axis, per its caption, so half
                                ' the diameter is added to give the total upstream height.
                                ' Example: Hc = 0.9 m and D = 1.0 m give 1.4 m.
                                Altura_total = Hc + i / 2
                                ' The uniform-flow depth is found again for the report, by the
                                ' same coarse scan and decimal refinement as in the channel
                                ' branch.
                                Qp = h
                                ' In this branch the channel search has not run, so AA(0) still
                                ' holds the 0 it was created with. Without this line slot 0 would
                                ' be the minimum, and the scan would settle on J = 0, the empty
                                ' section.
                                AA(0) = Qp
                                For PCONT = 1 To 360
                                    Teta = PCONT
                                    A = Área(Teta, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    AA(PCONT) = Dif
                                Next PCONT
                                UU = Minimo(AA, 360)
                                For AH = 0 To 360
                                    If UU = System.Math.Abs(AA(AH)) Then J = AH
                                Next AH
                                ' The probes, refinement and early exits below follow the channel
                                ' branch step for step, with Qp = h.
                                Ang_inf = J - 0.1
                                A = Área(Ang_inf, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(0) = System.Math.Abs(Qp - Q)
                                Ang_sup = J + 0.1
                                A = Área(Ang_sup, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(1) = System.Math.Abs(Qp - Q)
                                Dif = Minimo(AA, 1)
                                Select Case Dif
                                    Case System.Math.Abs(AA(0))
                                        Teta = J - 1
                                    Case System.Math.Abs(AA(1))
                                        Teta = J
                                End Select
                                Ang_base = Teta
                                D7 = 0
                                UU = 10
                                For D7 = 1 To 8
                                    For PCONT = 0 To 9
                                        Teta = Ang_base + PCONT / UU
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    Pontos = Minimo(AA, 9)
                                    For AH = 0 To 9
                                        If Pontos = AA(AH) Then J = AH / UU
                                    Next AH
                                    Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    If AA(0) <= 0.000001 Then
                                        Teta = Ang_inf
                                        Exit For
                                    End If
                                    Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    If AA(1) <= 0.000001 Then
                                        Teta = Ang_sup
                                        Exit For
                                    End If
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Ang_base = Ang_base + J - 1 / UU
                                        Case System.Math.Abs(AA(1))
                                            Ang_base = Ang_base + J
                                    End Select
                                    A = Área(Ang_base, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    UU = UU * 10
                                Next D7
                                ' Setting Teta to Ang_base keeps Yn tied to the last base angle
                                ' even after an early exit.
                                Teta = Ang_base
                                Yn = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                ' Only a total height strictly below Pa is treated as orifice
                                ' flow. Anything else goes to Final_Baixa.
                                If Altura_total < Pa Then
                                    Funcionamento_bueiro = "Orifício"
                                    ' The velocity reuses A from the last area evaluation of the
                                    ' search. That is the area at Ang_base after a full run, or at
                                    ' a probe angle after an early exit.
                                    V2g = Velocidade(Qp, A)
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Carga a partir do eixo da obra (m)"
                                    Msg_Apresent3 = "Altura total do NA a montante (m)"
                                    Msg_Apresent4 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent5 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' The orifice layout shows head, total height, depth and
                                    ' velocity in that order. Pa, Tu, the diameter and Tu again
                                    ' fill the remaining slots.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Hc, 4), System.Math.Round(Altura_total, 4), System.Math.Round(Yn, 4), System.Math.Round(V2g, 4), System.Math.Round(Pa, 4), System.Math.Round(Tu, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), 0)
                                    ' Example: D = 1.0 m with Yn = 0.82 m gives Dn = 0.82, so the
                                    ' warning appears and the fifth and sixth labels are blanked.
                                    Dn = Yn / i
                                    If i < Yn Or Dn >= 0.8 And Dn <= 1 Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        ' Depth and velocity are the fourth and fifth captions
                                        ' here, one row above the channel layout, so labels 5 and
                                        ' 6 are blanked instead of 6 and 7.
                                        lblResposta5_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' A head of no more than 1.2 times the radius, 0.6·D, is
                                    ' flagged as the transition between channel and orifice flow.
                                    ' The results stay as computed. For D = 1.0 m the limit is
                                    ' 0.60 m.
                                    If Hc <= 1.2 * i / 2 Then
                                        mens = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                    End If
                                    ' The orifice figure receives the head and the diameter. For
                                    ' one circular barrel the regime slot is 0, while the other
                                    ' orifice figures pass Regime_bueiro.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, Hc, i)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Baixa
                                End If
                        End Select
                End Select
            ' Two circular barrels. Capacity and head use the factor 1.9, while depths use half of
            ' h.
            Case 2
                ' As for one barrel, materials 1 and 2 share the same code.
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            ' The two-barrel pressurised check mirrors the single-barrel one. Only
                            ' the discharge per barrel and the velocity helper differ.
                            Case 1
                                txtCoef_entrada.Text = CStr(Configuração_PV_bueiros(txtCoef_entrada.Text))
                                txtCoef_saida.Text = CStr(Configuração_PV_bueiros(txtCoef_saida.Text))
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                De = CSng(txtCoef_entrada.Text) 'Coeficiente de Entrada
                                z = CSng(txtCoef_saida.Text) 'Coeficiente de Saida
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                i = CSng(txtbueiro5.Text) 'Diâmetro do bueiro
                                Pa = CSng(txtbueiro6.Text)
                                Tan = CSng(txtbueiro7.Text) 'Profundidade do tanque de calma
                                Funcionamento_bueiro = "Conduto Forçado"
                                ' Two barrels: the pressurised check carries h/1.9 per barrel
                                ' rather than h/2. Example: h = 3.8 m³/s gives 2.0 m³/s.
                                Ta = h / 1.9
                                R = i / 4
                                ' Style carries the full-section area, π·D²/4, as text into
                                ' Velocidade_bueiro. Option Strict Off lets the call convert it
                                ' back.
                                Style = CStr(3.141592654 * i ^ 2 / 4)
                                ' Velocidade_bueiro takes the per-barrel discharge, the area text,
                                ' two zero slots, the operating-condition text and a final zero.
                                V2g = Velocidade_bueiro(Ta, Style, 0, 0, Funcionamento_bueiro, 0)
                                ' Perda_de_carga sees the per-barrel velocity. The loss and the
                                ' upstream depth therefore describe one barrel carrying h/1.9.
                                Ie = Perda_de_carga(De, z, R, V2g, B, Tu)
                                Prof_montante = Profundidade_montante(Tan, Hm, Tu, Ie)
                                If Prof_montante < Pa Then
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Perda de carga (m)"
                                    Msg_Apresent3 = "Profundidade montante (m)"
                                    Msg_Apresent4 = "Velocidade do Escoamento (m/s)"
                                    Msg_Apresent5 = ""
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Ie, 4), System.Math.Round(Prof_montante, 4), System.Math.Round(Tan, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), System.Math.Round(Pa, 4), 0, System.Math.Round(V2g, 4), 0)
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Baixa
                                End If
                            ' Two-barrel open-channel check. The depth searches here do not end in
                            ' their own report. The channel path jumps to Final_Regular, and the
                            ' orifice path jumps to Orificio_duplo.
                            Case 2
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                i = CSng(txtbueiro5.Text) 'Diâmetro do bueiro
                                Pa = CSng(txtbueiro6.Text)
                                ' The critical slope depends on roughness, diameter and barrel
                                ' type only. The discharge does not enter this call.
                                Inf_s = Declividade_critica_bueiros(B, i, opcao_tipo, 0)
                                If Hm < Inf_s Then
                                    Regime_bueiro = "Subcrítico"
                                    ' Vazao_admissivel_bueiros returns the capacity of one barrel
                                    ' here, and the factor 1.9 is applied on the next line.
                                    Ta = Vazao_admissivel_bueiros(i, Hm, B, opcao_tipo, Regime_bueiro, 0)
                                    ' The admissible discharge of one barrel is scaled by 1.9, so
                                    ' that h, the total for both barrels, is compared with a
                                    ' total. Example: 1.20 m³/s per barrel becomes 2.28 m³/s.
                                    Ta = 1.9 * Ta
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Ta = Vazao_admissivel_bueiros(i, Hm, B, opcao_tipo, Regime_bueiro, 0)
                                    Ta = 1.9 * Ta
                                    tipoCanal = "Supercrítico"
                                End If
                                ' Example: 1.20 m³/s per barrel gives Ta = 2.28 m³/s. h = 2.0 m³/s
                                ' stays here as channel flow with Qp = 1.0 m³/s. h = 2.5 m³/s goes
                                ' on to the orifice check.
                                If h <= Ta Then
                                    Funcionamento_bueiro = "Canal"
                                    ' Depth and velocity use half the total discharge per barrel,
                                    ' while the capacity above was scaled by 1.9.
                                    Qp = h / 2
                                    ' Slot 0 again stands for the empty section with residual Qp
                                    ' before the coarse scan.
                                    AA(0) = Qp
                                    For PCONT = 1 To 360
                                        Teta = PCONT
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    ' From here the search runs exactly as for one barrel, with Qp
                                    ' = h/2 in every residual.
                                    UU = Minimo(AA, 360)
                                    For AH = 0 To 360
                                        If UU = System.Math.Abs(AA(AH)) Then J = AH
                                    Next AH
                                    Ang_inf = J - 0.1
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    Ang_sup = J + 0.1
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Teta = J - 1
                                        Case System.Math.Abs(AA(1))
                                            Teta = J
                                    End Select
                                    ' The fine passes below refine the angle from this
                                    ' whole-degree start, as described for the single barrel.
                                    Ang_base = Teta
                                    D7 = 0
                                    UU = 10
                                    For D7 = 1 To 8
                                        For PCONT = 0 To 9
                                            Teta = Ang_base + PCONT / UU
                                            A = Área(Teta, i, 0, "Circular")
                                            Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                            R = Raio_Hidráulico(A, Pm)
                                            Q = Manning(B, A, R, Hm, "Vazão")
                                            Dif = System.Math.Abs(Qp - Q)
                                            AA(PCONT) = Dif
                                        Next PCONT
                                        Pontos = Minimo(AA, 9)
                                        For AH = 0 To 9
                                            If Pontos = AA(AH) Then J = AH / UU
                                        Next AH
                                        Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                        A = Área(Ang_inf, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        AA(0) = System.Math.Abs(Qp - Q)
                                        If AA(0) <= 0.000001 Then
                                            Teta = Ang_inf
                                            Exit For
                                        End If
                                        Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                        A = Área(Ang_sup, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        AA(1) = System.Math.Abs(Qp - Q)
                                        If AA(1) <= 0.000001 Then
                                            Teta = Ang_sup
                                            Exit For
                                        End If
                                        Dif = Minimo(AA, 1)
                                        Select Case Dif
                                            Case System.Math.Abs(AA(0))
                                                Ang_base = Ang_base + J - 1 / UU
                                            Case System.Math.Abs(AA(1))
                                                Ang_base = Ang_base + J
                                        End Select
                                        A = Área(Ang_base, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        UU = UU * 10
                                    Next D7
                                    ' Yn is taken from the final base angle. It is the per-barrel
                                    ' uniform depth that Final_Regular reports.
                                    Teta = Ang_base
                                    Yn = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                    A = Área(Teta, i, 0, "Circular")
                                    ' A was recomputed at the final angle just above, so the
                                    ' velocity matches Yn.
                                    V2g = Velocidade(Qp, A)

                                    ' The critical depth is searched with the same per-barrel
                                    ' discharge as the normal depth.
                                    Qp = h / 2
                                    AA(0) = Qp
                                    ' The critical scan stops at 359°, and slot 360 keeps the
                                    ' Manning residual out of the minimum as before.
                                    For PCONT = 1 To 359
                                        Teta = PCONT
                                        A = Área(Teta, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Teta, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    UU = Minimo(AA, 359)
                                    For AH = 0 To 359
                                        If UU = System.Math.Abs(AA(AH)) Then J = AH
                                    Next AH
                                    Ang_inf = J - 0.1
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Larg_sup = Largura_Superficial(Ang_inf, i, 0, "Circular")
                                    Q = Crítico(A, Larg_sup, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    Ang_sup = J + 0.1
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Larg_sup = Largura_Superficial(Ang_sup, i, 0, "Circular")
                                    Q = Crítico(A, Larg_sup, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Teta = J - 1
                                        Case System.Math.Abs(AA(1))
                                            Teta = J
                                    End Select
                                    ' The critical refinement below leaves Teta as described for
                                    ' one barrel. Final_Regular turns Teta into Yc without
                                    ' resetting it.
                                    Ang_base = Teta
                                    D7 = 0
                                    UU = 10
                                    For D7 = 1 To 8
                                        For PCONT = 0 To 9
                                            Teta = Ang_base + PCONT / UU
                                            A = Área(Teta, i, 0, "Circular")
                                            Larg_sup = Largura_Superficial(Teta, i, 0, "Circular")
                                            Q = Crítico(A, Larg_sup, "Vazão")
                                            Dif = System.Math.Abs(Qp - Q)
                                            AA(PCONT) = Dif
                                        Next PCONT
                                        Pontos = Minimo(AA, 9)
                                        For AH = 0 To 9
                                            If Pontos = AA(AH) Then J = AH / UU
                                        Next AH
                                        Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                        A = Área(Ang_inf, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_inf, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        AA(0) = System.Math.Abs(Qp - Q)
                                        If AA(0) <= 0.000001 Then
                                            Teta = Ang_inf
                                            Exit For
                                        End If
                                        Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                        A = Área(Ang_sup, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_sup, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        AA(1) = System.Math.Abs(Qp - Q)
                                        If AA(1) <= 0.000001 Then
                                            Teta = Ang_sup
                                            Exit For
                                        End If
                                        Dif = Minimo(AA, 1)
                                        Select Case Dif
                                            Case System.Math.Abs(AA(0))
                                                Ang_base = Ang_base + J - 1 / UU
                                            Case System.Math.Abs(AA(1))
                                                Ang_base = Ang_base + J
                                        End Select
                                        A = Área(Ang_base, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_base, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        UU = UU * 10
                                    Next D7
                                    ' Yn, V2g and Teta from this branch are what Final_Regular
                                    ' reports.
                                    GoTo Final_Regular
                                End If
                                ' h above the scaled admissible discharge: the two-barrel orifice
                                ' check continues at Orificio_duplo.
                                GoTo Orificio_duplo
                        End Select
                End Select
            ' Three circular barrels. Capacity and head use the factor 2.7, while depths use a
            ' third of h.
            Case 3
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            ' The three-barrel pressurised check mirrors the single-barrel one
                            ' with h/2.7 per barrel.
                            Case 1
                                txtCoef_entrada.Text = CStr(Configuração_PV_bueiros(txtCoef_entrada.Text))
                                txtCoef_saida.Text = CStr(Configuração_PV_bueiros(txtCoef_saida.Text))
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                De = CSng(txtCoef_entrada.Text) 'Coeficiente de Entrada
                                z = CSng(txtCoef_saida.Text) 'Coeficiente de Saida
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                i = CSng(txtbueiro5.Text) 'Diâmetro do bueiro
                                Pa = CSng(txtbueiro6.Text)
                                Tan = CSng(txtbueiro7.Text) 'Profundidade do tanque de calma
                                Funcionamento_bueiro = "Conduto Forçado"
                                ' Three barrels: the pressurised check carries h/2.7 per barrel.
                                ' Example: h = 5.4 m³/s gives 2.0 m³/s.
                                Ta = h / 2.7
                                R = i / 4
                                Style = CStr(3.141592654 * i ^ 2 / 4)
                                ' As for two barrels, the full-pipe area reaches Velocidade_bueiro
                                ' as the text in Style.
                                V2g = Velocidade_bueiro(Ta, Style, 0, 0, Funcionamento_bueiro, 0)
                                ' The loss and the upstream depth describe one barrel carrying
                                ' h/2.7.
                                Ie = Perda_de_carga(De, z, R, V2g, B, Tu)
                                Prof_montante = Profundidade_montante(Tan, Hm, Tu, Ie)
                                If Prof_montante < Pa Then
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Perda de carga (m)"
                                    Msg_Apresent3 = "Profundidade montante (m)"
                                    Msg_Apresent4 = "Velocidade do Escoamento (m/s)"
                                    Msg_Apresent5 = ""
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Ie, 4), System.Math.Round(Prof_montante, 4), System.Math.Round(Tan, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), System.Math.Round(Pa, 4), 0, System.Math.Round(V2g, 4), 0)
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Baixa
                                End If
                            ' Three-barrel open-channel check. Its channel report is written here,
                            ' except when the critical search converges early.
                            Case 2
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                i = CSng(txtbueiro5.Text) 'Diâmetro do bueiro
                                Pa = CSng(txtbueiro6.Text)
                                ' The critical slope does not depend on the barrel count beyond
                                ' what opcao_tipo passes.
                                Inf_s = Declividade_critica_bueiros(B, i, opcao_tipo, 0)
                                If Hm < Inf_s Then
                                    Regime_bueiro = "Subcrítico"
                                    Ta = Vazao_admissivel_bueiros(i, Hm, B, opcao_tipo, Regime_bueiro, 0)
                                    ' Admissible discharge for three barrels. Example: 1.20 m³/s
                                    ' per barrel becomes 3.24 m³/s.
                                    Ta = 2.7 * Ta
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Ta = Vazao_admissivel_bueiros(i, Hm, B, opcao_tipo, Regime_bueiro, 0)
                                    Ta = 2.7 * Ta
                                    tipoCanal = "Supercrítico"
                                End If
                                ' Example: 1.20 m³/s per barrel gives Ta = 3.24 m³/s. h = 3.0 m³/s
                                ' gives channel flow with Qp = 1.0 m³/s, while h = 3.6 m³/s goes
                                ' to the orifice check with Ta = 3.6/2.7 ≈ 1.333 m³/s.
                                If h <= Ta Then
                                    Funcionamento_bueiro = "Canal"
                                    ' One third of the total discharge per barrel for depth and
                                    ' velocity.
                                    Qp = h / 3
                                    ' Slot 0 takes the per-barrel discharge, the residual of the
                                    ' empty section.
                                    AA(0) = Qp
                                    For PCONT = 1 To 360
                                        Teta = PCONT
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        ' The residual is written with h / 3, equal to Qp here.
                                        ' The probe residuals further down use Qp.
                                        Dif = System.Math.Abs(h / 3 - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    UU = Minimo(AA, 360)
                                    For AH = 0 To 360
                                        If UU = System.Math.Abs(AA(AH)) Then J = AH
                                    Next AH
                                    Ang_inf = J - 0.1
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(h / 3 - Q)
                                    Ang_sup = J + 0.1
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(h / 3 - Q)
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Teta = J - 1
                                        Case System.Math.Abs(AA(1))
                                            Teta = J
                                    End Select
                                    Ang_base = Teta
                                    D7 = 0
                                    UU = 10
                                    ' Eight refinement passes with the same probes and early exits
                                    ' as for one barrel.
                                    For D7 = 1 To 8
                                        For PCONT = 0 To 9
                                            Teta = Ang_base + PCONT / UU
                                            A = Área(Teta, i, 0, "Circular")
                                            Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                            R = Raio_Hidráulico(A, Pm)
                                            Q = Manning(B, A, R, Hm, "Vazão")
                                            Dif = System.Math.Abs(h / 3 - Q)
                                            AA(PCONT) = Dif
                                        Next PCONT
                                        Pontos = Minimo(AA, 9)
                                        For AH = 0 To 9
                                            If Pontos = AA(AH) Then J = AH / UU
                                        Next AH
                                        Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                        A = Área(Ang_inf, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        ' Qp equals h / 3 at this point, so the probes and the
                                        ' scan match the same discharge.
                                        AA(0) = System.Math.Abs(Qp - Q)
                                        If AA(0) <= 0.000001 Then
                                            Teta = Ang_inf
                                            Exit For
                                        End If
                                        Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                        A = Área(Ang_sup, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        AA(1) = System.Math.Abs(Qp - Q)
                                        If AA(1) <= 0.000001 Then
                                            Teta = Ang_sup
                                            Exit For
                                        End If
                                        Dif = Minimo(AA, 1)
                                        Select Case Dif
                                            Case System.Math.Abs(AA(0))
                                                Ang_base = Ang_base + J - 1 / UU
                                            Case System.Math.Abs(AA(1))
                                                Ang_base = Ang_base + J
                                        End Select
                                        A = Área(Ang_base, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(h / 3 - Q)
                                        UU = UU * 10
                                    Next D7
                                    ' The final base angle gives the per-barrel uniform depth.
                                    Teta = Ang_base
                                    Yn = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                    A = Área(Teta, i, 0, "Circular")
                                    ' Velocity per barrel, from the area recomputed at the final
                                    ' angle just above.
                                    V2g = Velocidade(Qp, A)

                                    Qp = h / 3
                                    AA(0) = Qp
                                    ' Critical scan for one barrel carrying h/3, stopping at 359°
                                    ' as in the other critical searches.
                                    For PCONT = 1 To 359
                                        Teta = PCONT
                                        A = Área(Teta, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Teta, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    UU = Minimo(AA, 359)
                                    For AH = 0 To 359
                                        If UU = System.Math.Abs(AA(AH)) Then J = AH
                                    Next AH
                                    Ang_inf = J - 0.1
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Larg_sup = Largura_Superficial(Ang_inf, i, 0, "Circular")
                                    Q = Crítico(A, Larg_sup, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    Ang_sup = J + 0.1
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Larg_sup = Largura_Superficial(Ang_sup, i, 0, "Circular")
                                    Q = Crítico(A, Larg_sup, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Teta = J - 1
                                        Case System.Math.Abs(AA(1))
                                            Teta = J
                                    End Select
                                    Ang_base = Teta
                                    D7 = 0
                                    UU = 10
                                    ' The eight passes below refine the critical angle. Unlike the
                                    ' other searches, an early exit here leaves the method through
                                    ' Final_Regular instead of only the loop.
                                    For D7 = 1 To 8
                                        For PCONT = 0 To 9
                                            Teta = Ang_base + PCONT / UU
                                            A = Área(Teta, i, 0, "Circular")
                                            Larg_sup = Largura_Superficial(Teta, i, 0, "Circular")
                                            Q = Crítico(A, Larg_sup, "Vazão")
                                            Dif = System.Math.Abs(Qp - Q)
                                            AA(PCONT) = Dif
                                        Next PCONT
                                        Pontos = Minimo(AA, 9)
                                        For AH = 0 To 9
                                            If Pontos = AA(AH) Then J = AH / UU
                                        Next AH
                                        Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                        A = Área(Ang_inf, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_inf, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        AA(0) = System.Math.Abs(Qp - Q)
                                        If AA(0) <= 0.000001 Then
                                            Teta = Ang_inf
                                            ' Early convergence leaves for Final_Regular, which
                                            ' computes Yc from Teta with the same formula and
                                            ' produces the same report.
                                            GoTo Final_Regular
                                        End If
                                        Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                        A = Área(Ang_sup, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_sup, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        AA(1) = System.Math.Abs(Qp - Q)
                                        If AA(1) <= 0.000001 Then
                                            Teta = Ang_sup
                                            GoTo Final_Regular
                                        End If
                                        Dif = Minimo(AA, 1)
                                        Select Case Dif
                                            Case System.Math.Abs(AA(0))
                                                Ang_base = Ang_base + J - 1 / UU
                                            Case System.Math.Abs(AA(1))
                                                Ang_base = Ang_base + J
                                        End Select
                                        A = Área(Ang_base, i, 0, "Circular")
                                        Larg_sup = Largura_Superficial(Ang_base, i, 0, "Circular")
                                        Q = Crítico(A, Larg_sup, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        UU = UU * 10
                                    Next D7
                                    ' This line is reached only when all eight passes finish
                                    ' without an early exit. Teta then holds the last point of the
                                    ' final scan.
                                    Yc = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Declividade crítica (m/m)"
                                    Msg_Apresent3 = "Profundidade crítica (m)"
                                    Msg_Apresent4 = "Vazão admissível (m³/s)"
                                    Msg_Apresent5 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent6 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' Ta here is the scaled three-barrel capacity, while Yn, Yc
                                    ' and V2g are per-barrel values.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Inf_s, 4), System.Math.Round(Yc, 4), System.Math.Round(Ta, 4), System.Math.Round(Yn, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), 0, System.Math.Round(Pa, 4), System.Math.Round(V2g, 4))
                                    Dn = Yn / i
                                    If i < Yn Or Dn >= 0.8 And Dn <= 1 Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' The figure receives the regime and zeros for head and size.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                End If
                                ' Ta held the scaled admissible discharge. It is reset to the
                                ' per-barrel value h/2.7 before the head is computed.
                                Ta = h / 2.7
                                ' The head is computed for one barrel carrying h/2.7. Example: h =
                                ' 3.6 m³/s gives Ta ≈ 1.333 m³/s.
                                Hc = Altura_de_carga(Ta, i, opcao_tipo, 0)
                                Altura_total = Hc + i / 2
                                ' The normal depth uses the per-barrel discharge h/3, so the head
                                ' and the depth use different divisors.
                                Qp = h / 3
                                AA(0) = Qp
                                For PCONT = 1 To 360
                                    Teta = PCONT
                                    A = Área(Teta, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    AA(PCONT) = Dif
                                Next PCONT
                                ' Minimum over slots 0 to 360, with ties resolved to the larger
                                ' degree as in the other coarse scans.
                                UU = Minimo(AA, 360)
                                For AH = 0 To 360
                                    If UU = System.Math.Abs(AA(AH)) Then J = AH
                                Next AH
                                Ang_inf = J - 0.1
                                A = Área(Ang_inf, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(0) = System.Math.Abs(Qp - Q)
                                Ang_sup = J + 0.1
                                A = Área(Ang_sup, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(1) = System.Math.Abs(Qp - Q)
                                Dif = Minimo(AA, 1)
                                Select Case Dif
                                    Case System.Math.Abs(AA(0))
                                        Teta = J - 1
                                    Case System.Math.Abs(AA(1))
                                        Teta = J
                                End Select
                                Ang_base = Teta
                                D7 = 0
                                UU = 10
                                ' Refinement passes as in the other orifice searches, except that
                                ' the early exits below leave by GoTo.
                                For D7 = 1 To 8
                                    For PCONT = 0 To 9
                                        Teta = Ang_base + PCONT / UU
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    Pontos = Minimo(AA, 9)
                                    For AH = 0 To 9
                                        If Pontos = AA(AH) Then J = AH / UU
                                    Next AH
                                    Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    If AA(0) <= 0.000001 Then
                                        Teta = Ang_inf
                                        ' Early convergence skips the check below; the shared tail
                                        ' at Orificio_duplo_fim repeats the Altura_total
                                        ' comparison and the report.
                                        GoTo Orificio_duplo_fim
                                    End If
                                    Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    If AA(1) <= 0.000001 Then
                                        Teta = Ang_sup
                                        GoTo Orificio_duplo_fim
                                    End If
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Ang_base = Ang_base + J - 1 / UU
                                        Case System.Math.Abs(AA(1))
                                            Ang_base = Ang_base + J
                                    End Select
                                    A = Área(Ang_base, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    UU = UU * 10
                                Next D7
                                ' After a full run Teta takes the final base angle for the depth.
                                Teta = Ang_base
                                Yn = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
                                ' The velocity reuses A from the last evaluation inside the
                                ' search, the area at Ang_base after the eighth pass.
                                V2g = Velocidade(Qp, A)
                                ' Three barrels reach Final_Baixa from here when the total height
                                ' is not below Pa.
                                If Altura_total < Pa Then
                                    Funcionamento_bueiro = "Orifício"
                                    Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Carga a partir do eixo da obra (m)"
                                    Msg_Apresent3 = "Altura total do NA a montante (m)"
                                    Msg_Apresent4 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent5 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' Same argument order as the single-barrel orifice report,
                                    ' with per-barrel depth and velocity.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Hc, 4), System.Math.Round(Altura_total, 4), System.Math.Round(Yn, 4), System.Math.Round(V2g, 4), System.Math.Round(Pa, 4), System.Math.Round(Tu, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), 0)
                                    Dn = Yn / i
                                    If i < Yn Or Dn >= 0.8 And Dn <= 1 Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta5_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' Example: D = 1.0 m and Hc = 0.55 m give a transition
                                    ' warning, since 0.55 ≤ 0.60.
                                    If Hc <= 1.2 * i / 2 Then
                                        mens = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                    End If
                                    ' The three-barrel orifice figure passes Regime_bueiro, the
                                    ' head and the diameter.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, Hc, i)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Baixa
                                End If
                        End Select
                End Select
            ' Single box barrel. The width and height come from txtbueiro5 and txtbueiro6, and
            ' every later index shifts by one against the circular cases.
            Case 4
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            ' The box pressurised check reads one box more than the circular one,
                            ' because the section needs both width and height.
                            Case 1
                                txtCoef_entrada.Text = CStr(Configuração_PV_bueiros(txtCoef_entrada.Text))
                                txtCoef_saida.Text = CStr(Configuração_PV_bueiros(txtCoef_saida.Text))
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                ' The stilling-basin depth moves to txtbueiro8 for box sections.
                                txtbueiro8.Text = CStr(Configuração_PV_bueiros(txtbueiro8.Text))
                                De = CSng(txtCoef_entrada.Text) 'Coeficiente de Entrada
                                z = CSng(txtCoef_saida.Text) 'Coeficiente de Saida
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                Larg = CSng(txtbueiro5.Text) 'Largura do bueiro
                                Alt = CSng(txtbueiro6.Text) 'Altura do bueiro
                                ' Pa sits in txtbueiro7 here, one box later than for pipes.
                                Pa = CSng(txtbueiro7.Text)
                                Tan = CSng(txtbueiro8.Text) 'Profundidade do tanque de calma
                                Funcionamento_bueiro = "Conduto Forçado"
                                ' One box carries the whole discharge in the pressurised check.
                                Ta = h
                                ' Full box: R = b·h/(2·(b + h)). For a 2.0 × 1.5 m cell, R =
                                ' 3.0/7.0 ≈ 0.429 m and the area is 3.0 m².
                                R = Larg * Alt / (2 * (Larg + Alt))
                                Area_secao = Larg * Alt
                                ' The box cases pass the area straight to Velocidade_bueiro as a
                                ' number, while the circular multi-barrel cases pass it as text.
                                V2g = Velocidade_bueiro(Ta, Area_secao, 0, 0, Funcionamento_bueiro, 0)
                                Ie = Perda_de_carga(De, z, R, V2g, B, Tu)
                                ' The loss uses the full-box hydraulic radius, so a taller or
                                ' wider cell lowers the loss for the same discharge.
                                Prof_montante = Profundidade_montante(Tan, Hm, Tu, Ie)
                                If Prof_montante < Pa Then
                                    ' The type text is built from width, barrel type, material and
                                    ' height.
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Perda de carga (m)"
                                    Msg_Apresent3 = "Profundidade montante (m)"
                                    Msg_Apresent4 = "Velocidade do Escoamento (m/s)"
                                    Msg_Apresent5 = ""
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' The height takes the slot where circular reports pass the
                                    ' diameter.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Ie, 4), System.Math.Round(Prof_montante, 4), System.Math.Round(Tan, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), System.Math.Round(Pa, 4), 0, System.Math.Round(V2g, 4), 0)
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    ' Exit Sub keeps execution from falling through to the failure
                                    ' exits below.
                                    Exit Sub
                                Else
                                    ' Box sections leave through Final_Alta. It differs from
                                    ' Final_Baixa only in wording, and both set controleBueiros to
                                    ' 1.
                                    GoTo Final_Alta
                                End If
                            ' Box open-channel check. The uniform depth comes from a polynomial
                            ' root and the critical depth from the closed rectangular formula, so
                            ' the channel path needs no angle search.
                            Case 2
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                Larg = CSng(txtbueiro5.Text) 'Largura do bueiro
                                Alt = CSng(txtbueiro6.Text) 'Altura do bueiro
                                Pa = CSng(txtbueiro7.Text)
                                ' The height goes where the diameter goes for a circle, and the
                                ' width takes the trailing slot.
                                Inf_s = Declividade_critica_bueiros(B, Alt, opcao_tipo, Larg)
                                If Hm < Inf_s Then
                                    Regime_bueiro = "Subcrítico"
                                    ' Argument order differs from the circular call. The width
                                    ' takes the third slot and the roughness moves to the last,
                                    ' where circular calls pass 0.
                                    Ta = Vazao_admissivel_bueiros(Alt, Hm, Larg, opcao_tipo, Regime_bueiro, B)
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    ' The supercritical call passes only height and width. Neither
                                    ' slope nor roughness reaches the admissible discharge here,
                                    ' unlike the subcritical call above.
                                    Ta = Vazao_admissivel_bueiros(Alt, Larg, 0, opcao_tipo, Regime_bueiro, 0)
                                    tipoCanal = "Supercrítico"
                                End If
                                ' One box: h is compared with the admissible discharge without any
                                ' scaling.
                                If h <= Ta Then
                                    Funcionamento_bueiro = "Canal"
                                    ' Qp is the discharge the root is checked against through
                                    ' Manning.
                                    Qp = h
                                    ' The normal depth of a rectangular barrel is found as a
                                    ' polynomial root, not by the angle search used for pipes.
                                    ' Manning, Q = (1/n)·A·R^(2/3)·S^(1/2) with A = b·y and R =
                                    ' b·y/(b + 2y), cubed and rearranged gives (Q·n/√S)³ =
                                    ' (b·y)^5/(b + 2y)². y3 is the left-hand side, with B in the
                                    ' place of n and Hm in the place of S. A zero slope makes y3
                                    ' infinite and the y^5 coefficient zero. A negative slope
                                    ' makes both NaN.
                                    y3 = (h * B / Hm ^ 0.5) ^ 3
                                    ' Coefficients are indexed by the power of y: (b^5/y3)·y^5 -
                                    ' 4y² - 4b·y - b² = 0. invBeta(3) and invBeta(4) stay zero
                                    ' because local arrays are created anew on every call. With
                                    ' only one sign change the polynomial has exactly one positive
                                    ' root. Example: Q = 2 m³/s, n = 0.015, S = 0.01 and b = 2 m
                                    ' give y3 = 0.027 and invBeta(5) ≈ 1185.2. The root is near
                                    ' 0.362 m, which gives back Q ≈ 2.0 m³/s through Manning.
                                    invBeta(5) = Larg ^ 5 / y3
                                    invBeta(2) = -4
                                    invBeta(1) = -4 * Larg
                                    invBeta(0) = -Larg ^ 2
                                    ' Each coefficient is passed, with the whole array and degree
                                    ' 5, to Verificação_An, and the returned value replaces it.
                                    ' The loop runs over all six powers, including the zero
                                    ' entries 3 and 4.
                                    For J = 0 To 5
                                        invBeta(J) = Verificação_An(invBeta, invBeta(J), 5)
                                    Next J
                                    ' op, An and PH come from the same coefficient array and feed
                                    ' LimSuperior together. The same three variables are reused
                                    ' for Beta8 below, so VH has to be taken before they are
                                    ' overwritten.
                                    op = Bn_Calculo(invBeta, 5)
                                    An = An_Calculo(invBeta, 5)
                                    PH = Grau_Calculo(invBeta, 5)
                                    VH = LimSuperior(op, An, PH)
                                    ' Beta8 holds the same coefficients in reverse order: Beta8(k)
                                    ' multiplies z^k with z = 1/y. Its roots are therefore the
                                    ' reciprocals of the depths, so an upper bound on them is a
                                    ' lower bound on y. VH is the upper limit from the direct
                                    ' coefficients. DH is the lower limit LimInferior derives from
                                    ' the reversed ones.
                                    Beta8(5) = invBeta(0)
                                    Beta8(4) = invBeta(1)
                                    Beta8(3) = invBeta(2)
                                    ' The reversal maps power k to 5 - k. Beta8(1) and Beta8(2)
                                    ' get nothing, matching the zero invBeta(4) and invBeta(3).
                                    ' Example: invBeta(5) ≈ 1185.2 becomes Beta8(0).
                                    Beta8(0) = invBeta(5)
                                    For J = 0 To 5
                                        ' The reversed coefficients pass through Verificação_An in
                                        ' the same way as the direct ones.
                                        Beta8(J) = Verificação_An(Beta8, Beta8(J), 5)
                                    Next J
                                    op = Bn_Calculo(Beta8, 5)
                                    An = An_Calculo(Beta8, 5)
                                    PH = Grau_Calculo(Beta8, 5)
                                    ' CH is the LimSuperior result for the reversed polynomial,
                                    ' and LimInferior takes it as its only input.
                                    CH = LimSuperior(op, An, PH)
                                    DH = LimInferior(CH)
                                    ' Calculo_Profundidade receives the direct coefficients with
                                    ' both limits and the degree, and returns the depth that the
                                    ' Manning check below tests.
                                    Yn = Calculo_Profundidade(invBeta, VH, DH, 5)
                                    ' For rectangles the width goes in the first slot and the
                                    ' depth in the second, where circular calls pass the angle and
                                    ' the diameter.
                                    A = Área(Larg, Yn, 0, "Retangular")
                                    Pm = Perímetro_Molhado(Larg, Yn, 0, "Retangular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Qm = Manning(B, A, R, Hm, "Vazão")
                                    ' The polynomial root is put back through Manning as a check.
                                    ' If it is more than 0.01 m³/s off, Bisseção searches the
                                    ' bracket from Yn - 0.8 m to Yn + 0.5 m and the area is
                                    ' recomputed from the new depth. Within 0.01 m³/s, the area
                                    ' from this check is the one the velocity uses.
                                    Dif = System.Math.Abs(Qp - Qm)
                                    ' Example: if the root gives Qm = 1.985 m³/s for Qp = 2.0
                                    ' m³/s, Dif = 0.015 and Bisseção runs. At Qm = 1.995 m³/s the
                                    ' root is kept.
                                    If Dif > 0.01 Then
                                        ' Example: Yn = 0.362 m gives a bracket of -0.438 m to
                                        ' 0.862 m, so the lower end can be negative for shallow
                                        ' roots.
                                        Ds(1) = Yn - 0.8
                                        Ds(2) = Yn + 0.5
                                        ' Bisseção works on the same direct coefficients, starting
                                        ' from index 1 of Ds.
                                        Yn = Bisseção(invBeta, Ds, 1, 5)
                                        A = Área(Larg, Yn, 0, "Retangular")
                                    End If
                                    ' Qp is set to the whole discharge again before the velocity.
                                    Qp = h
                                    V2g = Velocidade(Qp, A)
                                    ' Critical depth of a rectangle: yc = (q²/g)^(1/3) with q =
                                    ' Q/b. For Q = 2 m³/s and b = 2 m, q = 1 m²/s and yc =
                                    ' (1/9.81)^(1/3) ≈ 0.467 m.
                                    Yc = (h ^ 2 / (Larg ^ 2 * 9.81)) ^ (1 / 3)
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Declividade crítica (m/m)"
                                    Msg_Apresent3 = "Profundidade crítica (m)"
                                    Msg_Apresent4 = "Vazão admissível (m³/s)"
                                    Msg_Apresent5 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent6 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' The height fills the slot where circular reports pass the
                                    ' diameter.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Inf_s, 4), System.Math.Round(Yc, 4), System.Math.Round(Ta, 4), System.Math.Round(Yn, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), 0, System.Math.Round(Pa, 4), System.Math.Round(V2g, 4))
                                    ' Box sections warn only when Yn exceeds the height. There is
                                    ' no 80 % band as for pipes.
                                    If Alt < Yn Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        ' The fifth and sixth captions, depth and velocity, are
                                        ' blanked after the results call has written them.
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' The box channel figure receives the regime and zeros for
                                    ' head and size.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    ' Exit Sub keeps the orifice check below from running after a
                                    ' channel result.
                                    Exit Sub
                                End If
                                ' Orifice check for one box. The head uses the whole discharge,
                                ' and Yn comes from the same polynomial as in the channel branch.
                                Ta = h
                                ' Altura_de_carga receives the height in the diameter slot and the
                                ' width in the last slot.
                                Hc = Altura_de_carga(Ta, Alt, opcao_tipo, Larg)
                                ' Head from the axis plus half the height. Example: Hc = 1.1 m and
                                ' a 1.5 m high cell give 1.85 m.
                                Altura_total = Hc + Alt / 2
                                Qp = h
                                ' The orifice branch rebuilds the polynomial from scratch. The
                                ' channel path did not run, so invBeta and Beta8 still hold zeros
                                ' apart from what these lines write.
                                y3 = (h * B / Hm ^ 0.5) ^ 3
                                invBeta(5) = Larg ^ 5 / y3
                                invBeta(2) = -4
                                invBeta(1) = -4 * Larg
                                invBeta(0) = -Larg ^ 2
                                For J = 0 To 5
                                    invBeta(J) = Verificação_An(invBeta, invBeta(J), 5)
                                Next J
                                op = Bn_Calculo(invBeta, 5)
                                An = An_Calculo(invBeta, 5)
                                PH = Grau_Calculo(invBeta, 5)
                                VH = LimSuperior(op, An, PH)
                                Beta8(5) = invBeta(0)
                                Beta8(4) = invBeta(1)
                                Beta8(3) = invBeta(2)
                                Beta8(0) = invBeta(5)
                                For J = 0 To 5
                                    Beta8(J) = Verificação_An(Beta8, Beta8(J), 5)
                                Next J
                                op = Bn_Calculo(Beta8, 5)
                                An = An_Calculo(Beta8, 5)
                                PH = Grau_Calculo(Beta8, 5)
                                CH = LimSuperior(op, An, PH)
                                DH = LimInferior(CH)
                                ' Yn is the polynomial root without the Manning check and
                                ' bisection that the channel branch applies.
                                Yn = Calculo_Profundidade(invBeta, VH, DH, 5)
                                AA(0) = Qp
                                For PCONT = 1 To 360
                                    Teta = PCONT
                                    A = Área(Teta, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    AA(PCONT) = Dif
                                Next PCONT
                                UU = Minimo(AA, 360)
                                For AH = 0 To 360
                                    If UU = System.Math.Abs(AA(AH)) Then J = AH
                                Next AH
                                Ang_inf = J - 0.1
                                A = Área(Ang_inf, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(0) = System.Math.Abs(Qp - Q)
                                Ang_sup = J + 0.1
                                A = Área(Ang_sup, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(1) = System.Math.Abs(Qp - Q)
                                Dif = Minimo(AA, 1)
                                Select Case Dif
                                    Case System.Math.Abs(AA(0))
                                        Teta = J - 1
                                    Case System.Math.Abs(AA(1))
                                        Teta = J
                                End Select
                                Ang_base = Teta
                                D7 = 0
                                UU = 10
                                For D7 = 1 To 8
                                    For PCONT = 0 To 9
                                        Teta = Ang_base + PCONT / UU
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    Pontos = Minimo(AA, 9)
                                    For AH = 0 To 9
                                        If Pontos = AA(AH) Then J = AH / UU
                                    Next AH
                                    Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    If AA(0) <= 0.000001 Then
                                        Teta = Ang_sup
                                        Exit For
                                    End If
                                    Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    If AA(1) <= 0.000001 Then
                                        Teta = Ang_sup
                                        Exit For
                                    End If
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Ang_base = Ang_base + J - 1 / UU
                                        Case System.Math.Abs(AA(1))
                                            Ang_base = Ang_base + J
                                    End Select
                                    A = Área(Ang_base, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    UU = UU * 10
                                Next D7
                                Teta = Ang_base
                                ' Velocity from the rectangular area at the polynomial depth Yn.
                                A = Área(Larg, Yn, 0, "Retangular")
                                Qp = h
                                V2g = Velocidade(Qp, A)
                                ' Only a total height strictly below Pa is reported as orifice
                                ' flow; otherwise the path leaves through Final_Alta.
                                If Altura_total < Pa Then
                                    Funcionamento_bueiro = "Orifício"
                                    V2g = Velocidade(Qp, A)
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Carga a partir do eixo da obra (m)"
                                    Msg_Apresent3 = "Altura total do NA a montante (m)"
                                    Msg_Apresent4 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent5 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' The height fills the slot where circular reports pass the
                                    ' diameter.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Hc, 4), System.Math.Round(Altura_total, 4), System.Math.Round(Yn, 4), System.Math.Round(V2g, 4), System.Math.Round(Pa, 4), System.Math.Round(Tu, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), 0)
                                    If Alt < Yn Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta5_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' The transition limit uses the height in place of the
                                    ' diameter: 0.6·Alt, or 0.90 m for a 1.5 m high cell.
                                    If Hc <= 1.2 * Alt / 2 Then
                                        mens = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                    End If
                                    ' The box orifice figure receives the head and the height.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, Hc, Alt)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    ' Box sections leave through Final_Alta here too, with its own
                                    ' wording.
                                    GoTo Final_Alta
                                End If
                        End Select
                End Select
            ' Two box barrels, with the same factors as for pipes: 1.9 for capacity and head, and
            ' half of h for depths.
            Case 5
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            ' The two-box pressurised check mirrors the single box with h/1.9 per
                            ' barrel.
                            Case 1
                                txtCoef_entrada.Text = CStr(Configuração_PV_bueiros(txtCoef_entrada.Text))
                                txtCoef_saida.Text = CStr(Configuração_PV_bueiros(txtCoef_saida.Text))
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                txtbueiro8.Text = CStr(Configuração_PV_bueiros(txtbueiro8.Text))
                                De = CSng(txtCoef_entrada.Text) 'Coeficiente de Entrada
                                z = CSng(txtCoef_saida.Text) 'Coeficiente de Saida
                                h = CSng(txtbueiro1.Text) 'Vazão de projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                Larg = CSng(txtbueiro5.Text) 'Largura do bueiro
                                Alt = CSng(txtbueiro6.Text) 'Altura do bueiro
                                Pa = CSng(txtbueiro7.Text)
                                Tan = CSng(txtbueiro8.Text) 'Profundidade do tanque de calma
                                Funcionamento_bueiro = "Conduto Forçado"
                                ' Two box barrels: h/1.9 per barrel in the pressurised check.
                                Ta = h / 1.9
                                R = Larg * Alt / (2 * (Larg + Alt))
                                Area_secao = Larg * Alt
                                ' The velocity and the loss describe one box carrying h/1.9.
                                V2g = Velocidade_bueiro(Ta, Area_secao, 0, 0, Funcionamento_bueiro, 0)
                                Ie = Perda_de_carga(De, z, R, V2g, B, Tu)
                                Prof_montante = Profundidade_montante(Tan, Hm, Tu, Ie)
                                If Prof_montante < Pa Then
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Perda de carga (m)"
                                    Msg_Apresent3 = "Profundidade montante (m)"
                                    Msg_Apresent4 = "Velocidade do Escoamento (m/s)"
                                    Msg_Apresent5 = ""
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Ie, 4), System.Math.Round(Prof_montante, 4), System.Math.Round(Tan, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), System.Math.Round(Pa, 4), 0, System.Math.Round(V2g, 4), 0)
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Alta
                                End If
                            ' Two-box open-channel check with the capacity scaled by 1.9 and
                            ' depths per barrel.
                            Case 2
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                Larg = CSng(txtbueiro5.Text) 'Largura do bueiro
                                Alt = CSng(txtbueiro6.Text) 'Altura do bueiro
                                Pa = CSng(txtbueiro7.Text)
                                Inf_s = Declividade_critica_bueiros(B, Alt, opcao_tipo, Larg)
                                If Hm < Inf_s Then
                                    Regime_bueiro = "Subcrítico"
                                    ' The subcritical call passes the roughness last, as in the
                                    ' single-box case.
                                    Ta = Vazao_admissivel_bueiros(Alt, Hm, Larg, opcao_tipo, Regime_bueiro, B)
                                    ' Scaled by 1.9 so the total h is compared with a total
                                    ' capacity.
                                    Ta = 1.9 * Ta
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Ta = Vazao_admissivel_bueiros(Alt, Larg, 0, opcao_tipo, Regime_bueiro, 0)
                                    Ta = 1.9 * Ta
                                    tipoCanal = "Supercrítico"
                                End If
                                ' Example: 2.0 m³/s per box gives Ta = 3.8 m³/s. h = 3.0 m³/s
                                ' gives channel flow with Qp = 1.5 m³/s.
                                If h <= Ta Then
                                    Funcionamento_bueiro = "Canal"
                                    Qp = h / 2
                                    ' y3 uses the per-barrel discharge h/2, so the polynomial
                                    ' yields the depth in one barrel.
                                    y3 = (h / 2 * B / Hm ^ 0.5) ^ 3
                                    invBeta(5) = Larg ^ 5 / y3
                                    invBeta(2) = -4
                                    invBeta(1) = -4 * Larg
                                    invBeta(0) = -Larg ^ 2
                                    For J = 0 To 5
                                        invBeta(J) = Verificação_An(invBeta, invBeta(J), 5)
                                    Next J
                                    op = Bn_Calculo(invBeta, 5)
                                    An = An_Calculo(invBeta, 5)
                                    PH = Grau_Calculo(invBeta, 5)
                                    VH = LimSuperior(op, An, PH)
                                    Beta8(5) = invBeta(0)
                                    Beta8(4) = invBeta(1)
                                    Beta8(3) = invBeta(2)
                                    Beta8(0) = invBeta(5)
                                    For J = 0 To 5
                                        Beta8(J) = Verificação_An(Beta8, Beta8(J), 5)
                                    Next J
                                    op = Bn_Calculo(Beta8, 5)
                                    An = An_Calculo(Beta8, 5)
                                    PH = Grau_Calculo(Beta8, 5)
                                    CH = LimSuperior(op, An, PH)
                                    DH = LimInferior(CH)
                                    ' Root of the per-barrel polynomial, checked through Manning
                                    ' against Qp = h/2 just below.
                                    Yn = Calculo_Profundidade(invBeta, VH, DH, 5)
                                    A = Área(Larg, Yn, 0, "Retangular")
                                    Pm = Perímetro_Molhado(Larg, Yn, 0, "Retangular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Qm = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Qm)
                                    ' Bisseção runs only when the root misses h/2 by more than
                                    ' 0.01 m³/s, with the same bracket as for one box.
                                    If Dif > 0.01 Then
                                        Ds(1) = Yn - 0.8
                                        Ds(2) = Yn + 0.5
                                        Yn = Bisseção(invBeta, Ds, 1, 5)
                                        A = Área(Larg, Yn, 0, "Retangular")
                                    End If
                                    ' The velocity uses the per-barrel discharge and the area from
                                    ' the check or from the bisection.
                                    Qp = h / 2
                                    V2g = Velocidade(Qp, A)
                                    ' Critical depth per barrel. Example: h = 4 m³/s and b = 2 m
                                    ' give q = 1 m²/s and yc ≈ 0.467 m.
                                    Yc = ((h / 2) ^ 2 / (Larg ^ 2 * 9.81)) ^ (1 / 3)
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Declividade crítica (m/m)"
                                    Msg_Apresent3 = "Profundidade crítica (m)"
                                    Msg_Apresent4 = "Vazão admissível (m³/s)"
                                    Msg_Apresent5 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent6 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    ' Ta is the scaled two-box capacity, while depths and velocity
                                    ' are per barrel.
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Inf_s, 4), System.Math.Round(Yc, 4), System.Math.Round(Ta, 4), System.Math.Round(Yn, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), 0, System.Math.Round(Pa, 4), System.Math.Round(V2g, 4))
                                    If Alt < Yn Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    ' Only this branch enables the six barrel-type options before
                                    ' returning.
                                    optCelular_simples.Enabled = True
                                    optCelular_duplo.Enabled = True
                                    optCelular_triplo.Enabled = True
                                    optTubular_Simples.Enabled = True
                                    optTubular_duplo.Enabled = True
                                    optTubular_triplo.Enabled = True
                                    ' Exit Sub keeps the orifice check from running after the
                                    ' channel result.
                                    Exit Sub
                                End If
                                ' Ta held the scaled admissible discharge and is reset to h/1.9
                                ' before the head is computed.
                                Ta = h / 1.9
                                ' The head uses h/1.9 per box, with the height in the diameter
                                ' slot and the width last.
                                Hc = Altura_de_carga(Ta, Alt, opcao_tipo, Larg)
                                Altura_total = Hc + Alt / 2
                                Qp = h / 2
                                ' Same per-barrel polynomial as the channel branch, rebuilt in
                                ' full.
                                y3 = (h / 2 * B / Hm ^ 0.5) ^ 3
                                invBeta(5) = Larg ^ 5 / y3
                                invBeta(2) = -4
                                invBeta(1) = -4 * Larg
                                invBeta(0) = -Larg ^ 2
                                For J = 0 To 5
                                    invBeta(J) = Verificação_An(invBeta, invBeta(J), 5)
                                Next J
                                op = Bn_Calculo(invBeta, 5)
                                An = An_Calculo(invBeta, 5)
                                PH = Grau_Calculo(invBeta, 5)
                                VH = LimSuperior(op, An, PH)
                                Beta8(5) = invBeta(0)
                                Beta8(4) = invBeta(1)
                                Beta8(3) = invBeta(2)
                                Beta8(0) = invBeta(5)
                                For J = 0 To 5
                                    Beta8(J) = Verificação_An(Beta8, Beta8(J), 5)
                                Next J
                                op = Bn_Calculo(Beta8, 5)
                                An = An_Calculo(Beta8, 5)
                                PH = Grau_Calculo(Beta8, 5)
                                CH = LimSuperior(op, An, PH)
                                DH = LimInferior(CH)
                                ' Polynomial depth without the Manning check, as in the single-box
                                ' orifice branch.
                                Yn = Calculo_Profundidade(invBeta, VH, DH, 5)
                                AA(0) = Qp
                                For PCONT = 1 To 360
                                    Teta = PCONT
                                    A = Área(Teta, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    AA(PCONT) = Dif
                                Next PCONT
                                UU = Minimo(AA, 360)
                                For AH = 0 To 360
                                    If UU = System.Math.Abs(AA(AH)) Then J = AH
                                Next AH
                                Ang_inf = J - 0.1
                                A = Área(Ang_inf, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(0) = System.Math.Abs(Qp - Q)
                                Ang_sup = J + 0.1
                                A = Área(Ang_sup, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(1) = System.Math.Abs(Qp - Q)
                                Dif = Minimo(AA, 1)
                                Select Case Dif
                                    Case System.Math.Abs(AA(0))
                                        Teta = J - 1
                                    Case System.Math.Abs(AA(1))
                                        Teta = J
                                End Select
                                Ang_base = Teta
                                D7 = 0
                                UU = 10
                                For D7 = 1 To 8
                                    For PCONT = 0 To 9
                                        Teta = Ang_base + PCONT / UU
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    Pontos = Minimo(AA, 9)
                                    For AH = 0 To 9
                                        If Pontos = AA(AH) Then J = AH / UU
                                    Next AH
                                    Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    If AA(0) <= 0.000001 Then
                                        Teta = Ang_inf
                                        Exit For
                                    End If
                                    Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    If AA(1) <= 0.000001 Then
                                        Teta = Ang_sup
                                        Exit For
                                    End If
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Ang_base = Ang_base + J - 1 / UU
                                        Case System.Math.Abs(AA(1))
                                            Ang_base = Ang_base + J
                                    End Select
                                    A = Área(Ang_base, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    UU = UU * 10
                                Next D7
                                Teta = Ang_base
                                ' The velocity area is rectangular, at the polynomial depth.
                                A = Área(Larg, Yn, 0, "Retangular")
                                Qp = h / 2
                                ' Velocity per box from h/2.
                                V2g = Velocidade(Qp, A)
                                ' A total height at or above Pa leaves through Final_Alta.
                                If Altura_total < Pa Then
                                    Funcionamento_bueiro = "Orifício"
                                    V2g = Velocidade(Qp, A)
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Carga a partir do eixo da obra (m)"
                                    Msg_Apresent3 = "Altura total do NA a montante (m)"
                                    Msg_Apresent4 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent5 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Hc, 4), System.Math.Round(Altura_total, 4), System.Math.Round(Yn, 4), System.Math.Round(V2g, 4), System.Math.Round(Pa, 4), System.Math.Round(Tu, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), 0)
                                    If Alt < Yn Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta5_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    If Hc <= 1.2 * Alt / 2 Then
                                        mens = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                    End If
                                    ' The figure receives the regime, the head and the height.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, Hc, Alt)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Alta
                                End If
                        End Select
                End Select
            ' Three box barrels: 2.7 for capacity and head, and a third of h for depths.
            Case 6
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            ' The three-box pressurised check mirrors the single box with h/2.7
                            ' per barrel.
                            Case 1
                                txtCoef_entrada.Text = CStr(Configuração_PV_bueiros(txtCoef_entrada.Text))
                                txtCoef_saida.Text = CStr(Configuração_PV_bueiros(txtCoef_saida.Text))
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                txtbueiro8.Text = CStr(Configuração_PV_bueiros(txtbueiro8.Text))
                                De = CSng(txtCoef_entrada.Text) 'Coeficiente de Entrada
                                z = CSng(txtCoef_saida.Text) 'Coeficiente de Saida
                                h = CSng(txtbueiro1.Text) 'Vazão de projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                Larg = CSng(txtbueiro5.Text) 'Largura do bueiro
                                Alt = CSng(txtbueiro6.Text) 'Altura do bueiro
                                Pa = CSng(txtbueiro7.Text)
                                Tan = CSng(txtbueiro8.Text) 'Profundidade do tanque de calma
                                Funcionamento_bueiro = "Conduto Forçado"
                                ' Three box barrels: h/2.7 per barrel in the pressurised check.
                                Ta = h / 2.7
                                R = Larg * Alt / (2 * (Larg + Alt))
                                Area_secao = Larg * Alt
                                ' The velocity and the loss describe one box carrying h/2.7.
                                V2g = Velocidade_bueiro(Ta, Area_secao, 0, 0, Funcionamento_bueiro, 0)
                                Ie = Perda_de_carga(De, z, R, V2g, B, Tu)
                                Prof_montante = Profundidade_montante(Tan, Hm, Tu, Ie)
                                If Prof_montante < Pa Then
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Perda de carga (m)"
                                    Msg_Apresent3 = "Profundidade montante (m)"
                                    Msg_Apresent4 = "Velocidade do Escoamento (m/s)"
                                    Msg_Apresent5 = ""
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Ie, 4), System.Math.Round(Prof_montante, 4), System.Math.Round(Tan, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), System.Math.Round(Pa, 4), 0, System.Math.Round(V2g, 4), 0)
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Final_Alta
                                End If
                            ' Three-box open-channel check with the capacity scaled by 2.7 and
                            ' depths per barrel.
                            Case 2
                                txtbueiro1.Text = CStr(Configuração_PV_bueiros(txtbueiro1.Text))
                                txtbueiro2.Text = CStr(Configuração_PV_bueiros(txtbueiro2.Text))
                                txtbueiro3.Text = CStr(Configuração_PV_bueiros(txtbueiro3.Text))
                                txtbueiro4.Text = CStr(Configuração_PV_bueiros(txtbueiro4.Text))
                                txtbueiro5.Text = CStr(Configuração_PV_bueiros(txtbueiro5.Text))
                                txtbueiro6.Text = CStr(Configuração_PV_bueiros(txtbueiro6.Text))
                                txtbueiro7.Text = CStr(Configuração_PV_bueiros(txtbueiro7.Text))
                                h = CSng(txtbueiro1.Text) 'Vazao do projeto
                                B = CSng(txtbueiro2.Text) 'Coeficiente de Rugosidade
                                Hm = CSng(txtbueiro3.Text) 'Declividade longitudinal do Bueiro
                                Tu = CSng(txtbueiro4.Text) 'Cota do terreno de jusante
                                Larg = CSng(txtbueiro5.Text) 'Largura do bueiro
                                Alt = CSng(txtbueiro6.Text) 'Altura do bueiro
                                Pa = CSng(txtbueiro7.Text)
                                Inf_s = Declividade_critica_bueiros(B, Alt, opcao_tipo, Larg)
                                If Hm < Inf_s Then
                                    Regime_bueiro = "Subcrítico"
                                    Ta = Vazao_admissivel_bueiros(Alt, Hm, Larg, opcao_tipo, Regime_bueiro, B)
                                    ' Scaled by 2.7 so the total h is compared with a total
                                    ' capacity.
                                    Ta = 2.7 * Ta
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Ta = Vazao_admissivel_bueiros(Alt, Larg, 0, opcao_tipo, Regime_bueiro, 0)
                                    Ta = 2.7 * Ta
                                    tipoCanal = "Supercrítico"
                                End If
                                ' Example: 2.0 m³/s per box gives Ta = 5.4 m³/s. h = 4.5 m³/s
                                ' gives channel flow with Qp = 1.5 m³/s.
                                If h <= Ta Then
                                    Funcionamento_bueiro = "Canal"
                                    Qp = h / 3
                                    ' y3 uses the per-barrel discharge h/3.
                                    y3 = (h / 3 * B / Hm ^ 0.5) ^ 3
                                    invBeta(5) = Larg ^ 5 / y3
                                    invBeta(2) = -4
                                    invBeta(1) = -4 * Larg
                                    invBeta(0) = -Larg ^ 2
                                    For J = 0 To 5
                                        invBeta(J) = Verificação_An(invBeta, invBeta(J), 5)
                                    Next J
                                    op = Bn_Calculo(invBeta, 5)
                                    An = An_Calculo(invBeta, 5)
                                    PH = Grau_Calculo(invBeta, 5)
                                    VH = LimSuperior(op, An, PH)
                                    Beta8(5) = invBeta(0)
                                    Beta8(4) = invBeta(1)
                                    Beta8(3) = invBeta(2)
                                    Beta8(0) = invBeta(5)
                                    For J = 0 To 5
                                        Beta8(J) = Verificação_An(Beta8, Beta8(J), 5)
                                    Next J
                                    op = Bn_Calculo(Beta8, 5)
                                    An = An_Calculo(Beta8, 5)
                                    PH = Grau_Calculo(Beta8, 5)
                                    CH = LimSuperior(op, An, PH)
                                    DH = LimInferior(CH)
                                    ' Root of the per-barrel polynomial, checked against Qp = h/3
                                    ' just below.
                                    Yn = Calculo_Profundidade(invBeta, VH, DH, 5)
                                    A = Área(Larg, Yn, 0, "Retangular")
                                    Pm = Perímetro_Molhado(Larg, Yn, 0, "Retangular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Qm = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Qm)
                                    ' Bisseção runs only when the miss exceeds 0.01 m³/s.
                                    If Dif > 0.01 Then
                                        Ds(1) = Yn - 0.8
                                        Ds(2) = Yn + 0.5
                                        Yn = Bisseção(invBeta, Ds, 1, 5)
                                        A = Área(Larg, Yn, 0, "Retangular")
                                    End If
                                    ' The velocity uses the per-barrel discharge h/3.
                                    Qp = h / 3
                                    V2g = Velocidade(Qp, A)
                                    ' Critical depth per barrel. Example: h = 6 m³/s and b = 2 m
                                    ' give q = 1 m²/s and yc ≈ 0.467 m.
                                    Yc = ((h / 3) ^ 2 / (Larg ^ 2 * 9.81)) ^ (1 / 3)
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Declividade crítica (m/m)"
                                    Msg_Apresent3 = "Profundidade crítica (m)"
                                    Msg_Apresent4 = "Vazão admissível (m³/s)"
                                    Msg_Apresent5 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent6 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Inf_s, 4), System.Math.Round(Yc, 4), System.Math.Round(Ta, 4), System.Math.Round(Yn, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), 0, System.Math.Round(Pa, 4), System.Math.Round(V2g, 4))
                                    If Alt < Yn Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                End If
                                ' Ta is reset from the scaled admissible value to h/2.7 before the
                                ' head is computed.
                                Ta = h / 2.7
                                ' The head uses h/2.7 per box.
                                Hc = Altura_de_carga(Ta, Alt, opcao_tipo, Larg)
                                Altura_total = Hc + Alt / 2
                                Qp = h / 3
                                ' Same per-barrel polynomial as the channel branch, built again.
                                y3 = (h / 3 * B / Hm ^ 0.5) ^ 3
                                invBeta(5) = Larg ^ 5 / y3
                                invBeta(2) = -4
                                invBeta(1) = -4 * Larg
                                invBeta(0) = -Larg ^ 2
                                For J = 0 To 5
                                    invBeta(J) = Verificação_An(invBeta, invBeta(J), 5)
                                Next J
                                op = Bn_Calculo(invBeta, 5)
                                An = An_Calculo(invBeta, 5)
                                PH = Grau_Calculo(invBeta, 5)
                                VH = LimSuperior(op, An, PH)
                                Beta8(5) = invBeta(0)
                                Beta8(4) = invBeta(1)
                                Beta8(3) = invBeta(2)
                                Beta8(0) = invBeta(5)
                                For J = 0 To 5
                                    Beta8(J) = Verificação_An(Beta8, Beta8(J), 5)
                                Next J
                                op = Bn_Calculo(Beta8, 5)
                                An = An_Calculo(Beta8, 5)
                                PH = Grau_Calculo(Beta8, 5)
                                CH = LimSuperior(op, An, PH)
                                DH = LimInferior(CH)
                                ' Polynomial depth without the Manning check.
                                Yn = Calculo_Profundidade(invBeta, VH, DH, 5)
                                AA(0) = Qp
                                For PCONT = 1 To 360
                                    Teta = PCONT
                                    A = Área(Teta, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    AA(PCONT) = Dif
                                Next PCONT
                                UU = Minimo(AA, 360)
                                For AH = 0 To 360
                                    If UU = System.Math.Abs(AA(AH)) Then J = AH
                                Next AH
                                Ang_inf = J - 0.1
                                A = Área(Ang_inf, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(0) = System.Math.Abs(Qp - Q)
                                Ang_sup = J + 0.1
                                A = Área(Ang_sup, i, 0, "Circular")
                                Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                R = Raio_Hidráulico(A, Pm)
                                Q = Manning(B, A, R, Hm, "Vazão")
                                AA(1) = System.Math.Abs(Qp - Q)
                                Dif = Minimo(AA, 1)
                                Select Case Dif
                                    Case System.Math.Abs(AA(0))
                                        Teta = J - 1
                                    Case System.Math.Abs(AA(1))
                                        Teta = J
                                End Select
                                Ang_base = Teta
                                D7 = 0
                                UU = 10
                                For D7 = 1 To 8
                                    For PCONT = 0 To 9
                                        Teta = Ang_base + PCONT / UU
                                        A = Área(Teta, i, 0, "Circular")
                                        Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                                        R = Raio_Hidráulico(A, Pm)
                                        Q = Manning(B, A, R, Hm, "Vazão")
                                        Dif = System.Math.Abs(Qp - Q)
                                        AA(PCONT) = Dif
                                    Next PCONT
                                    Pontos = Minimo(AA, 9)
                                    For AH = 0 To 9
                                        If Pontos = AA(AH) Then J = AH / UU
                                    Next AH
                                    Ang_inf = Ang_base + (J - 1 / (10 * UU))
                                    A = Área(Ang_inf, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(0) = System.Math.Abs(Qp - Q)
                                    If AA(0) <= 0.000001 Then
                                        Teta = Ang_inf
                                        Exit For
                                    End If
                                    Ang_sup = Ang_base + (J + 1 / (10 * UU))
                                    A = Área(Ang_sup, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    AA(1) = System.Math.Abs(Qp - Q)
                                    If AA(1) <= 0.000001 Then
                                        Teta = Ang_sup
                                        Exit For
                                    End If
                                    Dif = Minimo(AA, 1)
                                    Select Case Dif
                                        Case System.Math.Abs(AA(0))
                                            Ang_base = Ang_base + J - 1 / UU
                                        Case System.Math.Abs(AA(1))
                                            Ang_base = Ang_base + J
                                    End Select
                                    A = Área(Ang_base, i, 0, "Circular")
                                    Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
                                    R = Raio_Hidráulico(A, Pm)
                                    Q = Manning(B, A, R, Hm, "Vazão")
                                    Dif = System.Math.Abs(Qp - Q)
                                    UU = UU * 10
                                Next D7
                                Teta = Ang_base
                                ' The velocity area is rectangular, at the polynomial depth.
                                A = Área(Larg, Yn, 0, "Retangular")
                                Qp = h / 3
                                V2g = Velocidade(Qp, A)
                                ' A total height at or above Pa leaves through Final_Alta.
                                If Altura_total < Pa Then
                                    Funcionamento_bueiro = "Orifício"
                                    V2g = Velocidade(Qp, A)
                                    Variavel = Tipo_de_bueiro(Larg, opcao_tipo, opcao_material, Alt)
                                    Variavel1 = "Tipo de bueiro"
                                    Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
                                    Msg_Apresent2 = "Carga a partir do eixo da obra (m)"
                                    Msg_Apresent3 = "Altura total do NA a montante (m)"
                                    Msg_Apresent4 = "Profundidade Operacional em Escoamento Uniforme (m)"
                                    Msg_Apresent5 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
                                    Msg_Apresent6 = ""
                                    Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
                                    Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Hc, 4), System.Math.Round(Altura_total, 4), System.Math.Round(Yn, 4), System.Math.Round(V2g, 4), System.Math.Round(Pa, 4), System.Math.Round(Tu, 4), System.Math.Round(Alt, 4), System.Math.Round(Tu, 4), 0)
                                    If Alt < Yn Then
                                        mens = "A profundidade operacional é superior à altura do bueiro."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                        lblResposta5_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    If Hc <= 1.2 * Alt / 2 Then
                                        mens = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                        Style = CStr(vbInformation)
                                        titulo = "Aviso!"
                                        MsgBox(mens, Style, titulo)
                                    End If
                                    ' The figure receives the regime, the head and the height.
                                    Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, Hc, Alt)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    ' Three boxes share the Final_Alta exit with the other box
                                    ' cases.
                                    GoTo Final_Alta
                                End If
                        End Select
                End Select
        End Select

' Reached when a circular culvert's upstream depth or total height is not below Pa, and also when
' no Case matched the options. SelectedIndex 0 returns the user to the first tab. Nothing on this
' path clears results written by an earlier run.
Final_Baixa:
        ' Both failure exits move the tab control back to its first page before the message.
        SSTabBueiros.SelectedIndex = 0
        ' This exit uses MessageBox.Show where the warnings above use MsgBox. The text speaks of
        ' the maximum possible height.
        MessageBox.Show("A carga hidráulica a montante supera a altura máxima possível.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Both failure exits set controleBueiros to 1, and no successful path in this method
        ' writes it. Any other value therefore comes from outside this method.
        controleBueiros = 1
        Exit Sub

' Reached when a box culvert's upstream depth or total height is not below Pa.
Final_Alta:
        SSTabBueiros.SelectedIndex = 0
        ' The wording differs from Final_Baixa only in the last word of the message.
        MessageBox.Show("A carga hidráulica a montante supera a altura máxima pretendida.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Same flag as the circular failure exit.
        controleBueiros = 1
        Exit Sub

' Shared tail for two barrels, reached once their critical search has finished. Three barrels also
' come here when their critical search converges early. Ta is the admissible discharge already
' scaled for the barrel count, and Yn and V2g are per-barrel values.
Final_Regular:
        ' Teta must hold the critical angle here. Each GoTo Final_Regular comes straight from a
        ' critical-depth search, so nothing may set Teta between that search and this line.
        Yc = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
        Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
        Variavel1 = "Tipo de bueiro"
        Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
        Msg_Apresent2 = "Declividade crítica (m/m)"
        Msg_Apresent3 = "Profundidade crítica (m)"
        Msg_Apresent4 = "Vazão admissível (m³/s)"
        Msg_Apresent5 = "Profundidade Operacional em Escoamento Uniforme (m)"
        ' This caption reads "do Esc." where the other channel layouts read "em Esc.", so the two-
        ' and three-barrel report text differs slightly.
        Msg_Apresent6 = "Velocidade Associada à Prof. Operacional do Esc. Uniforme (m/s)"
        Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
        ' Same argument order as the single-barrel channel report, with the scaled Ta and
        ' per-barrel depths.
        Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Inf_s, 4), System.Math.Round(Yc, 4), System.Math.Round(Ta, 4), System.Math.Round(Yn, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), 0, System.Math.Round(Pa, 4), System.Math.Round(V2g, 4))
        Dn = Yn / i
        ' Same 80 % band as for one barrel, tested on the per-barrel depth.
        If i < Yn Or Dn >= 0.8 And Dn <= 1 Then
            mens = "A profundidade operacional é superior à altura do bueiro."
            Style = CStr(vbInformation)
            titulo = "Aviso!"
            MsgBox(mens, Style, titulo)
            lblResposta7_bueiro.Text = "-"
            lblResposta6_bueiro.Text = "-"
        End If
        ' The figure receives the regime and zeros for head and size.
        Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, 0, 0)
        Relatório_bueiros()
        Exit Sub

' Two-barrel orifice check: h/1.9 per barrel for the head and h/2 for the normal depth, as in the
' other two-barrel branches.
Orificio_duplo:
        ' Example: h = 3.8 m³/s gives Ta = 2.0 m³/s for the head and Qp = 1.9 m³/s for the depth.
        Ta = h / 1.9
        Hc = Altura_de_carga(Ta, i, opcao_tipo, 0)
        ' Example: Hc = 0.9 m and D = 1.2 m give 1.5 m. With Pa = 1.5 m that is not strictly
        ' below, so the path ends at Final_Baixa.
        Altura_total = Hc + i / 2
        Qp = h / 2
        ' The array still holds values from the channel-capacity path, so slot 0 is reset to the
        ' empty-section residual before the coarse scan.
        AA(0) = Qp
        For PCONT = 1 To 360
            Teta = PCONT
            A = Área(Teta, i, 0, "Circular")
            Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
            R = Raio_Hidráulico(A, Pm)
            Q = Manning(B, A, R, Hm, "Vazão")
            Dif = System.Math.Abs(Qp - Q)
            AA(PCONT) = Dif
        Next PCONT
        ' Minimum over slots 0 to 360, with ties resolved to the larger degree.
        UU = Minimo(AA, 360)
        For AH = 0 To 360
            If UU = System.Math.Abs(AA(AH)) Then J = AH
        Next AH
        Ang_inf = J - 0.1
        A = Área(Ang_inf, i, 0, "Circular")
        Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
        R = Raio_Hidráulico(A, Pm)
        Q = Manning(B, A, R, Hm, "Vazão")
        AA(0) = System.Math.Abs(Qp - Q)
        Ang_sup = J + 0.1
        A = Área(Ang_sup, i, 0, "Circular")
        Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
        R = Raio_Hidráulico(A, Pm)
        Q = Manning(B, A, R, Hm, "Vazão")
        AA(1) = System.Math.Abs(Qp - Q)
        Dif = Minimo(AA, 1)
        Select Case Dif
            Case System.Math.Abs(AA(0))
                Teta = J - 1
            Case System.Math.Abs(AA(1))
                Teta = J
        End Select
        Ang_base = Teta
        D7 = 0
        UU = 10
        ' Eight refinement passes, ending either after the last pass or at an early exit.
        For D7 = 1 To 8
            For PCONT = 0 To 9
                Teta = Ang_base + PCONT / UU
                A = Área(Teta, i, 0, "Circular")
                Pm = Perímetro_Molhado(Teta, i, 0, "Circular")
                R = Raio_Hidráulico(A, Pm)
                Q = Manning(B, A, R, Hm, "Vazão")
                Dif = System.Math.Abs(Qp - Q)
                AA(PCONT) = Dif
            Next PCONT
            Pontos = Minimo(AA, 9)
            For AH = 0 To 9
                If Pontos = AA(AH) Then J = AH / UU
            Next AH
            Ang_inf = Ang_base + (J - 1 / (10 * UU))
            A = Área(Ang_inf, i, 0, "Circular")
            Pm = Perímetro_Molhado(Ang_inf, i, 0, "Circular")
            R = Raio_Hidráulico(A, Pm)
            Q = Manning(B, A, R, Hm, "Vazão")
            AA(0) = System.Math.Abs(Qp - Q)
            If AA(0) <= 0.000001 Then
                Teta = Ang_sup
                Exit For
            End If
            Ang_sup = Ang_base + (J + 1 / (10 * UU))
            A = Área(Ang_sup, i, 0, "Circular")
            Pm = Perímetro_Molhado(Ang_sup, i, 0, "Circular")
            R = Raio_Hidráulico(A, Pm)
            Q = Manning(B, A, R, Hm, "Vazão")
            AA(1) = System.Math.Abs(Qp - Q)
            If AA(1) <= 0.000001 Then
                Teta = Ang_sup
                Exit For
            End If
            Dif = Minimo(AA, 1)
            Select Case Dif
                Case System.Math.Abs(AA(0))
                    Ang_base = Ang_base + J - 1 / UU
                Case System.Math.Abs(AA(1))
                    Ang_base = Ang_base + J
            End Select
            A = Área(Ang_base, i, 0, "Circular")
            Pm = Perímetro_Molhado(Ang_base, i, 0, "Circular")
            R = Raio_Hidráulico(A, Pm)
            Q = Manning(B, A, R, Hm, "Vazão")
            Dif = System.Math.Abs(Qp - Q)
            ' After the eighth pass UU is 10^9, and Ang_base carries the refined angle into the
            ' shared tail.
            UU = UU * 10
        Next D7
' Case 3 jumps here when its orifice depth search converges early. Hc, Altura_total and Qp must
' already hold the three-barrel values set there, and everything from here on has to serve two and
' three barrels alike.
Orificio_duplo_fim:
        Teta = Ang_base
        ' Uniform depth per barrel from the final base angle, for two or three barrels.
        Yn = (1 - System.Math.Cos(Teta * 3.141592654 / 360)) * (0.5 * i)
        ' The velocity reuses A from the last area evaluation: at Ang_base after a full run, or at
        ' a probe angle when an early exit came here.
        V2g = Velocidade(Qp, A)
        ' Only a total height strictly below Pa is reported as orifice flow.
        If Altura_total < Pa Then
            Funcionamento_bueiro = "Orifício"
            Variavel = Tipo_de_bueiro(i, opcao_tipo, opcao_material, 0)
            Variavel1 = "Tipo de bueiro"
            Msg_Apresent1 = "Condição de funcionamento hidráulico do bueiro"
            Msg_Apresent2 = "Carga a partir do eixo da obra (m)"
            Msg_Apresent3 = "Altura total do NA a montante (m)"
            Msg_Apresent4 = "Profundidade Operacional em Escoamento Uniforme (m)"
            Msg_Apresent5 = "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)"
            Msg_Apresent6 = ""
            Apresentacao4(Variavel1, Msg_Apresent1, Msg_Apresent2, Msg_Apresent3, Msg_Apresent4, Msg_Apresent5, Msg_Apresent6)
            ' Same argument order as the single-barrel orifice report.
            Impressão_de_resultados_bueiros(Variavel, Funcionamento_bueiro, System.Math.Round(Hc, 4), System.Math.Round(Altura_total, 4), System.Math.Round(Yn, 4), System.Math.Round(V2g, 4), System.Math.Round(Pa, 4), System.Math.Round(Tu, 4), System.Math.Round(i, 4), System.Math.Round(Tu, 4), 0)
            Dn = Yn / i
            If i < Yn Or Dn >= 0.8 And Dn <= 1 Then
                mens = "A profundidade operacional é superior à altura do bueiro."
                Style = CStr(vbInformation)
                titulo = "Aviso!"
                MsgBox(mens, Style, titulo)
                lblResposta5_bueiro.Text = "-"
                lblResposta6_bueiro.Text = "-"
            End If
            ' Example: D = 1.2 m gives a limit of 0.72 m, so Hc = 0.70 m shows the transition
            ' warning.
            If Hc <= 1.2 * i / 2 Then
                mens = "Bueiro funcionando na transição de escoamento como canal e orifício."
                Style = CStr(vbInformation)
                titulo = "Aviso!"
                MsgBox(mens, Style, titulo)
            End If
            ' The figure receives the regime, the head and the diameter, for two or three barrels
            ' alike.
            Figura_bueiros(Variavel, Funcionamento_bueiro, Regime_bueiro, Hc, i)
            Relatório_bueiros()
            Exit Sub
        End If
        ' A total height not below Pa takes the same exit as the single-barrel check.
        GoTo Final_Baixa
    End Sub

End Class
