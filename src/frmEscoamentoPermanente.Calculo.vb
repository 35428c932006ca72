' Solves steady flow in a circular pipe. Given two of flow rate Q, diameter D, velocity v and unit
' head loss J, it computes the other two. One branch uses the Darcy–Weisbach equation with a
' Colebrook–White friction factor f, built from roughness Ks and Ni (Re = v·D/Ni, so Ni acts as
' kinematic viscosity); the other uses the Hazen–Williams formula with coefficient C. Cálculo runs
' Hf_rotina, picks the branch from optcs_FUniversal.CausesValidation and the known pair from the
' form value W (cases 1 to 6), then parses the text boxes, fills the lblcs_resultados labels and
' calls Relatório.
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A W outside 1 to 6 matches no case: the text boxes are still rewritten, but nothing is
    ''' computed or reported.
    ''' </summary>
    Public Sub Cálculo()

        Dim i As Object
        Dim D As Single
        Dim Q As Single
        Dim v As Single
        Dim J As Single
        Dim f As Single
        Dim Ks As Single
        Dim Ni As Single
        Dim Re As Single
        Dim e As Single
        Dim C As Single
        Dim R As Single
        Dim Aux As Single

        ' Runs in both branches, before any text box or W is read.
        Hf_rotina()

        ' True takes four inputs (Q/D/v/J pair, Ks, Ni); False takes three (pair, C), so
        ' txtcs_variável4 is neither rewritten nor read in the Else branch.
        If optcs_FUniversal.CausesValidation = True Then

            ' Each box's text is replaced by Configuração_PV's result before CSng parses it, so
            ' the form shows the rewritten text. CSng throws InvalidCastException if that text is
            ' not numeric.
            txtcs_variável1.Text = Configuração_PV(txtcs_variável1.Text)
            txtcs_variável2.Text = Configuração_PV(txtcs_variável2.Text)
            txtcs_variável3.Text = Configuração_PV(txtcs_variável3.Text)
            txtcs_variável4.Text = Configuração_PV(txtcs_variável4.Text)

            Select Case W
                Case 1
                    'Passo 1
                    Q = CSng(txtcs_variável1.Text)
                    ' D must be in metres: Ks is entered in mm and scaled by 1/1000 below, and
                    ' Ks/(3.71·D) has to be dimensionless.
                    D = CSng(txtcs_variável2.Text)
                    Ks = CSng(txtcs_variável3.Text)
                    Ni = CSng(txtcs_variável4.Text)

                    '[Ks]=mm
                    Ks = Ks / 1000

                    'Equação da velocidade
                    v = 4 * Q / (3.141592654 * D ^ 2)

                    'Número de Reynolds
                    Re = v * D / Ni

                    'Adotar valor provável para o fator de perda de carga
                    f = 0.02

                    ' Fixed-point Colebrook iteration: each pass feeds the current f back into the
                    ' equation, always exactly five passes with no tolerance test. Example:
                    ' Q=0.01, D=0.1, Ks=0.1 mm, Ni=1e-6 gives v≈1.273 and Re≈127324. With f=0.02,
                    ' R≈1.394e-4+2.695e-4=4.089e-4, e≈-3.388 and f≈0.0218. J then comes out near
                    ' 0.018.
                    For i = 1 To 5
                        ' R is the argument of the Colebrook logarithm. It stays positive for
                        ' positive inputs, so the Log below is defined.
                        R = 2.51 / (Re * f ^ 0.5) + Ks / (3.71 * D)
                        ' Math.Log is the natural log; dividing by Log(10) gives log10, which the
                        ' Colebrook form requires.
                        e = System.Math.Log(R) / System.Math.Log(10)
                        'Equação do fator de perda de carga
                        f = (-2 * e) ^ -2
                    Next i

                    'Perda de carga unitária
                    J = f * v ^ 2 / (19.62 * D)

                    'Relatório
                    lblcs_resultados22.Text = Q
                    lblcs_resultados33.Text = D
                    ' Ks is shown back in mm, as its caption says.
                    lblcs_resultados44.Text = Ks * 1000
                    lblcs_resultados55.Text = Ni
                    lblcs_resultados66.Text = v
                    lblcs_resultados77.Text = J
                    ' Only f is rounded (to 5 decimals). The other Singles are written to Text
                    ' unrounded.
                    lblcs_resultados88.Text = System.Math.Round(f, 5)
                    Relatório()
                    '############################
                Case 2
                    'Passo 1
                    Q = CSng(txtcs_variável1.Text)
                    ' The known pair is Q and v here, so D comes from continuity before Re can be
                    ' formed. The friction loop is the same as in case 1.
                    v = CSng(txtcs_variável2.Text)
                    Ks = CSng(txtcs_variável3.Text)
                    Ni = CSng(txtcs_variável4.Text)

                    '[Ks]=mm
                    Ks = Ks / 1000

                    'Equação do diâmetro
                    D = (4 * Q / (3.141592654 * v)) ^ 0.5

                    'Número de Reynolds
                    Re = v * D / Ni

                    'Adotar valor provável para o fator de perda de carga
                    f = 0.02
                    ' Same five-pass iteration as case 1, starting again from f = 0.02.
                    For i = 1 To 5
                        R = 2.51 / (Re * f ^ 0.5) + Ks / (3.71 * D)
                        e = System.Math.Log(R) / System.Math.Log(10)
                        'Equação do fator de perda de carga
                        f = (-2 * e) ^ -2
                    Next i

                    'Perda de carga unitária
                    J = f * v ^ 2 / (19.62 * D)

                    'Relatório
                    lblcs_resultados22.Text = Q
                    lblcs_resultados33.Text = v
                    lblcs_resultados44.Text = Ks * 1000
                    lblcs_resultados55.Text = Ni
                    lblcs_resultados66.Text = D
                    lblcs_resultados77.Text = J
                    lblcs_resultados88.Text = System.Math.Round(f, 5)
                    Relatório()

                Case 3
                    'Passo 1
                    D = CSng(txtcs_variável1.Text)
                    ' Q follows directly from continuity. Re needs only v, D and Ni, so the loop
                    ' is unchanged.
                    v = CSng(txtcs_variável2.Text)
                    Ks = CSng(txtcs_variável3.Text)
                    Ni = CSng(txtcs_variável4.Text)

                    '[Ks]=mm
                    Ks = Ks / 1000

                    'Equação da vazão
                    Q = v * 3.141592654 * D ^ 2 / 4

                    'Número de Reynolds
                    Re = v * D / Ni

                    'Adotar valor provável para o fator de perda de carga
                    f = 0.02
                    ' Same five-pass iteration; f does not depend on Q here.
                    For i = 1 To 5
                        R = 2.51 / (Re * f ^ 0.5) + Ks / (3.71 * D)
                        e = System.Math.Log(R) / System.Math.Log(10)
                        'Equação do fator de perda de carga
                        f = (-2 * e) ^ -2
                    Next i

                    'Perda de carga unitária
                    J = f * v ^ 2 / (19.62 * D)

                    'Relatório
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = v
                    lblcs_resultados44.Text = Ks * 1000
                    lblcs_resultados55.Text = Ni
                    lblcs_resultados66.Text = Q
                    lblcs_resultados77.Text = J
                    lblcs_resultados88.Text = System.Math.Round(f, 5)
                    Relatório()

                Case 4
                    'Passo 1
                    D = CSng(txtcs_variável1.Text)
                    J = CSng(txtcs_variável2.Text)
                    Ks = CSng(txtcs_variável3.Text)
                    Ni = CSng(txtcs_variável4.Text)

                    '[Ks]=mm
                    Ks = Ks / 1000

                    ' With D and J known, √(19.62·D·J) equals v·√f by Darcy–Weisbach, and Re·√f is
                    ' D·√(19.62·D·J)/Ni. So Colebrook can be solved for v directly with no
                    ' iteration, and f is recovered afterwards from Darcy–Weisbach.
                    R = Ks / (3.71 * D) + 2.51 * Ni / (D * System.Math.Sqrt(19.62 * D * J))
                    ' e is negative whenever R < 1, which makes the v on the next line positive.
                    e = System.Math.Log(R) / System.Math.Log(10)

                    'Equação da velocidade
                    v = -2 * System.Math.Sqrt(19.62 * D * J) * e

                    'Equação da vazão
                    Q = v * 3.141592654 * D ^ 2 / 4

                    'Equação do fator de perda de carga
                    f = 19.62 * (D * J) / v ^ 2

                    'Relatório
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = J
                    lblcs_resultados44.Text = Ks * 1000
                    lblcs_resultados55.Text = Ni
                    lblcs_resultados66.Text = Q
                    lblcs_resultados77.Text = v
                    lblcs_resultados88.Text = System.Math.Round(f, 5)
                    Relatório()

                Case 5
                    'Passo 1
                    Q = CSng(txtcs_variável1.Text)
                    J = CSng(txtcs_variável2.Text)
                    Ks = CSng(txtcs_variável3.Text)
                    Ni = CSng(txtcs_variável4.Text)

                    '[Ks]=mm
                    Ks = Ks / 1000

                    'Adotar valor provável para o fator de perda de carga
                    f = 0.02

                    ' Both D and f are unknown, so each pass rebuilds D from Darcy–Weisbach
                    ' rearranged for D⁵ with the current f. That D gives v and Re, then an updated
                    ' f; there are five passes in all.
                    For i = 1 To 5
                        'Equação do diâmetro
                        Aux = 8 * f * Q ^ 2 / (3.141592654 ^ 2 * (9.81 * J))
                        ' Raising to 0.2 takes the fifth root of D⁵ = 8·f·Q²/(π²·g·J).
                        D = Aux ^ 0.2

                        'Equação da velocidade
                        v = 4 * Q / (3.141592654 * D ^ 2)

                        'Número de Reynolds
                        Re = v * D / Ni

                        R = 2.51 / (Re * f ^ 0.5) + Ks / (3.71 * D)
                        e = System.Math.Log(R) / System.Math.Log(10)
                        'Equação do fator de perda de carga
                        f = (-2 * e) ^ -2
                    Next i

                    'Relatório
                    lblcs_resultados22.Text = Q
                    lblcs_resultados33.Text = J
                    lblcs_resultados44.Text = Ks * 1000
                    lblcs_resultados55.Text = Ni
                    lblcs_resultados66.Text = D
                    lblcs_resultados77.Text = v
                    lblcs_resultados88.Text = System.Math.Round(f, 5)
                    Relatório()

                Case 6
                    'Passo 1
                    v = CSng(txtcs_variável1.Text)
                    J = CSng(txtcs_variável2.Text)
                    Ks = CSng(txtcs_variável3.Text)
                    Ni = CSng(txtcs_variável4.Text)

                    '[Ks]=mm
                    Ks = Ks / 1000

                    'Adotar valor provável para o fator de perda de carga
                    f = 0.02

                    ' With v and J known, Darcy–Weisbach gives D linearly in f; each pass then
                    ' derives Q and Re from that D and updates f.
                    For i = 1 To 5
                        'Equação do diâmetro
                        D = f * v ^ 2 / (19.62 * J)

                        'Equação da vazão
                        Q = v * 3.141592654 * D ^ 2 / 4

                        'Número de Reynolds
                        Re = v * D / Ni

                        R = 2.51 / (Re * f ^ 0.5) + Ks / (3.71 * D)
                        e = System.Math.Log(R) / System.Math.Log(10)
                        'Equação do fator de perda de carga
                        f = (-2 * e) ^ -2
                    Next i

                    'Relatório
                    lblcs_resultados22.Text = v
                    lblcs_resultados33.Text = J
                    lblcs_resultados44.Text = Ks * 1000
                    lblcs_resultados55.Text = Ni
                    lblcs_resultados66.Text = D
                    lblcs_resultados77.Text = Q
                    lblcs_resultados88.Text = System.Math.Round(f, 5)
                    Relatório()
            End Select
        Else
            txtcs_variável1.Text = Configuração_PV(txtcs_variável1.Text)
            txtcs_variável2.Text = Configuração_PV(txtcs_variável2.Text)
            txtcs_variável3.Text = Configuração_PV(txtcs_variável3.Text)

            ' Hazen–Williams in SI form, J = 10.64·Q^1.85/(C^1.85·D^4.87), needs no iteration and
            ' no viscosity or roughness.
            Select Case W
                Case 1
                    ' Example: Q=0.01, D=0.1, C=130 gives Q^1.85≈2.0e-4, C^1.85≈8144 and
                    ' D^4.87≈1.35e-5, so J≈0.0193. v≈1.273.
                    Q = CSng(txtcs_variável1.Text)
                    D = CSng(txtcs_variável2.Text)
                    C = CSng(txtcs_variável3.Text)
                    'Equação da perda de carga
                    J = 10.64 * Q ^ 1.85 / (C ^ 1.85 * D ^ 4.87)
                    'Equação da velocidade
                    v = 4 * Q / (3.141592654 * D ^ 2)

                    'Relatório
                    lblcs_resultados22.Text = Q
                    lblcs_resultados33.Text = D
                    lblcs_resultados44.Text = C
                    ' In this branch lblcs_resultados55 and lblcs_resultados88 are not written, as
                    ' there is no Ni or f.
                    lblcs_resultados66.Text = v
                    lblcs_resultados77.Text = J
                    Relatório()
                    '####################################################
                Case 2
                    Q = CSng(txtcs_variável1.Text)
                    v = CSng(txtcs_variável2.Text)
                    C = CSng(txtcs_variável3.Text)
                    'Equação do diâmetro
                    D = (4 * Q / (3.141592654 * v)) ^ 0.5
                    'Equação da perda de carga
                    J = 10.64 * Q ^ 1.85 / (C ^ 1.85 * D ^ 4.87)

                    'Relatório
                    lblcs_resultados22.Text = Q
                    lblcs_resultados33.Text = v
                    lblcs_resultados44.Text = C
                    lblcs_resultados66.Text = D
                    lblcs_resultados77.Text = J
                    Relatório()
                Case 3
                    ' Q comes from continuity first, because the loss formula is written in Q
                    ' rather than v.
                    D = CSng(txtcs_variável1.Text)
                    v = CSng(txtcs_variável2.Text)
                    C = CSng(txtcs_variável3.Text)
                    'Equação da vazão
                    Q = v * 3.141592654 * D ^ 2 / 4
                    'Equação da perda de carga
                    J = 10.64 * Q ^ 1.85 / (C ^ 1.85 * D ^ 4.87)

                    'Relatório
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = v
                    lblcs_resultados44.Text = C
                    lblcs_resultados66.Text = Q
                    lblcs_resultados77.Text = J
                    Relatório()
                Case 4
                    ' The Hazen–Williams equation is inverted for Q by raising to 1/1.85; v then
                    ' follows from continuity.
                    D = CSng(txtcs_variável1.Text)
                    J = CSng(txtcs_variável2.Text)
                    C = CSng(txtcs_variável3.Text)
                    'Equação da vazão
                    Q = (J * C ^ 1.85 * D ^ 4.87 / 10.64) ^ (1 / 1.85)
                    'Equação da velocidade
                    v = 4 * Q / (3.141592654 * D ^ 2)

                    'Relatório
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = J
                    lblcs_resultados44.Text = C
                    lblcs_resultados66.Text = Q
                    lblcs_resultados77.Text = v
                    Relatório()

                Case 5
                    ' The formula is inverted for D by raising to 1/4.87 before v is computed.
                    Q = CSng(txtcs_variável1.Text)
                    J = CSng(txtcs_variável2.Text)
                    C = CSng(txtcs_variável3.Text)
                    'Equação do diâmetro
                    D = (10.64 * Q ^ 1.85 / (C ^ 1.85 * J)) ^ (1 / 4.87)
                    'Equação da velocidade
                    v = 4 * Q / (3.141592654 * D ^ 2)

                    'Relatório
                    lblcs_resultados22.Text = Q
                    lblcs_resultados33.Text = J
                    lblcs_resultados44.Text = C
                    lblcs_resultados66.Text = D
                    lblcs_resultados77.Text = v
                    Relatório()

                Case 6
                    ' Neither Q nor D is given. Q is formed in one closed expression from v, J and
                    ' C, and D is then recovered from continuity using that Q.
                    v = CSng(txtcs_variável1.Text)
                    J = CSng(txtcs_variável2.Text)
                    C = CSng(txtcs_variável3.Text)
                    'Equação da vazão
                    Q = (4 * C ^ 0.7597535934291582 * (J / 10.64) ^ 0.4106776180698152 / (v * 3.141592654)) ^ -4.162393162393163
                    'Equação do diâmetro
                    D = (4 * Q / (3.141592654 * v)) ^ 0.5

                    'Relatório
                    lblcs_resultados22.Text = v
                    lblcs_resultados33.Text = J
                    lblcs_resultados44.Text = C
                    lblcs_resultados66.Text = Q
                    lblcs_resultados77.Text = D
                    Relatório()
            End Select
        End If

    End Sub

End Class
