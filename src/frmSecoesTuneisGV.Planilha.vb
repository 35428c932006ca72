' Sets up a form that computes gradually varied flow for an irregular channel section, working in
' steps. The user enters section points in GridPontos, typing them or pasting them with Ctrl+V,
' and presses btnMontaSecao, which only starts TimerSecao. When that progress bar reaches its
' maximum, the tick handler loads and checks the points, draws the section and unlocks the
' hydraulic inputs through formataDadosEntrada. btnCalcular_Click then checks those inputs in
' rotinaErro, passes them to entrada_dados through shared form fields, and fills the result
' labels, grid, report and chart. exportarExcel copies those labels and DataGridView1 into a new
' Excel workbook that stays visible.
Imports System.Math
Imports System.IO
Imports Microsoft.Office.Interop
Partial Public Class frmSecoesTuneisGV
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resets the input panel for a new calculation once a section has been built: it relabels the
    ''' four inputs, blanks their text boxes and enables frameDados, which btnCalcular_Click checks
    ''' before it will run.
    ''' </summary>
    Private Sub formataDadosEntrada()
        Button2.Enabled = False
        frameDados.Enabled = True
        frameCond.Enabled = True
        lblVariavel01.Text = "Vazão de Projeto (m³/s)"
        lblVariavel01.BorderStyle = BorderStyle.None
        lblVariavel01.BackColor = Color.WhiteSmoke
        txtVariavel01.Text = Nothing
        lblVariavel02.Text = "Declividade (m/m)"
        lblVariavel02.BorderStyle = BorderStyle.None
        lblVariavel02.BackColor = Color.WhiteSmoke
        txtVariavel02.Text = Nothing
        lblVariavel03.Text = "Rugosidade Manning - n(C)"
        lblVariavel03.BorderStyle = BorderStyle.None
        lblVariavel03.BackColor = Color.WhiteSmoke
        txtVariavel03.Text = Nothing
        Label29.Text = "Intervalo de Cálculo (m)"
        Label29.BorderStyle = BorderStyle.None
        Label29.BackColor = Color.WhiteSmoke
        TextBox1.Text = Nothing
        cmdsir_TabManning.Enabled = True
        cmdsir_TabManning.Visible = True
    End Sub

    ''' <summary>
    ''' Runs the calculation: it checks that a section exists, validates and stores the inputs,
    ''' computes, then shows the results. TimerModulo finishes the progress bar and enables btnOk.
    ''' </summary>
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        Me.ProgressBarModulo.Value = 0
        Me.Cursor = Cursors.WaitCursor

        ' frameDados is enabled only by the successful path of TimerSecao_Tick and by
        ' formataDadosEntrada, so a disabled frame means no section has been built yet.
        If Me.frameDados.Enabled = False Then
            MessageBox.Show("Entrada de dados incompleta!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ProgressBarModulo.Value = ProgressBarModulo.Value + 10

        ' rotinaErro both validates the inputs and copies them into vazao, declividade,
        ' coefManningCalha, intervalo_calc and elev, so entrada_dados must not be called before it
        ' returns True.
        If rotinaErro() = False Then
            Me.Cursor = Cursors.Default
            Me.ProgressBarModulo.Value = 0
            Exit Sub
        End If

        Me.TimerModulo.Enabled = True

            ' The bar is restarted here, so the earlier +10 only shows while validation runs;
            ' after the steps below it stands at 30, and each TimerModulo tick adds 10 until it
            ' reaches exactly 100.
            Me.ProgressBarModulo.Value = 0
            'Criando Barra de progresso visual
            Me.ProgressBarModulo.Maximum = 100

            ProgressBarModulo.Value = ProgressBarModulo.Value + 10

            ProgressBarModulo.Value = ProgressBarModulo.Value + 10
            'Função de entrada de dados

            Me.entrada_dados()
            ' An iteration counter above 100 after entrada_dados ends the run before any result is
            ' shown, and leaves btnOk disabled so the results tab cannot be opened.
            If interacoes > 100.0# Then
                Me.TimerModulo.Enabled = False
                Me.Cursor = Cursors.Default
                btnOk.Enabled = False
                Me.ProgressBarModulo.Value = 0
                Exit Sub
            End If

            'progressbar 40% termina a tela de calculos
            ProgressBarModulo.Value = ProgressBarModulo.Value + 10

            ' The order matters: gridviewresultados and ResultadosTab read the module-level
            ' results left by entrada_dados, and the Excel export later reads the labels these
            ' calls fill.
            gridviewresultados()
            ResultadosTab()
            Relatório()

            carregaGrafico2()

            Me.Cursor = Cursors.Default


    End Sub
    ''' <summary>
    ''' Copies the computed values into the result labels. Depths and Froude use "F3" (three
    ''' decimals), and the two water-surface elevations use "F2"; regime and cont_JM are shown as
    ''' they are.
    ''' </summary>
    Private Sub ResultadosTab()
        Label12.Text = "El. da Profundidade Normal (m)"
        Label11.Text = "Froude"
        Label9.Text = "Profundidade Critica (m) "
        Label18.Text = "Regime de Escoamento"
        Label24.Text = "El. do NA na Seção de Controle (m)"
        Label23.Text = "El. do NA na Seção oposta (m)"
        Label28.Text = controle
        Label8.Text = Format(prof_normal, "F3")
        Label7.Text = Format(n_froude, "F3")
        Label19.Text = Format(prof_crit, "F3")
        Label20.Text = Format(regime, "")
        Label27.Text = Format(cont_JM, "")
        Label10.Text = Format(el_SC, "F2")
        Label6.Text = Format(el_SO, "F2")

        ' The boundary-condition group reflects the radio button chosen in rotinaErro: with no
        ' condition it is blanked, and with an upstream or downstream elevation it shows the NA_MJ
        ' caption and the elevation text as normalized there.
        If semCC.Checked = True Then
            GroupBox6.Enabled = False
            Label42.Text = Nothing
            Label43.Text = Nothing
        End If
        If Eljusante.Checked = True Or Elmontante.Checked = True Then
            GroupBox6.Enabled = True
            Label42.Text = NA_MJ
            Label43.Text = elevacaodados.Text
        End If


        Call interface_padrao()

        Call Relatório()

    End Sub
    ''' <summary>
    ''' Shows the inputs actually used, read back from the parsed fields and not from the text
    ''' boxes. Slope gets four decimals, so 0.00127 is shown as 0.0013; the decimal separator
    ''' follows the current culture.
    ''' </summary>
    Private Sub interface_padrao()
        Label16.Text = "Vazão de Projeto (m³/s)"
        Label4.Text = Format(vazao, "F3")

        Label15.Text = "Declividade (m/m)"
        Label3.Text = Format(declividade, "F4")

        Label14.Text = "Coeficiente de Manning - n(C)"
        Label2.Text = Format(coefManningCalha, "F3")

        Label35.Text = "Intervalo de Cálculo Δy (m)"
        Label34.Text = Format(intervalo_calc, "F3")

    End Sub
    ''' <summary>
    ''' Validates the input boxes and, as a side effect, writes the parsed values into the shared
    ''' fields used by the calculation. Returns False after showing a message on the first problem
    ''' found.
    ''' </summary>
    Function rotinaErro() As Boolean

        '###########################################################################
        'Programação de avisos para facilitar uso do software por parte do usuario
        '###########################################################################

        If txtVariavel01.Text = Nothing Or txtVariavel02.Text = Nothing Or txtVariavel03.Text = Nothing Or TextBox1.Text = Nothing Then
            MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        ' Each entry is passed through Configuração_PV and written back into its box before CDbl
        ' converts it, so the box shows the text that was actually parsed.
        txtVariavel01.Text = SisCCoH.Esc_Livres.Configuração_PV(txtVariavel01.Text)
        txtVariavel02.Text = SisCCoH.Esc_Livres.Configuração_PV(txtVariavel02.Text)
        txtVariavel03.Text = SisCCoH.Esc_Livres.Configuração_PV(txtVariavel03.Text)
        TextBox1.Text = SisCCoH.Esc_Livres.Configuração_PV(TextBox1.Text)


        vazao = CDbl(txtVariavel01.Text)
        declividade = CDbl(txtVariavel02.Text)
        coefManningCalha = CDbl(txtVariavel03.Text)
        intervalo_calc = CDbl(TextBox1.Text)
        ''analisa em relação a dados negativos
        If coefManningCalha <= 0.0# Or declividade <= 0.0# Or vazao <= 0.0# Or intervalo_calc <= 0.0# Then
            MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If


        ' maxvaz and maxprof are zeroed by btnLimpaGrid_Click, so after the grid is cleared every
        ' positive flow is rejected here until they are set again.
        If vazao > maxvaz Or profundidade > maxprof Then
            MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        If vazao <= 0.0# Or coefManningCalha <= 0.0# Or intervalo_calc <= 0.0# Then
            MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If


        ' The three radio buttons set the boundary condition. With none, the elevation box is
        ' cleared; each elevation option requires a value, stores it in elev and sets the caption
        ' that ResultadosTab shows in Label42.
        If semCC.Checked = True Then elevacaodados.Text = Nothing

        If Eljusante.Checked = True Then
            If elevacaodados.Text = Nothing Then
                MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            elevacaodados.Text = SisCCoH.Esc_Livres.Configuração_PV(elevacaodados.Text)
            elev = CDbl(elevacaodados.Text)
            NA_MJ = "NA de Jusante - Final (m)"
        End If

        If Elmontante.Checked = True Then
            If elevacaodados.Text = Nothing Then
                MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            elevacaodados.Text = SisCCoH.Esc_Livres.Configuração_PV(elevacaodados.Text)
            elev = CDbl(elevacaodados.Text)
            NA_MJ = "NA de Montante - Inicial (m)"
        End If

        ' This check comes last, so an empty selection is reported only after all numeric inputs
        ' have passed.
        If semCC.Checked = False And Elmontante.Checked = False And Eljusante.Checked = False Then
            MessageBox.Show("Entrada de dados incorreta.Selecione uma opção para condição de contorno", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Disposes the form, then kills every EXCEL process whose main window title is blank, which is
    ''' how hidden instances appear. Workbooks opened by exportarExcel are visible, have a title and
    ''' are left running.
    ''' </summary>
    Private Sub btnTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminar.Click
        Me.Dispose()
        'Kill EXCEL Task by name
        Dim pp() As System.Diagnostics.Process
        pp = System.Diagnostics.Process.GetProcessesByName("EXCEL")
        For Each p As System.Diagnostics.Process In pp
            If p.MainWindowTitle.Trim = "" Then

                p.Kill()
            End If
        Next
        Me.Close() 'Fecha o programa
    End Sub

    ''' <summary>
    ''' Switches to the second tab; btnOk is enabled only when TimerModulo completes a run.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.TabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Returns the form to its point-entry state: it clears the grid, drawing and progress bar,
    ''' reloads the spreadsheet and clears its points, and zeroes the capacity limits that
    ''' rotinaErro compares against.
    ''' </summary>
    Private Sub btnLimpaGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpaGrid.Click
        Me.GridPontos.Rows.Clear()
        Me.picGraphic.BackgroundImage = Nothing
        Me.picGraphic.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Me.ProgressBarSecao.Value = 0
        Me.btnMontaSecao.Enabled = True
        Me.lblStatus.Text = "Insira os pontos na tabela ..."
        'Chama função para carregar planihla.
        consultaPlanilha1()
        Call limpaPontosPlanilha()

        maxprof = 0
        maxvaz = 0
        profundidade = 0
        vazao = 0


    End Sub

    ''' <summary>
    ''' Only starts the section build; the points are actually read and drawn in TimerSecao_Tick
    ''' after about ten ticks.
    ''' </summary>
    Private Sub btnMontaSecao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMontaSecao.Click
        ''pré requisitos para montagem da seção
        If Me.GridPontos.RowCount - 1 = 0 Then
            MessageBox.Show("Entrada de dados incompleta! Insira os pontos na tabela.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Me.ProgressBarSecao.Maximum = 100
        Me.ProgressBarSecao.Minimum = 0
        Me.ProgressBarSecao.Value = 0

        Me.TimerSecao.Enabled = True
        Me.lblStatus.Text = "Carregando Pontos ..."

    End Sub


    ''' <summary>
    ''' Adds 10 per tick. The equality test works because btnCalcular_Click leaves the bar at 30, a
    ''' multiple of 10 below the maximum of 100.
    ''' </summary>
    Private Sub TimerModulo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerModulo.Tick
        ProgressBarModulo.Value = ProgressBarModulo.Value + 10
        If (ProgressBarModulo.Value = ProgressBarModulo.Maximum) Then
            Me.TimerModulo.Enabled = False
            Me.btnOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Moves the section progress bar forward by 10 per tick and does the real work on the tick
    ''' that finds it at 100, so the bar acts as a short delay before the build.
    ''' </summary>
    Private Sub TimerSecao_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSecao.Tick
        Me.Cursor = Cursors.WaitCursor
        If Me.ProgressBarSecao.Value = 80 Then
            Me.lblStatus.Text = "Calculando Eixos ..."
        End If
        If Me.ProgressBarSecao.Value = Me.ProgressBarSecao.Maximum Then

            Me.picGraphic.BackgroundImage = Nothing

            ' The folder named by path is created before consultaPlanilha1 runs, so the steps that
            ' follow find it.
            If System.IO.Directory.Exists(path) = False Then System.IO.Directory.CreateDirectory(path)

            Call consultaPlanilha1()

            ''validaçao para tirar altura minima da seçao menor que o minimo ref. ao zero

            '''controla elevação minima
            Call setPontos()
            ' setPontos reports through verificamin; any nonzero value means the lowest section
            ' elevation is below zero. The build stops, and the bar and status text go back to
            ' their entry state.
            If verificamin <> 0 Then
                Me.Cursor = Cursors.Default
                Me.btnOk.Enabled = False
                Me.TimerSecao.Enabled = False
                MessageBox.Show("Atenção! A altura minima da seção deve ser maior ou igual a 0. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.lblStatus.Text = "Insira os pontos na tabela ..."
                Me.ProgressBarSecao.Value = 0
                Exit Sub
            End If
            Call carregaGrafico()


            ' After a successful build the boundary elevation is cleared and formataDadosEntrada
            ' blanks the hydraulic inputs, so values from a previous section are not reused.
            elevacaodados.Text = Nothing

            Me.btnMontaSecao.Enabled = False
            Me.TimerSecao.Enabled = False
            Me.frameDados.Enabled = True
            Me.lblStatus.Text = "Ok!"
            Me.Cursor = Cursors.Default
            Call formataDadosEntrada()


        Else
            Me.ProgressBarSecao.Value = Me.ProgressBarSecao.Value + 10
        End If
    End Sub

    Private Sub GridPontos_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridPontos.KeyDown
        ' Ctrl+V in the points grid is handed to getClipboard, which takes the pasted point table.
        If (e.KeyCode = Keys.V) And (e.Control) Then

            getClipboard()

        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Same shutdown sequence as btnTerminar_Click: dispose, kill EXCEL processes whose window
    ''' title is blank, then close.
    ''' </summary>
    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Me.Dispose()
        'Kill EXCEL Task by name
        Dim pp() As System.Diagnostics.Process
        pp = System.Diagnostics.Process.GetProcessesByName("EXCEL")
        For Each p As System.Diagnostics.Process In pp
            If p.MainWindowTitle.Trim = "" Then

                p.Kill()
            End If
        Next
        Me.Close() 'Fecha o programa
    End Sub
    Private Sub cmdSalvarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarExcel.Click
        exportarExcel()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then starts Excel visibly and writes the report into the first sheet
    ''' of a new workbook. Captions go in merged columns A to F with the value in column G, and the
    ''' result table starts at row 30.
    ''' </summary>
    Private Sub exportarExcel()
        Dim resultado As DialogResult
        resultado = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If resultado = DialogResult.Yes Then
            'Variável que refere ao aplicativo Excel
            Dim ExcelAplicativo As New Excel.Application
            ' faz a aplicação ficar visível 
            ExcelAplicativo.Application.Visible = True
            'Variável que refere-se a pasta de trabalho
            Dim Pasta As Excel.Workbook = ExcelAplicativo.Workbooks.Add
            'Variável que refere-se a folha de trabalho
            Dim Folha As Excel.Worksheet = Pasta.Sheets(1)
            'Atribuindo o valor 
            Folha.Cells(1, 1) = "     SisCCoH - Sistema para Cálculos de Componentes Hidráulicos"
            Folha.Cells(2, 1) = "         Escoamentos Livres - Seções Irregulares - Gradualmente Variado    "
            Folha.Range(Folha.Cells(3, 1), Folha.Cells(3, 7)).Merge()
            Folha.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            Folha.Cells(5, 1) = lblVariavel01.Text
            Folha.Range(Folha.Cells(5, 1), Folha.Cells(5, 6)).Merge()
            Folha.Cells(6, 1) = lblVariavel02.Text
            Folha.Range(Folha.Cells(6, 1), Folha.Cells(6, 6)).Merge()
            Folha.Cells(7, 1) = Label35.Text
            Folha.Range(Folha.Cells(7, 1), Folha.Cells(7, 6)).Merge()
            Folha.Cells(8, 1) = lblVariavel03.Text
            Folha.Range(Folha.Cells(8, 1), Folha.Cells(8, 6)).Merge()

            Folha.Cells(5, 7) = Label4.Text
            Folha.Cells(6, 7) = Label3.Text
            Folha.Cells(7, 7) = Label34.Text
            Folha.Cells(8, 7) = Label2.Text

            Folha.Range(Folha.Cells(10, 1), Folha.Cells(10, 6)).Merge()
            Folha.Cells(11, 1) = "                                                          Resultados                                                             "
            Folha.Cells(12, 1) = "El. da Profundidade Normal (m)"
            Folha.Range(Folha.Cells(12, 1), Folha.Cells(12, 6)).Merge()
            Folha.Cells(12, 7) = Label8.Text
            Folha.Cells(13, 1) = "Froude"
            Folha.Range(Folha.Cells(13, 1), Folha.Cells(13, 6)).Merge()
            ' Froude is reformatted from n_froude rather than read from Label7; with "F3" both
            ' give the same text.
            Folha.Cells(13, 7) = Format(n_froude, "F3")
            Folha.Cells(15, 1) = "Profundidade Critica (m)"
            Folha.Range(Folha.Cells(15, 1), Folha.Cells(15, 6)).Merge()
            Folha.Cells(15, 7) = Label19.Text
            Folha.Cells(16, 1) = "Regime de Escoamento"
            Folha.Range(Folha.Cells(16, 1), Folha.Cells(16, 6)).Merge()
            Folha.Cells(16, 7) = Label20.Text
            Folha.Cells(17, 1) = Label28.Text
            Folha.Range(Folha.Cells(17, 1), Folha.Cells(17, 6)).Merge()

            Folha.Cells(17, 7) = Label27.Text

            Folha.Cells(18, 1) = "El. do NA na Seção de Controle (m)"
            Folha.Range(Folha.Cells(18, 1), Folha.Cells(18, 6)).Merge()
            Folha.Cells(18, 7) = Label10.Text
            Folha.Cells(19, 1) = "El. do NA na Seção oposta (m)"
            Folha.Range(Folha.Cells(19, 1), Folha.Cells(19, 6)).Merge()
            Folha.Cells(19, 7) = Label6.Text
            Folha.Range(Folha.Cells(20, 1), Folha.Cells(20, 6)).Merge()

            Folha.Cells(25, 1) = "                                                          Condição de Contorno                                                           "
            Folha.Cells(26, 1) = Label42.Text
            Folha.Range(Folha.Cells(26, 1), Folha.Cells(26, 6)).Merge()
            Folha.Cells(26, 7) = Label43.Text
            Folha.Range(Folha.Cells(27, 1), Folha.Cells(27, 6)).Merge()

            ' The result table uses five paired columns, A:B, C:D, E:F, G:H and I:J, each merged,
            ' to match the five columns of DataGridView1.
            Folha.Cells(28, 1) = "                                                                      Resultados                                                                 "
            Folha.Range(Folha.Cells(28, 1), Folha.Cells(28, 10)).Merge()
            Folha.Cells(29, 1) = "Distância (m)"
            Folha.Range(Folha.Cells(29, 1), Folha.Cells(29, 2)).Merge()
            Folha.Cells(29, 3) = "Elevação (m)"
            Folha.Range(Folha.Cells(29, 3), Folha.Cells(29, 4)).Merge()
            Folha.Cells(29, 5) = "Profundidade (m)"
            Folha.Range(Folha.Cells(29, 5), Folha.Cells(29, 6)).Merge()
            Folha.Cells(29, 7) = "Velocidade (m/s)"
            Folha.Range(Folha.Cells(29, 7), Folha.Cells(29, 8)).Merge()
            Folha.Cells(29, 9) = "Froude"
            Folha.Range(Folha.Cells(29, 9), Folha.Cells(29, 10)).Merge()

            ' Grid row i goes to sheet row i + 30; row 0 lands on row 30, just below the headers
            ' on row 29.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Folha.Cells(i + 30, 1) = DataGridView1(0, i).Value
                Folha.Range(Folha.Cells(i + 30, 1), Folha.Cells(i + 30, 2)).Merge()
                Folha.Cells(i + 30, 3) = DataGridView1(1, i).Value
                Folha.Range(Folha.Cells(i + 30, 3), Folha.Cells(i + 30, 4)).Merge()
                Folha.Cells(i + 30, 5) = DataGridView1(2, i).Value
                Folha.Range(Folha.Cells(i + 30, 5), Folha.Cells(i + 30, 6)).Merge()
                Folha.Cells(i + 30, 7) = DataGridView1(3, i).Value
                Folha.Range(Folha.Cells(i + 30, 7), Folha.Cells(i + 30, 8)).Merge()
                Folha.Cells(i + 30, 9) = DataGridView1(4, i).Value
                Folha.Range(Folha.Cells(i + 30, 9), Folha.Cells(i + 30, 10)).Merge()
            Next

            ' Only the .NET references are released here; the Excel window stays open for the user
            ' to edit or save the report.
            Folha = Nothing
            Pasta = Nothing
            ExcelAplicativo = Nothing

        End If
    End Sub


End Class
