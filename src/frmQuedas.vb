' Drives a form that computes a single drop structure for a rectangular channel from four typed
' inputs (flow, width, drop height, upstream depth), shows the results on three more tabs, and can
' export them to Excel. Calcular runs Rotina_erros_degrau, which validates the text boxes and
' calls Calculo_degrau. That routine gets every hydraulic value from the Quedas module;
' Verificação_degrau then picks the sketch and may flag submergence,
' Impressão_de_resultados_quedas fills the labels, and Relatório_degrau copies those labels into
' the grid. The shared flag controleQuedas decides whether the progress bar runs, and only when
' Timer1 fills it is cmdOk enabled. The tab handler treats cmdOk.Enabled as the sign that the
' results match the current inputs, and any keystroke in an input disables it again.
Imports Excel = Microsoft.Office.Interop.Excel

Friend Class frmQuedas
    Inherits System.Windows.Forms.Form


    Public Foco_degrau As String
    ''' <summary>
    ''' Error flag shared by the calculation chain: cmdCalcular resets it to 0, and
    ''' Rotina_erros_degrau or Verificação_degrau set it to 1 for empty, non-positive or submerged
    ''' cases, which keeps the tabs from being enabled and the progress bar from starting.
    ''' </summary>
    Dim controleQuedas As Integer
    Dim limiteColuna As Integer = 2090

    ''' <summary>
    ''' Disabling cmdOk and stopping the timer first keeps the result tabs locked until this run's
    ''' progress completes; the flag must be zeroed before validation because only failures ever set
    ''' it.
    ''' </summary>
    Private Sub cmdCalcular_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_degrau.Click
        'Efetua os cálculos para uma seção retangular
        cmdOk.Enabled = False
        Timer1.Enabled = False
        ProgressBar1.Value = 0 'Inicializa a barra de progresso
        controleQuedas = 0
        Rotina_erros_degrau()
    End Sub
    ''' <summary>
    ''' Activated fires every time the form regains activation, so focus returns to the flow field
    ''' each time, not only at load.
    ''' </summary>
    Private Sub frmDegraus_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        'Foco inicial
        txtVazao_degrau.Focus()
    End Sub

    Private Sub cmdCancelar_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_degrau.Click
        'Fechamento do formulário
        Me.Close()
    End Sub

    Private Sub cmdSalvar_como_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        'Salvamento dos resultados
        Salvar_como_degrau()
    End Sub

    Private Sub cmdTerminar1_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_degrau.Click
        'Fecha o formulário
        Me.Close()
    End Sub
    Private Sub cmdTerminar2_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_degrau.Click
        'Fecha o formulário
        Me.Close()
    End Sub
    Private Sub cmdTerminar3_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_degrau.Click
        'Fecha o formulário
        Me.Close()
    End Sub
    Private Sub cmdVisualizar_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_degrau.Click
        'Seleção das abas
        Me.SSTabDegrau.SelectedIndex = 2
    End Sub
    ''' <summary>
    ''' Setting SelectedIndex raises SSTabDegrau_SelectedIndexChanged before the pages are enabled,
    ''' so its guard may send the user back to tab 0 when no finished calculation exists.
    ''' </summary>
    Private Sub cmdRelatorio_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio_degrau.Click
        'Seleção das abas
        Me.SSTabDegrau.SelectedIndex = 3

        Me.SSTabDegrau.TabPages.Item(1).Enabled = True
        Me.SSTabDegrau.TabPages.Item(2).Enabled = True
        Me.SSTabDegrau.TabPages.Item(3).Enabled = True

    End Sub

    ''' <summary>
    ''' Same flow as cmdRelatorio_degrau_Click, reached from another tab's button.
    ''' </summary>
    Private Sub cmdRelatorio2_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_degrau.Click
        'Seleção das abas
        Me.SSTabDegrau.SelectedIndex = 3

        Me.SSTabDegrau.TabPages.Item(1).Enabled = True
        Me.SSTabDegrau.TabPages.Item(2).Enabled = True
        Me.SSTabDegrau.TabPages.Item(3).Enabled = True
    End Sub

    Private Sub txtVazao_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_degrau.KeyPress
        'Entrada de dados apenas numéricos
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' InStr searches the whole text, so a second comma is discarded even when the first is
        ' selected. For example, with "1,5" a typed '.' becomes ',' and is dropped. This branch
        ' skips the reset below, so a rejected duplicate comma leaves the last result valid.
        If eventArgs.KeyChar = ","c And InStr(txtVazao_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Digits, backspace (Chr(8)) and the comma pass, and every other key becomes Chr(0).
            ' Pasted text does not go through KeyPress, which is why Rotina_erros_degrau re-checks
            ' with IsNumeric.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' Reached for every key except a duplicate comma, whether it was accepted or not;
            ' stopping the timer and disabling cmdOk marks the earlier results stale, so the tab
            ' guard demands a new Calcular.
            Timer1.Enabled = False
            ProgressBar1.Value = 0 ' Zera o progresso
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as txtVazao_degrau_KeyPress, applied to the width field.
    ''' </summary>
    Private Sub txtLargura_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_degrau.KeyPress
        'Entrada de dados apenas numéricos
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtLargura_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as txtVazao_degrau_KeyPress, applied to the drop height field.
    ''' </summary>
    Private Sub txtAltura_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura_degrau.KeyPress
        'Entrada de dados apenas numéricos
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtAltura_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as txtVazao_degrau_KeyPress, applied to the upstream depth field.
    ''' </summary>
    Private Sub txtProf_Montante_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProf_Montante_degrau.KeyPress
        'Entrada de dados apenas numéricos
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtProf_Montante_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing the four inputs makes SSTabDegrau_SelectedIndexChanged refuse every other tab until
    ''' all four are filled and calculated.
    ''' </summary>
    Private Sub frmDegraus_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Inicializações
        cmdOk.Enabled = False
        Me.SSTabDegrau.SelectedIndex = 0 'Guia principal
        Me.txtVazao_degrau.Focus()
        Me.txtVazao_degrau.Text = Nothing
        Me.txtLargura_degrau.Text = Nothing
        Me.txtAltura_degrau.Text = Nothing
        Me.txtProf_Montante_degrau.Text = Nothing
    End Sub

    ''' <summary>
    ''' Validates, calculates, then arms the progress bar. The outcome travels in controleQuedas
    ''' rather than a return value, because Calculo_degrau can also set the flag through
    ''' Verificação_degrau.
    ''' </summary>
    Sub Rotina_erros_degrau()
        'Rotina de verificações dos dados de entrada: erros comuns
        Dim Vazao As Double
        Dim Largura As Double
        Dim Altura As Double
        Dim Y_Montante As Double

        ' Emptiness is tested first so it gets its own message; in VB string comparison
        ' vbNullString equals an empty Text.
        If txtVazao_degrau.Text = vbNullString Or txtLargura_degrau.Text = vbNullString Or _
                    txtAltura_degrau.Text = vbNullString Or txtProf_Montante_degrau.Text = vbNullString Then
            Me.SSTabDegrau.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleQuedas = 1
        Else
            If IsNumeric(txtVazao_degrau.Text) And IsNumeric(txtLargura_degrau.Text) And _
                    IsNumeric(txtAltura_degrau.Text) And IsNumeric(txtProf_Montante_degrau.Text) Then
                Vazao = CDbl(txtVazao_degrau.Text)
                Largura = CDbl(txtLargura_degrau.Text)
                Altura = CDbl(txtAltura_degrau.Text)
                Y_Montante = CDbl(txtProf_Montante_degrau.Text)
            End If
            ' Zero, negative or non-numeric values in any field never reach Calculo_degrau; they
            ' give the incompatible-data warning and set controleQuedas to 1.
            If Vazao > 0 And Largura > 0 And Altura > 0 And Y_Montante > 0 Then
                Calculo_degrau()

            Else
                Me.SSTabDegrau.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleQuedas = 1
            End If

        End If

        ' A value of 0 here means the inputs were valid and the drop is not submerged. A submerged
        ' result has already been written to the labels and grid, but the tabs are not enabled and
        ' the timer never starts, so cmdOk stays disabled.
        If controleQuedas = 0 Then

            Me.SSTabDegrau.TabPages.Item(1).Enabled = True
            Me.SSTabDegrau.TabPages.Item(2).Enabled = True
            Me.SSTabDegrau.TabPages.Item(3).Enabled = True

        ElseIf controleQuedas = 1 Then
            Exit Sub
        End If
        ' Restarts the bar at 0 on a 0–100 scale; Timer1_Tick then advances it and enables cmdOk
        ' at 100.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum 'Inicializa
        End If

    End Sub

    ''' <summary>
    ''' Assumes Rotina_erros_degrau has already confirmed four positive numeric inputs. Each field
    ''' is first replaced by the text Quedas.Configuração_PV_Degrau returns for it, and the numbers
    ''' below are read back from that replaced text.
    ''' </summary>
    Sub Calculo_degrau()

        txtVazao_degrau.Text = Quedas.Configuração_PV_Degrau(txtVazao_degrau.Text)
        txtLargura_degrau.Text = Quedas.Configuração_PV_Degrau(txtLargura_degrau.Text)
        txtAltura_degrau.Text = Quedas.Configuração_PV_Degrau(txtAltura_degrau.Text)
        txtProf_Montante_degrau.Text = Quedas.Configuração_PV_Degrau(txtProf_Montante_degrau.Text)

        Dim Vazao As Single
        Dim Largura As Single
        Dim Altura As Single
        Dim Y_Montante As Single

        'Conversão dos valores de entrada
        Vazao = CSng(txtVazao_degrau.Text)
        Largura = CSng(txtLargura_degrau.Text)
        Altura = CSng(txtAltura_degrau.Text)
        Y_Montante = CSng(txtProf_Montante_degrau.Text)

        ' Num is computed first because Ld, Y1, Y2 and Ym all derive from it and the drop height;
        ' Lj then needs Y2 and Ym, while Yc depends only on flow and width.
        Dim Yc As Single
        Dim Y1 As Single
        Dim Y2 As Single
        Dim Num As Single
        Dim Ld As Single
        Dim Ym As Single
        Dim Lj As Single
        ' Holds 0.7·Yc rounded to two decimals; for example, a Yc of 0.53 gives 0.371, stored as
        ' 0.37.
        Dim Yc_maior70porcent As Single

        'Número de Quedas
        Num = Quedas.Num_quedas(Vazao, Altura, Largura)
        'Ld
        Ld = Quedas.Compr_queda(Num, Altura)
        'Y1
        Y1 = Quedas.Prof_anterior_queda(Num, Altura)
        'Y2
        Y2 = Quedas.Prof_posterior_queda(Num, Altura)
        'Ym
        Ym = Quedas.Prof_conjugada_queda(Num, Altura)
        'Lj
        Lj = Quedas.Compr_ressalto_degrau(Y2, Ym)
        'Yc
        Yc = Quedas.Prof_critica_degrau(Vazao, Largura)
        '70% de Yc
        Yc_maior70porcent = CSng(Math.Round(0.7 * Yc, 2))

        ' Argument order matters: Verificação_degrau's parameters are named Ym, Yc, Yp and Y2 but
        ' receive the upstream depth, Yc, Y1 and Ym in that order, so its submergence test
        ' compares Y1 with Ym.
        Verificação_degrau(Y_Montante, Yc, Y1, Ym)

        'Impressão dos resultados quedas singulares
        Impressão_de_resultados_quedas(Math.Round(Num, 3), Math.Round(Ld, 2), Math.Round(Y1, 2), Math.Round(Y2, 2), _
                                       Math.Round(Ym, 2), Math.Round(Yc, 2), Math.Round(Lj, 2), _
                                       Y_Montante, Yc_maior70porcent)
        ' The report reads the label texts just written, so it must run after
        ' Impressão_de_resultados_quedas; results are printed and reported even when the drop was
        ' flagged submerged.
        Relatório_degrau()


    End Sub

    ''' <summary>
    ''' Parameters are Object and are compared by late binding. An upstream depth at or below Yc
    ''' shows img1 and hides the critical-depth labels, while a larger depth shows img2 with them.
    ''' </summary>
    Sub Verificação_degrau(ByRef Ym As Object, ByRef Yc As Object, ByRef Yp As Object, ByRef Y2 As Object)
        'Verificação de tipos de degraus
        If Ym <= Yc Then
            img1_degrau.Visible = True
            img2_degrau.Visible = False
            lblProf_critica2_degrau.Enabled = False
            lblAltura_critica_degrau.Enabled = False
            lblProf_critica2_degrau.Visible = False
            lblAltura_critica_degrau.Visible = False
        Else
            img1_degrau.Visible = False
            img2_degrau.Visible = True
            lblProf_critica2_degrau.Enabled = True
            lblAltura_critica_degrau.Enabled = True
            lblProf_critica2_degrau.Visible = True
            lblAltura_critica_degrau.Visible = True
        End If
        ' Yp (Y1 from Calculo_degrau) above Y2 (Ym) counts as submerged. Setting controleQuedas to
        ' 1 only changes what Rotina_erros_degrau does afterwards, since the results are still
        ' printed.
        If Yp > Y2 Then
            Me.SSTabDegrau.SelectedIndex = 0 'Guia principal
            MessageBox.Show("O degrau está submerso!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleQuedas = 1
        Else
        End If
    End Sub

    ''' <summary>
    ''' Receives values already rounded by Calculo_degrau (Num to three decimals, lengths to two,
    ''' upstream depth as typed) and converts each Object implicitly to label text. resp2 through
    ''' resp7 are written twice, once to the results tab and once to the visualization tab.
    ''' </summary>
    Sub Impressão_de_resultados_quedas(ByRef resp1 As Object, ByRef resp2 As Object, _
                                       ByRef resp3 As Object, ByRef resp4 As Object, _
                                       ByRef resp5 As Object, ByRef resp6 As Object, _
                                       ByRef resp7 As Object, ByRef resp8 As Object, ByRef resp9 As Object)

        lblNumero_de_quedas_resp.Text = resp1 'Número de quedas
        lblComprimento_de_queda_resp.Text = resp2 'Comprimento de queda
        lblProfundidade_anterior_resp.Text = resp3 'Profundidade a montante
        lblProfundidade_posterior_resp.Text = resp4 'Profundidade a jusante da queda
        lblProfundidade_conjugada_resp.Text = resp5 'Profundidade conjugada
        lblProfundidade_critica_degrau_resp.Text = resp6 'Profundidade critica
        lblComp_do_ressalto_degraus_resp.Text = resp7 'Comprimento do ressalto
        lblProf_Montante2_degrau.Text = resp8 'Profundidade à montante - guia visualização
        ' resp9 is the 0.7·Yc value from Calculo_degrau, not Yc itself.
        lblProf_Yo_degrau.Text = resp9 'Profundidade critica - guia visualização
        'Profundidade à montante
        lbProf_anterior_degrau.Text = resp3
        'Profundidade a jusante
        lblProf_posterior_degrau.Text = resp4
        'Profundidade conjugada
        lblProf_conjugada_degrau.Text = resp5
        'Comprimento de queda
        lblCompr_queda.Text = resp2
        'Comprimento de ressalto
        lblCompr_ressalto_degrau.Text = resp7
        'Altura crítica
        lblAltura_critica_degrau.Text = resp6

    End Sub
    ''' <summary>
    ''' Selection colors equal the normal colors, so clicking a report cell leaves its look
    ''' unchanged.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As System.Windows.Forms.DataGridView)
        'Configuração geral da tabela com o relatório
        With dataGrid.DefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 11, Drawing.FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With

        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 12, Drawing.FontStyle.Regular)
        End With


    End Sub

    '------------------------------------------------
    'Rotina para o Relatório das Quedas Singulares
    '------------------------------------------------
    Sub Relatório_degrau()

        'Configuração geral da tabela com o relatório
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first makes each calculation rebuild the report instead of appending to it.
        GridRelatorioDados.Rows.Clear()
        Dim i As Integer
        Dim newCell As HMergedCell

        ' Adds 24 empty rows, though only rows 0–13 receive text below.
        For i = 0 To 23
            GridRelatorioDados.Rows.Add()
        Next i


        'Linha 0
        For i = 0 To 1
            ' Rows 0, 5 and 6 have both cells swapped for HMergedCell objects that carry the same
            ' LeftColumn 0 to RightColumn 1 range; their text goes in column 0.
            GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
            newCell = CType(GridRelatorioDados.Rows(0).Cells(i), HMergedCell)
            newCell.LeftColumn = 0
            newCell.RightColumn = 1
        Next i

        ' The indexer is (column, row): column 0 holds captions and column 1 values. Row 0 is the
        ' input heading, rows 1–4 the inputs, row 5 a blank spacer, row 6 the results heading and
        ' rows 7–13 the results.
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"
        GridRelatorioDados(0, 1).Value = lblVazao_degrau.Text
        GridRelatorioDados(0, 2).Value = lblLargura_degrau.Text
        GridRelatorioDados(0, 3).Value = lblAltura_degrau.Text
        GridRelatorioDados(0, 4).Value = lblPofundidade_montante_degrau.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        ' Input values come from the text boxes after Calculo_degrau rewrote them through
        ' Configuração_PV_Degrau.
        GridRelatorioDados(1, 1).Value = txtVazao_degrau.Text
        GridRelatorioDados(1, 2).Value = txtLargura_degrau.Text
        GridRelatorioDados(1, 3).Value = txtAltura_degrau.Text
        GridRelatorioDados(1, 4).Value = txtProf_Montante_degrau.Text

        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        For i = 0 To 1
            GridRelatorioDados.Rows(5).Cells(i) = New HMergedCell
            newCell = CType(GridRelatorioDados.Rows(5).Cells(i), HMergedCell)
            newCell.LeftColumn = 0
            newCell.RightColumn = 1
        Next i


        GridRelatorioDados(0, 5).Value = "   "
        For i = 0 To 1
            GridRelatorioDados.Rows(6).Cells(i) = New HMergedCell
            newCell = CType(GridRelatorioDados.Rows(6).Cells(i), HMergedCell)
            newCell.LeftColumn = 0
            newCell.RightColumn = 1
        Next i

        GridRelatorioDados(0, 6).Value = "Resultados"
        GridRelatorioDados(0, 7).Value = lblNumero_quedas.Text
        GridRelatorioDados(0, 8).Value = lblComprimento_de_queda.Text
        GridRelatorioDados(0, 9).Value = lblProfundidade_anterior.Text
        GridRelatorioDados(0, 10).Value = lblProfundidade_posterior.Text
        GridRelatorioDados(0, 11).Value = lblProfundidade_conjugada.Text
        GridRelatorioDados(0, 12).Value = lblProfundidade_critica_degrau.Text
        GridRelatorioDados(0, 13).Value = lblComp_do_ressalto_degraus.Text

        ' Values are copied from the result labels, so this depends on
        ' Impressão_de_resultados_quedas having run first.
        GridRelatorioDados(1, 7).Value = lblNumero_de_quedas_resp.Text
        GridRelatorioDados(1, 8).Value = lblComprimento_de_queda_resp.Text
        GridRelatorioDados(1, 9).Value = lblProfundidade_anterior_resp.Text
        GridRelatorioDados(1, 10).Value = lblProfundidade_posterior_resp.Text
        GridRelatorioDados(1, 11).Value = lblProfundidade_conjugada_resp.Text
        GridRelatorioDados(1, 12).Value = lblProfundidade_critica_degrau_resp.Text
        GridRelatorioDados(1, 13).Value = lblComp_do_ressalto_degraus_resp.Text

    End Sub

