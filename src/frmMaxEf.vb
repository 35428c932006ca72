''' <summary>
''' Máxima Eficiência: the best hydraulic section (R = A/P at its smallest wetted perimeter) that
''' carries Q with Manning n on slope S, for the rectangle (b = 2y), the trapezoid with the given
''' side slope z, the triangle (z = 1) and the half-full circle (y = D/2).
''' </summary>
Partial Friend Class frmMaxEf
    Inherits System.Windows.Forms.Form

    ''' <summary>Section: 1 retangular, 2 trapezoidal, 3 triangular, 4 circular; 0 = none yet.</summary>
    Dim K As Short

    ''' <summary>
    ''' Each radio button raises this on both check and uncheck, so only the newly checked one
    ''' passes the test and the reset runs once per choice.
    ''' </summary>
    Private Sub optme_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optme_retangular.CheckedChanged, optme_trapezoidal.CheckedChanged, optme_triangular.CheckedChanged, optme_circular.CheckedChanged
        If eventSender.Checked Then
            ' The array order fixes the section codes, rectangular 1 through circular 4, which
            ' Cálculo, Relatório and the Choose of titles all rely on.
            K = Array.IndexOf(New Object() {optme_retangular, optme_trapezoidal, optme_triangular, optme_circular}, eventSender) + 1
            lblme_variável1.Text = "Vazão (m³/s)"
            lblme_variável2.Text = "Coeficiente de Manning"
            lblme_variável3.Text = "Declividade (m/m)"
            lblme_variável4.Text = IIf(K = 2, "Inclinação lateral (h/v)", "")
            txtme_variável1.Enabled = True : txtme_variável2.Enabled = True : txtme_variável3.Enabled = True
            txtme_variável4.Enabled = (K = 2) : txtme_variável4.Visible = (K = 2)
            cmdme_TabManning.Enabled = True
            For I As Integer = 0 To 7
                lblme_resultados(I).Text = "" : lblme_valores(I).Text = ""
            Next
            ' Stopping the timer and disabling Ok keeps the results and report tabs closed until
            ' Calcular runs again for the new section.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub cmdme_TabManning_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdme_TabManning.Click
        ' Stores this form's title in the shared Esc_Livres.Form field before opening the Manning
        ' table form.
        Esc_Livres.Form = "Máxima Eficiência"
        frmSecoesRegularesTabM.Show()
    End Sub

    Private Sub cmdme_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdme_calcular.Click
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        ' K = 0 means no section was chosen yet; the fourth box is required only for the
        ' trapezoid, as in optme_CheckedChanged.
        If K = 0 Or Not IsNumeric(txtme_variável1.Text) Or Not IsNumeric(txtme_variável2.Text) Or Not IsNumeric(txtme_variável3.Text) Or (K = 2 And Not IsNumeric(txtme_variável4.Text)) Then
            SSTabme.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Not Cálculo() Then
            SSTabme.SelectedIndex = 0
            MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Relatório copies the label texts Cálculo just wrote, so it must run after Cálculo.
            Relatório()
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Every best section has A = c·y² and R = r·y, so Manning's A·R^(2/3) = Q·n/√S gives
    ''' y = (K0 / (c·r^(2/3)))^(3/8). Returns False when the data give no finite positive depth.
    ''' </summary>
    Function Cálculo() As Boolean
        Dim Q, n, S, z, y, b, A, P, T, Rh, V, Fr As Single
        Dim c, r, K0 As Double
        txtme_variável1.Text = Configuração_PV(txtme_variável1.Text) : Q = CSng(txtme_variável1.Text)
        txtme_variável2.Text = Configuração_PV(txtme_variável2.Text) : n = CSng(txtme_variável2.Text)
        txtme_variável3.Text = Configuração_PV(txtme_variável3.Text) : S = CSng(txtme_variável3.Text)
        ' Outside the trapezoid z = 1, the side slope the triangular case uses; the rectangle and
        ' circle ignore z.
        If K = 2 Then txtme_variável4.Text = Configuração_PV(txtme_variável4.Text) : z = CSng(txtme_variável4.Text) Else z = 1
        ' K0 is the section factor A·R^(2/3) that Manning's equation requires; Q = 0 gives y = 0,
        ' S = 0 an infinite depth and a negative S NaN, all rejected below.
        K0 = Q * n / Math.Sqrt(S)
        Select Case K
            ' Rectangle with b = 2y: A = 2y², P = 4y, so R = y/2.
            Case 1 : c = 2 : r = 0.5
            ' Trapezoid with b = 2y(√(1+z²) − z): A = (2√(1+z²) − z)y² and P = 2(2√(1+z²) − z)y,
            ' so R = y/2 for any z.
            Case 2 : c = 2 * Math.Sqrt(1 + z ^ 2) - z : r = 0.5
            ' Right-angled triangle, z = 1: A = y², P = 2√2·y, so R = y/(2√2).
            Case 3 : c = 1 : r = 1 / (2 * Math.Sqrt(2))
            ' Half-full circle with D = 2y: A = πD²/8 = πy²/2, P = πD/2 = πy, so R = y/2.
            Case 4 : c = Math.PI / 2 : r = 0.5
        End Select
        ' Example, rectangle with Q = 1, n = 0.013, S = 0.001: K0 = 0.4111, c·r^(2/3) = 2·0.63 =
        ' 1.26, so y = 0.3263^(3/8) ≈ 0.657 m and b ≈ 1.314 m.
        y = (K0 / (c * r ^ (2 / 3))) ^ (3 / 8)
        ' NaN fails both comparisons and an infinite Double becomes an infinite Single, so zero,
        ' negative, infinite and NaN depths all end here.
        If Not (y > 0 And y < Single.MaxValue) Then Return False

        Select Case K
            Case 1
                b = 2 * y
                A = Área(b, y, 0, "Retangular") : P = Perímetro_Molhado(b, y, 0, "Retangular") : T = b
            Case 2
                b = 2 * y * (Math.Sqrt(1 + z ^ 2) - z)
                A = Área(b, y, z, "Trapezoidal") : P = Perímetro_Molhado(b, y, z, "Trapezoidal") : T = Largura_Superficial(b, y, z, "Trapezoidal")
            Case 3
                ' For the triangle the second result is the side slope, so b carries z under the
                ' "Inclinação lateral" title chosen below.
                b = z
                A = Área(y, z, 0, "Triangular") : P = Perímetro_Molhado(y, z, 0, "Triangular") : T = Largura_Superficial(y, z, 0, "Triangular")
            Case 4
                b = 2 * y
                A = Área(180, b, 0, "Circular") : P = Perímetro_Molhado(180, b, 0, "Circular") : T = Largura_Superficial(180, b, 0, "Circular")
        End Select
        Rh = Raio_Hidráulico(A, P)
        V = Velocidade(Q, A)
        ' Froude uses the hydraulic depth obtained from A and T, so T must be set in every branch
        ' above.
        Fr = Froude(V, Profundidade_Hidráulica(A, T))

        ' títulos and valores are parallel; Choose(K, ...) picks the second title by section, and
        ' both arrays need eight entries for the loop below.
        Dim títulos() As String = {"Profundidade do fluxo (m)", Choose(K, "Largura (m)", "Largura do fundo (m)", "Inclinação lateral (h/v)", "Diâmetro (m)"), "Área molhada (m²)", "Perímetro molhado (m)", "Largura superficial (m)", "Raio hidráulico (m)", "Velocidade (m/s)", "Número de Froude"}
        Dim valores() As Double = {Math.Round(y, 4), Math.Round(b, 4), Math.Round(A, 3), Math.Round(P, 3), Math.Round(T, 3), Math.Round(Rh, 3), Math.Round(V, 3), Math.Round(Fr, 3)}
        For I As Integer = 0 To 7
            lblme_resultados(I).Text = títulos(I)
            lblme_valores(I).Text = valores(I)
        Next
        Return True
    End Function

    ''' <summary>Report grid: title row, the inputs, a blank row, "Resultados" and the results.</summary>
    Sub Relatório()
        Dim entradas() As Control = {lblme_variável1, txtme_variável1, lblme_variável2, txtme_variável2, lblme_variável3, txtme_variável3, lblme_variável4, txtme_variável4}
        GridRelatorioDados.Rows.Clear()
        Linha_titulo(GridRelatorioDados, "Dados de Entrada")
        ' The bound is 2 for three inputs and 3 for the trapezoid, which adds its side slope row.
        For I As Integer = 0 To IIf(K = 2, 3, 2)
            GridRelatorioDados.Rows.Add(entradas(2 * I).Text, entradas(2 * I + 1).Text)
        Next
        Linha_titulo(GridRelatorioDados, "")
        Linha_titulo(GridRelatorioDados, "Resultados")
        For I As Integer = 0 To 7
            GridRelatorioDados.Rows.Add(lblme_resultados(I).Text, lblme_valores(I).Text)
        Next
    End Sub

    Private Sub exportarExcel()
        Exportar_relatorio(GridRelatorioDados, "Escoamento Livre - Máxima Eficiência")
    End Sub

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Starting from 0, twenty ticks of 5 reach exactly 100, the value the equality test waits
        ' for.
        Me.ProgressBar1.Value += 5
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            Me.Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        SSTabme.SelectedIndex = 1
    End Sub

    Private Sub cmdme_Relatório_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdme_Relatório.Click
        SSTabme.SelectedIndex = 2
    End Sub

    Private Sub cmdme_terminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdme_cancelar.Click, cmdme_terminar1.Click, cmdme_terminar2.Click
        Close()
    End Sub

    ''' <summary>The results and the report open only after Calcular has run and Ok is enabled.</summary>
    Private Sub SSTabme_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabme.SelectedIndexChanged
        ' Any tab but the first is refused while Ok is disabled, which a typed key, a section
        ' change and each new Calcular all cause.
        If SSTabme.SelectedIndex <> 0 And cmdOk.Enabled = False Then
            SSTabme.SelectedIndex = 0
            ' The message blames missing input when a box is blank or no section is chosen, and
            ' otherwise asks for Calcular.
            MessageBox.Show(IIf(K = 0 Or txtme_variável1.Text = "" Or txtme_variável2.Text = "" Or txtme_variável3.Text = "" Or (K = 2 And txtme_variável4.Text = ""), "Entrada incompleta de dados!", "Clique em Calcular para efetivar os cálculos."), "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>Numeric filter of the input boxes: digits, backspace and one comma ("." types a comma).</summary>
    Private Sub txtme_variável_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtme_variável1.KeyPress, txtme_variável2.KeyPress, txtme_variável3.KeyPress, txtme_variável4.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        ' InStr returns the position of an existing comma, nonzero and so true, so a second comma
        ' is cancelled.
        If eventArgs.KeyChar = "," And InStr(eventSender.Text, ",") Then
            eventArgs.KeyChar = ""
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And eventArgs.KeyChar <> "" & vbBack And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ' Any key that reaches here, kept or cancelled, voids the last results and closes the
            ' result tabs until Calcular runs again.
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

End Class
