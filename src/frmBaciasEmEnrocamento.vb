''' <summary>
''' Riprap downstream of a stilling basin, in three tabs: data, results and report. Calcular sizes
''' D50 by Escarameia and May (1992): D50 = K·Ct·Vb²/(2g(S − 1)), Ct = 12,3·IT − 0,20, with the
''' near-bed velocity Vb = 0,74·U and U = Q/(b·y) the mean velocity at the downstream depth.
''' </summary>
Public Class frmBaciasEmEnrocamento

    ''' <summary>
    ''' Cleared by cmdCalcular_Click before rotinaErro runs and set to True by rotinaErro on any
    ''' failed check; the calculation runs only while it stays False.
    ''' </summary>
    Private existeErro As Boolean
    ''' <summary>
    ''' rotinaErro fills these six inputs from the text boxes, and only when every box passes
    ''' IsNumeric. cmdCalcular_Click reads them only after existeErro stays False, so they may hold
    ''' values from an earlier run at any other time.
    ''' </summary>
    Private vazaoProjeto As Double
    Private largura As Double
    Private profJusante As Double
    Private densidadeMedia As Double
    Private fatorCorrecao As Double
    Private intensidadeTurbulencia As Double
    ''' <summary>
    ''' cmdCalcular_Click computes these results; the labels show them rounded to three decimals.
    ''' </summary>
    Private U As Double
    Private Vb As Double
    Private Ct As Double
    Private d50 As Double
    Private d0 As Double
    Private d100 As Double
    Private eEnrocamento As Double

    'Intensidades de turbulência usuais, por situação
    Private situacoesIT() As String = {"Trechos retos de rios ou canais", "Bordas de revestimentos em trechos retos", "Pilares de pontes, espigões e transições", "Jusante de estruturas hidráulicas"}
    ''' <summary>
    ''' valoresIT pairs with situacoesIT by index, because cboxIT_SelectedIndexChanged looks up this
    ''' array with the combo index. Both arrays must keep the same length and order.
    ''' </summary>
    Private valoresIT() As String = {"0,12", "0,20", "0,35 a 0,50", "0,60"}

    Private Sub frmBaciasEmEnrocamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SSTabBaciasEnrocamento.SelectedIndex = 0
        cmdOk.Enabled = False
        ' Items are added only when the list is empty, so the situations never appear twice in the
        ' combo.
        If cboxIT.Items.Count = 0 Then cboxIT.Items.AddRange(situacoesIT)
        txtVazaoProjeto.Text = Nothing
        txtLargura.Text = Nothing
        txtProfJusante.Text = Nothing
        txtDensidadeMedia.Text = Nothing
        txtFatorCorrecao.Text = Nothing
        txtIntensidadeTurbulencia.Text = Nothing
        txtVazaoProjeto.Focus()
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 inside this handler raises it again. The second pass sees index
    ''' 0, which stops both a loop and a second message.
    ''' </summary>
    Private Sub SSTabBaciasEnrocamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabBaciasEnrocamento.SelectedIndexChanged
        If txtVazaoProjeto.Text = "" Or txtLargura.Text = "" Or txtProfJusante.Text = "" Or txtDensidadeMedia.Text = "" Or txtFatorCorrecao.Text = "" Or txtIntensidadeTurbulencia.Text = "" Then
            If SSTabBaciasEnrocamento.SelectedIndex <> 0 Then
                SSTabBaciasEnrocamento.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        ElseIf cmdOk.Enabled = False Then
            If SSTabBaciasEnrocamento.SelectedIndex <> 0 Then
                SSTabBaciasEnrocamento.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all six boxes. eventSender is the box being typed in, so the one-comma
    ''' check reads that box's own text.
    ''' </summary>
    Private Sub txtDados_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazaoProjeto.KeyPress, txtLargura.KeyPress, txtProfJusante.KeyPress, txtDensidadeMedia.KeyPress, txtFatorCorrecao.KeyPress, txtIntensidadeTurbulencia.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(eventSender.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Only digits, backspace (code 8) and a first comma get through. Every key that
            ' reaches this branch resets the progress and disables OK, since the shown result no
            ' longer matches the input.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not AscW(eventArgs.KeyChar) = 8 And Not eventArgs.KeyChar = ","c Then eventArgs.KeyChar = ChrW(0)

            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    Private Sub cboxIT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboxIT.KeyPress
        ' Every typed character is discarded, so the situation can only change by picking from the
        ' list.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Shows the usual intensity of the chosen situation and adopts it (the upper value of a
    ''' range); the adopted value stays editable.
    ''' </summary>
    Private Sub cboxIT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxIT.SelectedIndexChanged
        lblIntensidadeTurbulenciaAdotada.Text = valoresIT(cboxIT.SelectedIndex)
        ' Right(…, 4) keeps the last four characters, which is the upper value of a range. For
        ' example, "0,35 a 0,50" gives "0,50", while "0,12" is kept whole.
        txtIntensidadeTurbulencia.Text = Strings.Right(valoresIT(cboxIT.SelectedIndex), 4)
        Timer1.Enabled = False
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
    End Sub

    Private Sub rotinaErro()
        ' An empty or non-numeric box stops the run here, before any value is converted.
        If Not IsNumeric(txtVazaoProjeto.Text) Or Not IsNumeric(txtLargura.Text) Or Not IsNumeric(txtProfJusante.Text) Or Not IsNumeric(txtDensidadeMedia.Text) Or Not IsNumeric(txtFatorCorrecao.Text) Or Not IsNumeric(txtIntensidadeTurbulencia.Text) Then
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            SSTabBaciasEnrocamento.SelectedIndex = 0
            txtVazaoProjeto.Focus()
            existeErro = True
        Else
            txtVazaoProjeto.Text = Configuração_PV(txtVazaoProjeto.Text)
            txtLargura.Text = Configuração_PV(txtLargura.Text)
            txtProfJusante.Text = Configuração_PV(txtProfJusante.Text)
            txtDensidadeMedia.Text = Configuração_PV(txtDensidadeMedia.Text)
            txtFatorCorrecao.Text = Configuração_PV(txtFatorCorrecao.Text)
            txtIntensidadeTurbulencia.Text = Configuração_PV(txtIntensidadeTurbulencia.Text)

            ' The text is assigned to a Double, so each value is converted implicitly from the
            ' text that Configuração_PV just wrote back into the box.
            vazaoProjeto = txtVazaoProjeto.Text
            largura = txtLargura.Text
            profJusante = txtProfJusante.Text
            densidadeMedia = txtDensidadeMedia.Text
            fatorCorrecao = txtFatorCorrecao.Text
            intensidadeTurbulencia = txtIntensidadeTurbulencia.Text

            ' S must exceed 1 (stone denser than water) and Ct must be positive.
            If vazaoProjeto <= 0 Or largura <= 0 Or profJusante <= 0 Or densidadeMedia <= 1 Or fatorCorrecao <= 0 Or 12.3 * intensidadeTurbulencia - 0.2 <= 0 Then
                ' This catches values that parse but would break the formula. For example, IT =
                ' 0,01 gives Ct = 12,3·0,01 − 0,20 = −0,077 and is rejected. Any IT at or below
                ' about 0,0163 fails this check.
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                SSTabBaciasEnrocamento.SelectedIndex = 0
                txtVazaoProjeto.Focus()
                existeErro = True
            End If
        End If
    End Sub

    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click
        existeErro = False
        ' OK is switched off before validation, so a failed run never leaves OK enabled for an
        ' earlier result.
        cmdOk.Enabled = False
        Timer1.Enabled = False
        ProgressBar1.Value = 0

        rotinaErro()
        If existeErro <> True Then
            ' Worked example: Q = 10, b = 5, y = 2 gives U = 1 and Vb = 0,74. With IT = 0,60, Ct =
            ' 7,18. Then K = 1 and S = 2,65 give D50 = 7,18·0,5476/(2·9,81·1,65) ≈ 0,121 m.
            U = vazaoProjeto / (largura * profJusante)
            Vb = 0.74 * U
            Ct = 12.3 * intensidadeTurbulencia - 0.2
            d50 = fatorCorrecao * Ct * Vb ^ 2 / (2 * 9.81 * (densidadeMedia - 1))
            ' D0 e D100 como em Canais em Enrocamento: D50 é a média geométrica de D0 e D100
            d100 = System.Math.Pow(4, (1 / 3)) * d50
            ' d100 is 4^(1/3)·d50 and d0 is d50/4^(1/3), so d0·d100 = d50². With d50 = 0,121 this
            ' gives d100 ≈ 0,192 and d0 ≈ 0,076.
            d0 = System.Math.Pow((1 / 4), (1 / 3)) * d50
            eEnrocamento = 2 * d50

            ' Each rounded Double is turned into label text, and the report below copies these
            ' label texts rather than the full-precision fields.
            lblVelocidadeMediaResp.Text = System.Math.Round(U, 3)
            lblVelocidadeFundoResp.Text = System.Math.Round(Vb, 3)
            lblCoefTurbulenciaResp.Text = System.Math.Round(Ct, 3)
            lblD50Resp.Text = System.Math.Round(d50, 3)
            lblD0Resp.Text = System.Math.Round(d0, 3)
            lblD100Resp.Text = System.Math.Round(d100, 3)
            lblEenrocamentoResp.Text = System.Math.Round(eEnrocamento, 3)
            ' The report is rebuilt only after a successful calculation, so its rows always match
            ' the labels just written.
            relatorioBaciasEnrocamento()

            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ' The timer enables OK only once the bar reaches 100. At 5 per tick, that takes 20
            ' ticks.
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Value must land exactly on Maximum or the timer never stops, so the 0 to 100 range with
        ' steps of 5 must stay paired.
        ProgressBar1.Value = ProgressBar1.Value + 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' This change goes through SSTabBaciasEnrocamento_SelectedIndexChanged, which sends the
        ' user back to the data tab if any box is empty.
        SSTabBaciasEnrocamento.SelectedIndex = 1
    End Sub

    Private Sub cmdRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio.Click
        ' The report tab is also guarded by SSTabBaciasEnrocamento_SelectedIndexChanged, so it
        ' opens only while OK is enabled.
        SSTabBaciasEnrocamento.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' One handler closes the form for Cancel and both Terminate buttons.
    ''' </summary>
    Private Sub cmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click, cmdTerminar.Click, cmdTerminar2.Click
        Me.Close()
    End Sub

    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        MessageBox.Show("ESCARAMEIA, M.; MAY, R. W. P. Channel protection: turbulence downstream of structures. Report SR 313. Wallingford: HR Wallingford, 1992.", "Referência", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    Private Sub relatorioBaciasEnrocamento()
        ' The linhas array has 16 rows, 0 to 15. Each row is a caption and value pair, and rows 0,
        ' 7 and 8 hold the block titles and the blank spacer.
        Dim linhas(,) As String = {{"Dados de Entrada", ""}, {lblVazaoProjeto.Text, txtVazaoProjeto.Text}, {lblLargura.Text, txtLargura.Text}, {lblProfJusante.Text, txtProfJusante.Text},
            {lblDensidadeMedia.Text, txtDensidadeMedia.Text}, {lblFatorCorrecao.Text, txtFatorCorrecao.Text}, {"Intensidade de Turbulência - IT", txtIntensidadeTurbulencia.Text}, {"   ", ""}, {"Resultados", ""},
            {lblVelocidadeMedia.Text, lblVelocidadeMediaResp.Text}, {lblVelocidadeFundo.Text, lblVelocidadeFundoResp.Text}, {lblCoefTurbulencia.Text, lblCoefTurbulenciaResp.Text}, {lblD50.Text, lblD50Resp.Text},
            {lblD0.Text, lblD0Resp.Text}, {lblD100.Text, lblD100Resp.Text}, {lblEenrocamento.Text, lblEenrocamentoResp.Text}}

        Estilo_relatorio(GridRelatorioDados)
        ' Clearing first keeps repeated calculations from piling up rows.
        GridRelatorioDados.Rows.Clear()
        For j As Integer = 0 To linhas.GetUpperBound(0)
            If j = 0 Or j = 7 Or j = 8 Then
                'Títulos e linha em branco ocupam as duas colunas
                Linha_titulo(GridRelatorioDados, linhas(j, 0))
            Else
                GridRelatorioDados.Rows.Add(linhas(j, 0))
                ' Column 1 is written at grid row j. This assumes every earlier pass of the loop,
                ' titles included, added exactly one row. An empty value leaves the cell as it is.
                If linhas(j, 1) <> "" Then GridRelatorioDados(1, j).Value = linhas(j, 1)
            End If
        Next j
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    Private Sub exportarExcel()
        ' The export reads the grid, so the sheet holds whatever relatorioBaciasEnrocamento last
        ' wrote there.
        Exportar_relatorio(GridRelatorioDados, "Estruturas Hidráulicas - Bacias de Dissipação em Enrocamento")
    End Sub

    Private Sub cmdExportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportarExcel.Click
        exportarExcel()
    End Sub

End Class