#Region "Salvar Como..."

    Private Sub Salvar_como_degrau()


    End Sub

#End Region

    ''' <summary>
    ''' Asks first, then opens a visible Excel instance with a new workbook and fills its first
    ''' sheet with the same captions and values as the report grid, read from the labels and text
    ''' boxes as they stand at that moment.
    ''' </summary>
    Private Sub exportarExcel()

        Dim msgResult As DialogResult
        msgResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
        If msgResult = Windows.Forms.DialogResult.Yes Then

            'Instanciação da variável de aplicação
            Dim appExcel As New Excel.Application

            'Torna a aplicação visível
            appExcel.Application.Visible = True

            'Adiciona um novo Workbook
            Dim wb As Excel.Workbook

            'Cria um novo workbook
            wb = appExcel.Workbooks.Add

            'instancia uma nova planilha
            Dim plan As Excel.Worksheet

            ' Cells use 1-based (row, column) indices. Each data row puts its caption in column 1,
            ' merged over columns 1–6, and its value in column 7, while rows 3, 9, 18 and 19 are
            ' merged blank spacers.
            plan = wb.Sheets(1) 'Adiciona a primeira planilha no Workbook


            plan.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            plan.Cells(2, 1) = "                                                      Quedas Singulares                                                   "

            plan.Range(plan.Cells(3, 1), plan.Cells(3, 7)).Merge()
            plan.Cells(4, 1) = "                                                       Dados de Entrada                                                    "

            plan.Cells(5, 1) = lblVazao_degrau.Text
            plan.Range(plan.Cells(5, 1), plan.Cells(5, 6)).Merge()
            plan.Cells(5, 7) = txtVazao_degrau.Text

            plan.Cells(6, 1) = lblLargura_degrau.Text
            plan.Range(plan.Cells(6, 1), plan.Cells(6, 6)).Merge()
            plan.Cells(6, 7) = txtLargura_degrau.Text

            plan.Cells(7, 1) = lblAltura_degrau.Text
            plan.Range(plan.Cells(7, 1), plan.Cells(7, 6)).Merge()
            plan.Cells(7, 7) = txtAltura_degrau.Text

            plan.Cells(8, 1) = lblPofundidade_montante_degrau.Text
            plan.Range(plan.Cells(8, 1), plan.Cells(8, 6)).Merge()
            plan.Cells(8, 7) = txtProf_Montante_degrau.Text

            plan.Range(plan.Cells(9, 1), plan.Cells(9, 7)).Merge()

            plan.Cells(10, 1) = "                                                             Resultados                                                       "

            plan.Cells(11, 1) = lblNumero_quedas.Text
            plan.Range(plan.Cells(11, 1), plan.Cells(11, 6)).Merge()
            plan.Cells(11, 7) = lblNumero_de_quedas_resp.Text

            plan.Cells(12, 1) = lblComprimento_de_queda.Text
            plan.Range(plan.Cells(12, 1), plan.Cells(12, 6)).Merge()
            plan.Cells(12, 7) = lblComprimento_de_queda_resp.Text

            plan.Cells(13, 1) = lblProfundidade_anterior.Text
            plan.Range(plan.Cells(13, 1), plan.Cells(13, 6)).Merge()
            plan.Cells(13, 7) = lblProfundidade_anterior_resp.Text

            plan.Cells(14, 1) = lblProfundidade_posterior.Text
            plan.Range(plan.Cells(14, 1), plan.Cells(14, 6)).Merge()
            plan.Cells(14, 7) = lblProfundidade_posterior_resp.Text

            plan.Cells(15, 1) = lblProfundidade_conjugada.Text
            plan.Range(plan.Cells(15, 1), plan.Cells(15, 6)).Merge()
            plan.Cells(15, 7) = lblProfundidade_conjugada_resp.Text

            plan.Cells(16, 1) = lblProfundidade_critica_degrau.Text
            plan.Range(plan.Cells(16, 1), plan.Cells(16, 6)).Merge()
            plan.Cells(16, 7) = lblProfundidade_critica_degrau_resp.Text

            plan.Cells(17, 1) = lblComp_do_ressalto_degraus.Text
            plan.Range(plan.Cells(17, 1), plan.Cells(17, 6)).Merge()
            plan.Cells(17, 7) = lblComp_do_ressalto_degraus_resp.Text

            plan.Range(plan.Cells(18, 1), plan.Cells(18, 7)).Merge()

            plan.Range(plan.Cells(19, 1), plan.Cells(19, 7)).Merge()


            ' Dropping the three references and then calling GC.Collect lets the runtime release
            ' its COM wrappers. Quit is never called, so Excel stays open with the sheet for the
            ' user.
            plan = Nothing
            wb = Nothing
            appExcel = Nothing

        Else

            ' Declining returns here, before the GC.Collect call.
            Exit Sub

        End If

        'Libere as variáveis
        GC.Collect()

    End Sub


    ''' <summary>
    ''' Runs the export without checking whether a calculation finished, so it writes whatever the
    ''' controls currently show.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exportarExcel()
    End Sub

    ''' <summary>
    ''' Guards every tab change: if any input is empty, or cmdOk is still disabled (no completed
    ''' progress since the last edit or Calcular), a move to another tab is undone and a warning is
    ''' shown.
    ''' </summary>
    Private Sub SSTabDegrau_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabDegrau.SelectedIndexChanged
        Static iAntPage As Short = CShort(SSTabDegrau.SelectedIndex)
        If txtVazao_degrau.Text = "" Or txtAltura_degrau.Text = "" Or txtLargura_degrau.Text = "" Or txtProf_Montante_degrau.Text = "" Then
            If Me.SSTabDegrau.SelectedIndex <> 0 Then
                ' Setting SelectedIndex back to 0 raises this handler again, but with index 0
                ' neither branch acts, so it does not loop.
                Me.SSTabDegrau.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
            End If
        ElseIf cmdOk.Enabled = False Then
            If Me.SSTabDegrau.SelectedIndex <> 0 Then
                Me.SSTabDegrau.SelectedIndex = 0 'Guia principal
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each tick adds 5, so from 0 the bar reaches exactly 100 after 20 ticks and the equality test
    ''' fires. A step that does not divide 100 would push Value past Maximum, which ProgressBar
    ''' rejects with an exception.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            ' Enabling cmdOk is what unlocks the tab guard in SSTabDegrau_SelectedIndexChanged.
            Me.cmdOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reachable only after the progress completes, since in this form's code cmdOk is enabled only
    ''' by Timer1_Tick.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.SSTabDegrau.SelectedIndex = 1
    End Sub

    Private Sub lblNumero_de_quedas_resp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNumero_de_quedas_resp.Click

    End Sub
End Class
