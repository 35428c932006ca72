''' <summary>
''' Computes flow over steps in the nappe-flow regime from five positive inputs: discharge, width,
''' step height, step length and total height. Calcular runs Rotina_erros_nappe, which validates the
''' boxes and calls Calculo_nappe; that method treats each step as one drop computed by the Quedas
''' module, fills the result labels and then builds the report grid from them. The field
''' controleNappe is a failure flag shared by both methods and reset before each run; only while it
''' stays 0 does Timer1 fill the progress bar and enable Ok. SSTabNappe_SelectedIndexChanged
''' requires Ok before leaving the data tab, and typing in the inputs disables it again.
''' </summary>
Friend Class frmNappeFlow
    Inherits System.Windows.Forms.Form

    'Escoamento em degraus - regime Nappe Flow: uma queda livre por degrau, cada uma calculada
    'pelas funções do módulo Quedas, como em frmQuedas.
    Dim controleNappe As Integer

    Private Sub frmNappeFlow_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Inicializações
        cmdOk.Enabled = False
        ' Tab 0 holds the inputs; tabs 1 and 2 hold results and report, guarded by
        ' SSTabNappe_SelectedIndexChanged.
        Me.SSTabNappe.SelectedIndex = 0 'Guia principal
        Me.txtVazao_nappe.Focus()
    End Sub

    Private Sub cmdCalcular_nappe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_nappe.Click
        cmdOk.Enabled = False
        Timer1.Enabled = False
        ProgressBar1.Value = 0 'Inicializa a barra de progresso
        ' Both checks set controleNappe to 1 and nothing else clears it, so each run must reset it
        ' here or a past failure would keep the progress bar from starting.
        controleNappe = 0
        Rotina_erros_nappe()
    End Sub

    Private Sub cmdTerminar_nappe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_nappe.Click, cmdTerminar1_nappe.Click, cmdTerminar3_nappe.Click
        'Fecha o formulário
        Me.Close()
    End Sub

    Private Sub cmdRelatorio_nappe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio_nappe.Click
        'Seleção das abas
        Me.SSTabNappe.SelectedIndex = 2
    End Sub

    Private Sub txt_nappe_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_nappe.KeyPress, txtLargura_nappe.KeyPress, txtAltura_nappe.KeyPress, txtComprimento_nappe.KeyPress, txtAltura_total_nappe.KeyPress
        'Entrada de dados apenas numéricos
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' InStr gives the position of an existing comma, nonzero when found, so a second comma is
        ' cancelled.
        If eventArgs.KeyChar = ","c And InStr(CType(eventSender, TextBox).Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Backspace, Chr(8), passes; every other key that is not a digit or comma is
            ' cancelled.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' Each key reaching this branch, kept or cancelled, voids the last results and closes
            ' the result tabs.
            Timer1.Enabled = False
            ProgressBar1.Value = 0 ' Zera o progresso
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the checks in order, non-numeric text first and then non-positive values, and starts
    ''' the progress bar only when neither check nor Calculo_nappe has set controleNappe.
    ''' </summary>
    Sub Rotina_erros_nappe()
        'Rotina de verificações dos dados de entrada: erros comuns
        If Not IsNumeric(txtVazao_nappe.Text) Or Not IsNumeric(txtLargura_nappe.Text) Or Not IsNumeric(txtAltura_nappe.Text) Or _
                    Not IsNumeric(txtComprimento_nappe.Text) Or Not IsNumeric(txtAltura_total_nappe.Text) Then
            Me.SSTabNappe.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleNappe = 1
        ElseIf CDbl(txtVazao_nappe.Text) > 0 And CDbl(txtLargura_nappe.Text) > 0 And CDbl(txtAltura_nappe.Text) > 0 And _
                    CDbl(txtComprimento_nappe.Text) > 0 And CDbl(txtAltura_total_nappe.Text) > 0 Then
            Calculo_nappe()
        Else
            Me.SSTabNappe.SelectedIndex = 0
            MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleNappe = 1
        End If

        ' Calculo_nappe also sets the flag when the jump does not fit the step, so that run leaves
        ' Ok disabled even though its labels and report were filled.
        If controleNappe = 1 Then Exit Sub

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        Timer1.Enabled = True
    End Sub

    Sub Calculo_nappe()

        ' Each box is rewritten by Configuração_PV_Degrau before it is parsed, so the text shown
        ' is the text converted.
        txtVazao_nappe.Text = Quedas.Configuração_PV_Degrau(txtVazao_nappe.Text)
        txtLargura_nappe.Text = Quedas.Configuração_PV_Degrau(txtLargura_nappe.Text)
        txtAltura_nappe.Text = Quedas.Configuração_PV_Degrau(txtAltura_nappe.Text)
        txtComprimento_nappe.Text = Quedas.Configuração_PV_Degrau(txtComprimento_nappe.Text)
        txtAltura_total_nappe.Text = Quedas.Configuração_PV_Degrau(txtAltura_total_nappe.Text)

        Dim Vazao As Single = CSng(txtVazao_nappe.Text)
        Dim Largura As Single = CSng(txtLargura_nappe.Text)
        Dim Altura As Single = CSng(txtAltura_nappe.Text)
        Dim Comprimento As Single = CSng(txtComprimento_nappe.Text)
        Dim Altura_total As Single = CSng(txtAltura_total_nappe.Text)

        'Cada degrau é uma queda singular de altura igual à do degrau
        Dim Num As Single = Quedas.Num_quedas(Vazao, Altura, Largura)
        ' Num feeds Ld, Yp, Y1 and Y2, and Y1 and Y2 then give Lj, so these calls must stay in
        ' this order.
        Dim Ld As Single = Quedas.Compr_queda(Num, Altura)
        Dim Yp As Single = Quedas.Prof_anterior_queda(Num, Altura)
        Dim Y1 As Single = Quedas.Prof_posterior_queda(Num, Altura)
        Dim Y2 As Single = Quedas.Prof_conjugada_queda(Num, Altura)
        Dim Lj As Single = Quedas.Compr_ressalto_degrau(Y1, Y2)
        Dim Yc As Single = Quedas.Prof_critica_degrau(Vazao, Largura)

        'O ressalto deve se formar por inteiro sobre o degrau
        If Ld + Lj > Comprimento Then
            Me.SSTabNappe.SelectedIndex = 0 'Guia principal
            MessageBox.Show("O regime não é Nappe Flow com ressalto plenamente desenvolvido: o comprimento de queda mais o do ressalto excede o comprimento do degrau!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The warning does not stop the method: the labels and the report are still written,
            ' and only the flag keeps Ok disabled.
            controleNappe = 1
        End If

        ' Steps are total height over step height, rounded to even at halves: 10/0.6 = 16.67 gives
        ' 17, 15/6 = 2.5 gives 2.
        lblNumero_degraus_resp.Text = Math.Round(Altura_total / Altura)
        ' Num keeps three decimals; the lengths and depths keep two.
        lblNumero_de_quedas_resp.Text = Math.Round(Num, 3)
        lblComprimento_de_queda_resp.Text = Math.Round(Ld, 2)
        lblProfundidade_anterior_resp.Text = Math.Round(Yp, 2)
        lblProfundidade_posterior_resp.Text = Math.Round(Y1, 2)
        lblProfundidade_conjugada_resp.Text = Math.Round(Y2, 2)
        lblProfundidade_critica_resp.Text = Math.Round(Yc, 2)
        lblComp_do_ressalto_resp.Text = Math.Round(Lj, 2)

        ' The report reads the label texts, so it must run after they are filled.
        Relatório_nappe()

    End Sub

    '------------------------------------------------
    'Rotina para o Relatório do regime Nappe Flow
    '------------------------------------------------
    Sub Relatório_nappe()

        Estilo_relatorio(GridRelatorioDados)
        GridRelatorioDados.Rows.Clear()

        Linha_titulo(GridRelatorioDados, "Dados de Entrada")
        GridRelatorioDados.Rows.Add(lblVazao_nappe.Text, txtVazao_nappe.Text)
        GridRelatorioDados.Rows.Add(lblLargura_nappe.Text, txtLargura_nappe.Text)
        GridRelatorioDados.Rows.Add(lblAltura_nappe.Text, txtAltura_nappe.Text)
        GridRelatorioDados.Rows.Add(lblComprimento_nappe.Text, txtComprimento_nappe.Text)
        GridRelatorioDados.Rows.Add(lblAltura_total_nappe.Text, txtAltura_total_nappe.Text)
        ' A title row of blanks separates the inputs from the results.
        Linha_titulo(GridRelatorioDados, "   ")
        Linha_titulo(GridRelatorioDados, "Resultados")
        GridRelatorioDados.Rows.Add(lblNumero_degraus.Text, lblNumero_degraus_resp.Text)
        GridRelatorioDados.Rows.Add(lblNumero_quedas.Text, lblNumero_de_quedas_resp.Text)
        GridRelatorioDados.Rows.Add(lblComprimento_de_queda.Text, lblComprimento_de_queda_resp.Text)
        GridRelatorioDados.Rows.Add(lblProfundidade_anterior.Text, lblProfundidade_anterior_resp.Text)
        GridRelatorioDados.Rows.Add(lblProfundidade_posterior.Text, lblProfundidade_posterior_resp.Text)
        GridRelatorioDados.Rows.Add(lblProfundidade_conjugada.Text, lblProfundidade_conjugada_resp.Text)
        GridRelatorioDados.Rows.Add(lblProfundidade_critica.Text, lblProfundidade_critica_resp.Text)
        GridRelatorioDados.Rows.Add(lblComp_do_ressalto.Text, lblComp_do_ressalto_resp.Text)
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Exportar_relatorio(GridRelatorioDados, "Escoamento em Degraus - Regime Nappe Flow")
    End Sub

    Private Sub SSTabNappe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabNappe.SelectedIndexChanged
        'Só se chega aos resultados depois de Calcular e Ok
        If Me.SSTabNappe.SelectedIndex <> 0 And cmdOk.Enabled = False Then
            Me.SSTabNappe.SelectedIndex = 0 'Guia principal
            MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' From 0, twenty ticks of 5 reach exactly 100, the value the equality test waits for.
        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Ok opens the results tab and is enabled only once the bar is full.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.SSTabNappe.SelectedIndex = 1
    End Sub

End Class
