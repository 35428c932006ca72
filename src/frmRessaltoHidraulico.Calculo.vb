Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the input tab is usable at first. cmdOk stays off until Timer1 fills the progress bar,
    ''' and the tab check further down reads cmdOk.Enabled to decide whether results may be shown.
    ''' </summary>
    Private Sub frmRessaltoHidraulico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdOk.Enabled = False
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        'Guias de resultados travadas até o cálculo (Fim_De as libera)
        SSTabRessalto_Hidraulico.TabPages.Item(1).Enabled = False
        SSTabRessalto_Hidraulico.TabPages.Item(2).Enabled = False
        SSTabRessalto_Hidraulico.TabPages.Item(3).Enabled = False
        ' The bottom-slope box starts disabled because no section is chosen yet; Secao enables it
        ' only for the rectangular section.
        chkInclinacao_ressalto.Enabled = False
    End Sub

#Region "Seção e variável desejada"

    'Legenda da profundidade conhecida: opcao1 = 5 pede Y1 (dá-se Y2), opcao1 = 6 pede Y2 (dá-se Y1)
    Private Function ProfundidadeConhecida() As String
        Select Case opcao1
            Case 5 : Return "Profundidade jusante - Y2 (m)"
            Case 6 : Return "Profundidade montante - Y1 (m)"
            ' Before either depth option is picked, opcao1 is still 0 and falls here.
            Case Else : Return "Profundidade conhecida (m)"
        End Select
    End Function

    ''' <summary>
    ''' The captions never vary, but Apresentacao4 also lays out the inputs from opcao and cheque,
    ''' so callers must set both before calling this.
    ''' </summary>
    Private Sub Resultados()
        Apresentacao4("Profundidade montante - Y1 (m)", "Profundidade jusante - Y2 (m)", "Velocidade montante - U1 (m/s)", "Velocidade jusante - U2 (m/s)", _
                      "Número de Froude montante - Fr1", "Número de Froude jusante - Fr2", "Comprimento do ressalto - Lr (m)", "Perda de carga - ∆h (m)")
    End Sub

    ''' <summary>
    ''' n becomes opcao: 1 rectangular, 2 trapezoidal, 3 triangular, 4 circular. The order matches
    ''' the secao array in Calculo_ressalto and every Select Case on opcao.
    ''' </summary>
    Private Sub Secao(ByVal n As Short, ByVal legenda2 As String, ByVal legenda4 As String)
        opcao = n
        ' The bottom slope applies only to the rectangular section.
        chkInclinacao_ressalto.Enabled = (n = 1)
        'Desmarcar por código não dispara CheckStateChanged no Mono: zera-se cheque aqui também
        If n <> 1 Then chkInclinacao_ressalto.Checked = False : cheque = 0
        ' Apresentacao3 only sets captions. Visibility and position of the fourth input come from
        ' Resultados through Apresentacao4.
        Apresentacao3("Vazão - Q (m³/s)", legenda2, ProfundidadeConhecida(), legenda4)
        Resultados()
        ' With the boxes cleared, the tab check reports incomplete input until they are filled
        ' again.
        txtRessalto1.Text = Nothing : txtRessalto2.Text = Nothing : txtRessalto3.Text = Nothing : txtRessalto4.Text = Nothing
        ' Stopping the timer and zeroing the bar keeps cmdOk disabled, which blocks the result
        ' tabs until Calcular is pressed again; the handlers below repeat this reset for the same
        ' reason.
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
    End Sub

    Private Sub optRetangular_Ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRetangular_Ressalto.CheckedChanged
        ' The handler also runs for the option being unchecked. The late-bound Checked test makes
        ' Secao run once per change.
        If eventSender.Checked Then Secao(1, "Largura do canal - b (m)", "Declividade do fundo - I (m/m)")
    End Sub

    Private Sub optTrapezoidal_ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTrapezoidal_ressalto.CheckedChanged
        If eventSender.Checked Then Secao(2, "Largura do fundo - b (m)", "Inclinação lateral - z (h/v)")
    End Sub

    Private Sub optTriangular_ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTriangular_ressalto.CheckedChanged
        ' For the triangular section, z is typed in the second box, so Area, Topo and Momento read
        ' it from L.
        If eventSender.Checked Then Secao(3, "Inclinação lateral - z (h/v)", "")
    End Sub

    Private Sub optCircular_ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCircular_ressalto.CheckedChanged
        ' The diameter also goes into L, and AnguloCircular divides the depth by it.
        If eventSender.Checked Then Secao(4, "Diâmetro - D (m)", "")
    End Sub

    Private Sub optY1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optY1.CheckedChanged
        If eventSender.Checked Then
            ' opcao1 = 5 means Y1 is wanted and the known depth is Y2, which sends
            ' Calculo_ressalto to its Else branch.
            opcao1 = 5
            lblRessalto3.Text = ProfundidadeConhecida()
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub optY2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optY2.CheckedChanged
        If eventSender.Checked Then
            opcao1 = 6
            lblRessalto3.Text = ProfundidadeConhecida()
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub chkInclinacao_ressalto_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkInclinacao_ressalto.CheckStateChanged
        ' Calculo_ressalto and the tab check test cheque = 1 to require the slope in txtRessalto4.
        ' Apresentacao4 uses it to pick the four-input layout.
        cheque = If(chkInclinacao_ressalto.Checked, 1, 0)
        Resultados()
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
    End Sub

    Private Sub cmdInformacao_declividade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInformacao_declividade.Click
        MessageBox.Show("Ressalto em canal retangular com fundo inclinado (I ≠ 0): Y2/Y1 = ½·(√(1 + 8·Γ²·Fr1²) − 1), com Γ = 10^(0,027·θ) e θ = arctg(I) em graus." & vbCrLf & vbCrLf & _
                        "RAJARATNAM, N. Hydraulic jumps. In: CHOW, V. T. (Ed.). Advances in Hydroscience, v. 4. New York: Academic Press, 1967. p. 197-280.", "Informação!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "Comandos"

    Private Sub cmdCalcular_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_ressalto.Click
        ' SemRessalto sets this flag to 1 when no jump exists, so it is cleared before each new
        ' attempt.
        controleRessalto = 0
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        Rotina_erros_ressalto()
    End Sub

    ''' <summary>
    ''' A single handler closes the form from the cancel button and from all three finish buttons.
    ''' </summary>
    Private Sub cmdFechar_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_ressalto.Click, cmdTerminar1_ressalto.Click, cmdTerminar2_ressalto.Click, cmdTerminar3_ressalto.Click
        Me.Close()
    End Sub

    Private Sub cmdVisualizar_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_ressalto.Click
        SSTabRessalto_Hidraulico.SelectedIndex = 2
    End Sub

    Private Sub cmdRelatorio_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_ressalto.Click, cmdRelatorio2_ressalto.Click
        SSTabRessalto_Hidraulico.SelectedIndex = 3
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The bar grows by 5 per tick, and cmdOk is enabled only when Value equals Maximum
        ' exactly. A Maximum of 100, for example, takes 20 ticks.
        Me.ProgressBar1.Value += 5
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            Me.Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.SSTabRessalto_Hidraulico.SelectedIndex = 1
    End Sub

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    Private Sub SSTabRessalto_Hidraulico_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabRessalto_Hidraulico.SelectedIndexChanged
        Dim aviso As String
        ' Returning to tab 0 re-enters this handler, so that case must exit first.
        If SSTabRessalto_Hidraulico.SelectedIndex = 0 Then Exit Sub
        ' The fourth box counts only when it is in use: trapezoidal z, or the rectangular slope
        ' with cheque = 1. Or does not short-circuit, so every test is evaluated.
        If opcao = 0 Or opcao1 = 0 Or txtRessalto1.Text = "" Or txtRessalto2.Text = "" Or txtRessalto3.Text = "" Or _
           ((opcao = 2 Or (opcao = 1 And cheque = 1)) And txtRessalto4.Text = "") Then
            aviso = "Entrada incompleta de dados!"
        ElseIf cmdOk.Enabled = False Then
            aviso = "Clique em Calcular para efetivar os cálculos."
        Else
            Exit Sub
        End If
        ' Voltar à guia 0 chama este handler de novo, que sai logo na primeira linha.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show(aviso, "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub txtRessalto_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRessalto1.KeyPress, txtRessalto2.KeyPress, txtRessalto3.KeyPress, txtRessalto4.KeyPress
        'Entrada de dados apenas numéricos
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' InStr returns 0 while the text has no comma, so only a second comma is swallowed.
        If eventArgs.KeyChar = ","c And InStr(eventSender.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Any key other than a digit, backspace (Chr(8)) or the comma is dropped by turning it
            ' into Chr(0).
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' This reset runs for every key except a second comma, including keys just dropped
            ' above.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

#End Region

#Region "Cálculo"

    'Ângulo central (graus) da seção circular para a profundidade y e o diâmetro D, como em frmcn_sr
    Private Function AnguloCircular(ByVal y As Double, ByVal D As Double) As Double
        ' x = 2y/D − 1 lies in [−1, 1], and Atan(x/√(1 − x²)) equals arcsin x. The angle is π +
        ' 2·arcsin x, converted to degrees. For y = D/4, x = −0.5 and the angle is 180 − 60 =
        ' 120°; y = D/2 gives 180°.
        Dim x As Double = 2 * y / D - 1
        Return (3.141592654 + 2 * Math.Atan(x / Math.Sqrt(-x * x + 1))) * 180 / 3.141592654
    End Function

    'Dados do cálculo, lidos pelas funções da profundidade y abaixo (Calculo_ressalto os atribui)
    Const g As Double = 9.81
    ''' <summary>
    ''' Q is the discharge and L the second input (b, z or D). z is the trapezoid side slope and
    ''' Gama the slope factor. Calculo_ressalto assigns them before any Area, Fr or Momento call. z
    ''' is set only for opcao = 2, and only case 2 reads it.
    ''' </summary>
    Dim Q, L, z, Gama As Double

    ''' <summary>
    ''' Área receives its arguments in a per-section order: the triangular case passes y first, and
    ''' the circular case passes the central angle in degrees with D.
    ''' </summary>
    Private Function Area(ByVal y As Double) As Double
        Select Case opcao
            Case 1 : Return Área(L, y, 0, "Retangular")
            Case 2 : Return Área(L, y, z, "Trapezoidal")
            Case 3 : Return Área(y, L, 0, "Triangular")
            Case Else : Return Área(AnguloCircular(y, L), L, 0, "Circular")
        End Select
    End Function

    ''' <summary>
    ''' The rectangular top width is the bottom width at any depth.
    ''' </summary>
    Private Function Topo(ByVal y As Double) As Double
        Select Case opcao
            Case 1 : Return L
            Case 2 : Return Largura_Superficial(L, y, z, "Trapezoidal")
            Case 3 : Return Largura_Superficial(y, L, 0, "Triangular")
            Case Else : Return Largura_Superficial(AnguloCircular(y, L), L, 0, "Circular")
        End Select
    End Function

    'Momento da área molhada em relação à superfície livre (A·ȳ)
    Private Function Momento(ByVal y As Double) As Double
        ' The rectangle gives b·y²/2, and the trapezoid adds z·y³/3; the triangle uses z·y³/3 with
        ' z in L.
        Dim t As Double
        Select Case opcao
            Case 1 : Return L * y ^ 2 / 2
            Case 2 : Return L * y ^ 2 / 2 + z * y ^ 3 / 3
            Case 3 : Return L * y ^ 3 / 3
            Case Else
                ' t is half the central angle in radians (degrees × π/360). At y = D/2, t = π/2
                ' and the result is D³/24·(3 − 1 − 0) = D³/12, the semicircle's area πD²/8 times
                ' its centroid depth 2D/(3π).
                t = AnguloCircular(y, L) * Math.PI / 360
                Return L ^ 3 / 24 * (3 * Math.Sin(t) - Math.Sin(t) ^ 3 - 3 * t * Math.Cos(t))
        End Select
    End Function

    'Força específica Q²/(gA) + A·ȳ
    Private Function ForcaEspecifica(ByVal y As Double) As Double
        ' Specific force has its minimum at critical depth, so one value has a root below yc and
        ' another above it. This is why the bisections below split their brackets at yc.
        Return Q ^ 2 / (g * Area(y)) + Momento(y)
    End Function

    Private Function Fr(ByVal y As Double) As Double
        ' The hydraulic depth A/T is passed to Froude as the depth.
        Return Froude(Velocidade(Q, Area(y)), Area(y) / Topo(y))
    End Function

    'Conjugada de y no canal retangular (Rajaratnam: Γ² multiplica Fr², Γ = 1 no fundo horizontal)
    Private Function Conjugada(ByVal y As Double) As Double
        ' With Gama = 1, y = 0.5 and Fr = 3: √(1 + 72) = 8.544, so the result is 0.25 × 7.544 =
        ' 1.886.
        Return y / 2 * (Math.Sqrt(1 + 8 * Gama ^ 2 * Fr(y) ^ 2) - 1)
    End Function

    'Equação da bisseção, nula na raiz: 1 - Fr(y) = alvo; 2 - força específica = alvo; 3 - conjugada = alvo
    Private Function Equacao(ByVal caso As Short, ByVal y As Double, ByVal alvo As Double) As Double
        Select Case caso
            Case 1 : Return Fr(y) - alvo
            Case 2 : Return ForcaEspecifica(y) - alvo
            Case Else : Return Conjugada(y) - alvo
        End Select
    End Function

    'Bisseção: raiz da equação entre lo e hi (ela muda de sinal no intervalo)
    Private Function Bissecao(ByVal caso As Short, ByVal alvo As Double, ByVal lo As Double, ByVal hi As Double) As Double
        ' positivo records the sign at the original lo. Each step moves whichever end has that
        ' same sign, so a sign change between lo and hi stays bracketed. 100 halvings shrink the
        ' interval by 2^100, below double precision. Callers must supply such a bracket.
        Dim meio As Double, positivo As Boolean = Equacao(caso, lo, alvo) > 0
        For i As Integer = 1 To 100
            meio = (lo + hi) / 2
            If (Equacao(caso, meio, alvo) > 0) = positivo Then lo = meio Else hi = meio
        Next
        Return (lo + hi) / 2
    End Function

    ''' <summary>
    ''' Every caller exits right after this, so no result labels or report rows are written for that
    ''' attempt.
    ''' </summary>
    Private Sub SemRessalto(ByVal aviso As String)
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show(aviso, "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        controleRessalto = 1
    End Sub

    ''' <summary>
    ''' Profundidade conjugada pelo equilíbrio das forças específicas Q²/(gA) + A·ȳ (seção
    ''' retangular horizontal: Y2 = Y1/2·(√(1 + 8Fr1²) − 1) e a inversa; fundo inclinado: Fr1² vezes
    ''' Γ², Γ = 10^(0,027θ), Rajaratnam, 1967), depois U, Fr, Lr = 6,9·(Y2 − Y1), ∆h = E1 − E2 e a
    ''' classificação pelo Fr1.
    ''' </summary>
    Sub Calculo_ressalto()
        ' Indexed by opcao 1 to 4; index 0 holds the empty entry.
        Dim secao As String = {"", "Retangular", "Trapezoidal", "Triangular", "Circular"}(opcao)
        Dim yk, Y1, Y2, yc, hi, Mk, U1, U2, Fr1, Fr2, Lr, dh As Double
        Dim classe As String

        ' CDbl parses with the current culture, while the key filter only lets a comma through as
        ' the separator.
        Q = CDbl(txtRessalto1.Text)
        L = CDbl(txtRessalto2.Text)     'b, z (triangular) ou D
        yk = CDbl(txtRessalto3.Text)    'profundidade conhecida
        If opcao = 2 Then z = CDbl(txtRessalto4.Text)
        Gama = 1
        ' θ = arctan(I) in degrees. For I = 0.1, θ = 5.71° and Gama = 10^0.154 ≈ 1.426.
        If opcao = 1 And cheque = 1 Then Gama = 10 ^ (0.027 * Math.Atan(CDbl(txtRessalto4.Text)) * 180 / Math.PI)

        'Profundidade crítica (Fr = 1)
        If opcao = 4 Then
            ' The circular bracket stops just short of the full pipe instead of doubling past the
            ' diameter.
            hi = 0.999 * L
        Else
            hi = yk
            ' Fr falls as depth rises, so doubling from the known depth ends once hi is
            ' subcritical. For example, 0.2 → 0.4 → 0.8.
            Do While Fr(hi) > 1
                hi = 2 * hi
            Loop
        End If
        ' Fr − 1 is positive at hi/1000 and not positive at hi, which gives Bissecao its sign
        ' change.
        yc = Bissecao(1, 1, hi / 1000, hi)

        If opcao1 = 6 Then
            'Y2 desejada: Y1 deve ser supercrítica
            Y1 = yk
            ' Fr1 exactly 1 is rejected too, since no jump forms at critical flow.
            If Not Fr(Y1) > 1 Then
                SemRessalto("Não há ressalto: o escoamento a montante deve ser supercrítico (Fr1 > 1).")
                Exit Sub
            End If
            If opcao = 1 Then
                ' The rectangular section uses the closed form, with Gama applied when the bottom
                ' slopes.
                Y2 = Conjugada(Y1)
            Else
                ' Y2 is the subcritical depth whose specific force equals that of Y1. hi doubles
                ' from yc until ForcaEspecifica reaches Mk.
                Mk = ForcaEspecifica(Y1)
                hi = yc
                Do While ForcaEspecifica(hi) < Mk
                    ' In the pipe, hi is capped at 0.999D. If the cap is already reached and the
                    ' force is still short, no conjugate fits.
                    If opcao = 4 And hi >= 0.999 * L Then
                        SemRessalto("Dados incompatíveis para a resolução do problema!")
                        Exit Sub
                    End If
                    hi = 2 * hi
                    If opcao = 4 And hi > 0.999 * L Then hi = 0.999 * L
                Loop
                Y2 = Bissecao(2, Mk, yc, hi)
            End If
        Else
            'Y1 desejada: Y2 deve ser subcrítica
            Y2 = yk
            If Not Fr(Y2) < 1 Then
                SemRessalto("Não há ressalto: o escoamento a jusante deve ser subcrítico (Fr2 < 1).")
                Exit Sub
            End If
            If opcao = 1 And cheque = 0 Then
                ' For the horizontal rectangle the relation is symmetric, so Y1 comes from the
                ' same formula applied to Y2 and Fr2.
                Y1 = Y2 / 2 * (Math.Sqrt(1 + 8 * Fr(Y2) ^ 2) - 1)
            ElseIf opcao = 1 Then
                'A conjugada decresce de infinito até a de yc: abaixo desta não há Y1 supercrítica
                If Not Conjugada(yc) < Y2 Then
                    SemRessalto("Não há ressalto: a profundidade jusante deve superar a conjugada da profundidade crítica.")
                    Exit Sub
                End If
                ' Here Gama makes the relation non-invertible in closed form, so Conjugada(y) = Y2
                ' is solved on the supercritical side below yc.
                Y1 = Bissecao(3, Y2, yc / 1000, yc)
            Else
                Mk = ForcaEspecifica(Y2)
                ' The other sections take the supercritical root of the specific force, below yc.
                Y1 = Bissecao(2, Mk, yc / 1000, yc)
            End If
        End If

        U1 = Velocidade(Q, Area(Y1))
        U2 = Velocidade(Q, Area(Y2))
        Fr1 = Fr(Y1)
        Fr2 = Fr(Y2)
        ' For example, Y1 = 0.5 and Y2 = 1.886 give Lr = 6.9 × 1.386 ≈ 9.56 m.
        Lr = 6.9 * (Y2 - Y1)
        ' Head loss is the specific-energy drop from Y1 to Y2.
        dh = (Y1 + U1 ^ 2 / (2 * g)) - (Y2 + U2 ^ 2 / (2 * g))
        'Fundo inclinado: a seção de montante está Lr·I acima da de jusante
        If opcao = 1 And cheque = 1 Then dh = dh + Lr * CDbl(txtRessalto4.Text)

        ' Each bound is inclusive, so Fr1 = 2.5 is classed "fraco" and Fr1 = 9 "estável".
        Select Case Fr1
            Case Is <= 1.7 : classe = "ondulado"
            Case Is <= 2.5 : classe = "fraco"
            Case Is <= 4.5 : classe = "oscilante"
            Case Is <= 9 : classe = "estável"
            Case Else : classe = "forte"
        End Select

        ' Lengths and depths are rounded to 3 decimals, except Lr to 2. The visualization and the
        ' report copy these rounded texts.
        lblResposta1_ressalto.Text = Math.Round(Y1, 3)
        lblResposta2_ressalto.Text = Math.Round(Y2, 3)
        lblResposta3_ressalto.Text = Math.Round(U1, 3)
        lblResposta4_ressalto.Text = Math.Round(U2, 3)
        lblResposta5_ressalto.Text = Math.Round(Fr1, 3)
        lblResposta6_ressalto.Text = Math.Round(Fr2, 3)
        lblResposta7_ressalto.Text = Math.Round(Lr, 2)
        lblResposta8_ressalto.Text = Math.Round(dh, 3)

        'Visualização
        lblProf_montante_ressalto.Text = lblResposta1_ressalto.Text
        lblProf_jusante_ressalto.Text = lblResposta2_ressalto.Text
        lblVeloc1_ressalto.Text = lblResposta3_ressalto.Text
        lblVeloc2_ressalto.Text = lblResposta4_ressalto.Text
        lblFroud1_ressalto.Text = lblResposta5_ressalto.Text
        lblFroud2_ressalto.Text = lblResposta6_ressalto.Text
        lblCompr_ressalto.Text = lblResposta7_ressalto.Text
        lblPerda_carga_ressalto.Text = lblResposta8_ressalto.Text
        lblClassif_ressalto.Text = "Ressalto " & classe

        'Relatório
        Estilo_relatorio(GridRelatorioDados)
        ' The grid is rebuilt on every successful calculation, so rows never accumulate.
        GridRelatorioDados.Rows.Clear()
        LinhaRelatorio("Ressalto Hidráulico - Seção " & secao)
        LinhaRelatorio("Dados de entrada")
        LinhaRelatorio(lblRessalto1.Text, txtRessalto1.Text)
        LinhaRelatorio(lblRessalto2.Text, txtRessalto2.Text)
        LinhaRelatorio(lblRessalto3.Text, txtRessalto3.Text)
        ' The same condition as the tab check decides whether the fourth input belongs in the
        ' report.
        If opcao = 2 Or (opcao = 1 And cheque = 1) Then LinhaRelatorio(lblRessalto4.Text, txtRessalto4.Text)
        LinhaRelatorio("Resultados")
        LinhaRelatorio(lblResultado1_ressalto.Text, lblResposta1_ressalto.Text)
        LinhaRelatorio(lblResultado2_ressalto.Text, lblResposta2_ressalto.Text)
        LinhaRelatorio(lblResultado3_ressalto.Text, lblResposta3_ressalto.Text)
        LinhaRelatorio(lblResultado4_ressalto.Text, lblResposta4_ressalto.Text)
        LinhaRelatorio(lblResultado5_ressalto.Text, lblResposta5_ressalto.Text)
        LinhaRelatorio(lblResultado6_ressalto.Text, lblResposta6_ressalto.Text)
        LinhaRelatorio(lblResultado7_ressalto.Text, lblResposta7_ressalto.Text)
        LinhaRelatorio(lblResultado8_ressalto.Text, lblResposta8_ressalto.Text)
        LinhaRelatorio("Classificação", classe)
    End Sub

    'Uma linha do relatório; sem valor, é um título que ocupa as duas colunas
    Private Sub LinhaRelatorio(ByVal texto As String, Optional ByVal valor As String = Nothing)
        ' Only a missing valor makes a title. An empty string is not Nothing, so an empty box
        ' still gets a two-column row.
        If valor Is Nothing Then
            Linha_titulo(GridRelatorioDados, texto)
        Else
            GridRelatorioDados.Rows.Add(texto, valor)
        End If
    End Sub

    Private Sub exportarExcel()
        ' Exports whatever the grid holds, which is the last successful calculation.
        Exportar_relatorio(GridRelatorioDados, "Ressalto Hidráulico - Caracterização")
    End Sub

#End Region

End Class
