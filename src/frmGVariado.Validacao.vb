Imports System.Math
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Security
Imports System.Data.SqlClient
Imports vb = Microsoft.VisualBasic
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form
#Region "Código gerado pelo Windows Form Designer "
#End Region
#Region " Variáveis Internas "
#End Region
#Region " Subs "
    ''' <summary>
    ''' Run this after K is set. It clears all entries, the interval and the point grid. It then
    ''' places five rows for K 1, 3 and 4, or six rows for K 2. Any other K leaves the layout
    ''' unchanged.
    ''' </summary>
    Sub Interface1() 'Nesta rotina estão contidas as mudanças na interface com o usuário
        cmdgv_TabManning.Enabled = True
        txtgv_variável1.Enabled = True
        txtgv_variável2.Enabled = True
        txtgv_variável3.Enabled = True
        txtgv_variável4.Enabled = True
        txtgv_variável5.Enabled = True
        txtgv_variável6.Enabled = True
        txtgv_intervalo.Enabled = True
        lblgv_variável1.BorderStyle = BorderStyle.None
        lblgv_variável2.BorderStyle = BorderStyle.None
        lblgv_variável3.BorderStyle = BorderStyle.None
        lblgv_variável4.BorderStyle = BorderStyle.None
        lblgv_variável5.BorderStyle = BorderStyle.None
        lblgv_variável6.BorderStyle = BorderStyle.None
        txtgv_intervalo.Text = ""
        GridPontosGV.Rows.Clear()
        Select Case K
            Case 1, 3, 4 'Retangular, Triangular , Circular


                lblgv_variável1.BackColor = System.Drawing.Color.Transparent
                lblgv_variável2.BackColor = System.Drawing.Color.Transparent
                lblgv_variável3.BackColor = System.Drawing.Color.Transparent
                lblgv_variável4.BackColor = System.Drawing.Color.Transparent
                lblgv_variável5.BackColor = System.Drawing.Color.Transparent
                ' The five rows are about 410 twips apart, starting at 700. The interval row stays
                ' at 2740 in both layouts.
                lblgv_variável1.Top = Support.TwipsToPixelsY(700)
                lblgv_variável2.Top = Support.TwipsToPixelsY(1110)
                lblgv_variável3.Top = Support.TwipsToPixelsY(1510)
                lblgv_variável4.Top = Support.TwipsToPixelsY(1920)
                lblgv_variável5.Top = Support.TwipsToPixelsY(2330)
                lblgv_variável7.Top = Support.TwipsToPixelsY(2740)

                txtgv_variável1.Top = Support.TwipsToPixelsY(700)
                txtgv_variável2.Top = Support.TwipsToPixelsY(1110)
                txtgv_variável3.Top = Support.TwipsToPixelsY(1510)
                txtgv_variável4.Top = Support.TwipsToPixelsY(1920)
                txtgv_variável5.Top = Support.TwipsToPixelsY(2330)
                txtgv_intervalo.Top = Support.TwipsToPixelsY(2740)

                txtgv_variável1.Text = ""
                txtgv_variável2.Text = ""
                txtgv_variável3.Text = ""
                txtgv_variável4.Text = ""
                txtgv_variável5.Text = ""

                ' Field 6 is used only by the trapezoidal section. Rotina_erros does not read it
                ' for K 1, 3 or 4.
                lblgv_variável6.Visible = False
                txtgv_variável6.Visible = False

                cmdgv_TabManning.Top = Support.TwipsToPixelsY(1110) 'coloca o botão de manning na posição 2

            Case 2 'Trapezoidal

                lblgv_variável1.BackColor = System.Drawing.Color.Transparent
                lblgv_variável2.BackColor = System.Drawing.Color.Transparent
                lblgv_variável3.BackColor = System.Drawing.Color.Transparent
                lblgv_variável4.BackColor = System.Drawing.Color.Transparent
                lblgv_variável5.BackColor = System.Drawing.Color.Transparent
                lblgv_variável6.BackColor = System.Drawing.Color.Transparent

                ' The six rows are 360 twips apart (580 to 2380), so the interval row keeps the
                ' same 2740 position as the five-row layout.
                lblgv_variável1.Top = Support.TwipsToPixelsY(580)
                lblgv_variável2.Top = Support.TwipsToPixelsY(940)
                lblgv_variável3.Top = Support.TwipsToPixelsY(1300)
                lblgv_variável4.Top = Support.TwipsToPixelsY(1660)
                lblgv_variável5.Top = Support.TwipsToPixelsY(2020)
                lblgv_variável6.Top = Support.TwipsToPixelsY(2380)
                lblgv_variável7.Top = Support.TwipsToPixelsY(2740)

                txtgv_variável1.Top = Support.TwipsToPixelsY(580)
                txtgv_variável2.Top = Support.TwipsToPixelsY(940)
                txtgv_variável3.Top = Support.TwipsToPixelsY(1300)
                txtgv_variável4.Top = Support.TwipsToPixelsY(1660)
                txtgv_variável5.Top = Support.TwipsToPixelsY(2020)
                txtgv_variável6.Top = Support.TwipsToPixelsY(2380)
                txtgv_intervalo.Top = Support.TwipsToPixelsY(2740)

                txtgv_variável1.Text = ""
                txtgv_variável2.Text = ""
                txtgv_variável3.Text = ""
                txtgv_variável4.Text = ""
                txtgv_variável5.Text = ""
                txtgv_variável6.Text = ""

                lblgv_variável6.Visible = True
                txtgv_variável6.Visible = True

                cmdgv_TabManning.Top = Support.TwipsToPixelsY(940) 'coloca o botão de manning na posição 2

        End Select

    End Sub
    ''' <summary>
    ''' Sets only the captions. The arguments are not modified. The sixth caption stays hidden
    ''' unless Interface1 ran with K = 2.
    ''' </summary>
    Sub Interface2(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String, ByRef Variável6 As String) 'Esta rotina arruma a interface de acordo com a seção Transversal escolhida
        lblgv_variável1.Text = Variável1
        lblgv_variável2.Text = variável2
        lblgv_variável3.Text = Variável3
        lblgv_variável4.Text = Variável4
        lblgv_variável5.Text = Variável5
        lblgv_variável6.Text = Variável6
    End Sub
#End Region
#Region " Funções "
    ''' <summary>
    ''' The profiles and the report are produced only when Rotina_erros returns False. Rotina_erros
    ''' itself calls cálculo.
    ''' </summary>
    Private Sub cmdgv_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_calcular.Click
        limpaFlexGrid()

        ' Assigning Nothing sets the numeric fields and the progress bar to 0 and the strings to
        ' Nothing. BT at 0 selects the Case 0 messages in Rotina_erros.
        controleGVariado = Nothing
        controleAba = Nothing
        controleCalcular = Nothing
        BT = Nothing
        ' A value of 2 marks a run started from the Calcular button. Rotina_erros lowers it to 1
        ' when the section, the mode or a field is missing.
        Calcular = 2
        Timer1.Enabled = False
        ProgressBar1.Value = Nothing
        cmdOk.Enabled = False

        'testa todas as possibilidades de erro
        existeErro = Rotina_erros()

        ' Returning to tab 0 raises SelectedIndexChanged, but neither of its branches runs for
        ' index 0.
        If existeErro = True Then
            SSTabgv.SelectedIndex = 0
        End If

        'rotina que desenha os perfis
        If existeErro = False Then

            ' ProfNormal and ProfCrítico are only read here, after validation and cálculo have
            ' run.
            GV_Gráfico(ProfNormal, ProfCrítico)

            relatorioGV()

            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Continuous
            Timer1.Enabled = True

            If ProgressBar1.Value = ProgressBar1.Maximum Then
                ProgressBar1.Value = ProgressBar1.Minimum
            End If
        End If
    End Sub
    Private Sub cmdgv_vizualizar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_vizualizar.Click

        SSTabgv.SelectedIndex = 2

    End Sub
    Private Sub cmdgv_Relatório_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_Relatório.Click

        SSTabgv.SelectedIndex = 3

    End Sub
    Private Sub SSTabgv_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabgv.SelectedIndexChanged

        ' In Visual Basic an empty string compares equal to Nothing, so a blank interval field
        ' matches this test.
        If SSTabgv.SelectedIndex <> 0 And txtgv_intervalo.Text = Nothing Then
            SSTabgv.SelectedIndex = 0
            MessageBox.Show("Entrada de dados incompleta!", "Informação", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf SSTabgv.SelectedIndex <> 0 And existeErro = True Then
            ' The result is discarded: Rotina_erros sets existeErro itself, True on each error path,
            ' so later clicks stay on tab 0 too. It may also rerun cálculo and show another message.
            Rotina_erros()
            ' Setting index 0 raises this handler again. With index 0 both tests fail, so the
            ' handler does not loop.
            SSTabgv.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Validates the section, the mode and the fields for the current K, then runs cálculo. It
    ''' returns existeErro, which is True only after a warning was shown.
    ''' </summary>
    Public Function Rotina_erros() As Boolean

        ' Assigning Nothing makes the result False. After Erro 1, 2 or 3 (a warning was shown)
        ' it returns True at once, so the caller draws no profile.
        Rotina_erros = Nothing
        Dim confirmaEscolhaAgv As Boolean = True

        Dim msg1, tit1 As Object
        Dim valOpção1, valOpção2 As Object
        Dim ValInic, n, interv As Object
        Dim Valaux1, Valaux2 As Object

        ValInic = Nothing
        valOpção1 = Nothing
        valOpção2 = Nothing
        Valaux2 = Nothing
        Valaux1 = Nothing
        interv = Nothing
        n = Nothing

        existeErro = False

        'Rotinas de verificação de erro
        If optgv_retangular.Checked = False And optgv_trapezoidal.Checked = False And optgv_triangular.Checked = False And optgv_circular.Checked = False Then
            'nessas linhas a rotina testa se o usuário selecionou o tipo de seção transversal
            Calcular = 1
        ElseIf optgv_retangular.Checked = confirmaEscolhaAgv Or optgv_trapezoidal.Checked = confirmaEscolhaAgv Or optgv_triangular.Checked = confirmaEscolhaAgv Or optgv_circular.Checked = confirmaEscolhaAgv Then

            If optgv_Profundidade.Checked = False And optgv_deltaX.Checked = False Then
                'nessas linhas a rotina testa se o usuário deseja variar a  distância ou a profundidade
                Calcular = 1
            ElseIf optgv_Profundidade.Checked = confirmaEscolhaAgv Or optgv_deltaX.Checked = confirmaEscolhaAgv Then
                'para retangular, triangular e circular (o circular não existe ainda para variar a distância)
                Select Case K
                    Case 1, 3, 4

                        Valaux1 = Trim(txtgv_variável1.Text)
                        Valaux2 = Trim(txtgv_variável2.Text)
                        valOpção1 = Trim(txtgv_variável3.Text)
                        valOpção2 = Trim(txtgv_variável4.Text)
                        ValInic = Trim(txtgv_variável5.Text)
                        interv = Trim(txtgv_intervalo.Text)

                        ' Field 3 (valOpção1) is not in this test, so it may be left blank. Any
                        ' other empty field sets Calcular to 1 and falls through to the BT
                        ' message.
                        If Valaux1 = "" Or Valaux2 = "" Or valOpção2 = "" Or ValInic = "" Or interv = "" Then
                            'rotina para caso där erro de entrada incompleta
                            Calcular = 1
                        Else
                            ' Calcular is a form field, so when this runs from a tab change it
                            ' keeps its value from the last run: 2 after a normal run, or 1 if
                            ' that run found missing input.
                            If Calcular = 2 Then

                                cálculo()

                                ' After each cálculo the Erro codes route the flow. Codes 1 to 3
                                ' leave at once, 4 goes to the BT messages, and 5 goes to Erro5.
                                If Erro = 1 Or Erro = 2 Or Erro = 3 Then
                                    existeErro = True
                                    Return True
                                ElseIf Erro = 4 Then
                                    Exit Select
                                ElseIf Erro = 5 Then
                                    GoTo Erro5
                                End If

                            End If

                            If Calcular = 1 Then
                                cálculo()
                                GoTo Desenha
                            End If

                            GoTo Erro1 'para onde a execuçao ir quando tiver erro do tipo 1

                        End If

                    Case 2

                        Valaux1 = Trim(txtgv_variável1.Text)
                        Valaux2 = Trim(txtgv_variável2.Text)
                        valOpção1 = Trim(txtgv_variável3.Text)
                        valOpção2 = Trim(txtgv_variável4.Text)
                        ValInic = Trim(txtgv_variável5.Text)
                        n = Trim(txtgv_variável6.Text)
                        interv = Trim(txtgv_intervalo.Text)

                        ' The trapezoidal section also needs field 6 (n). As in the other
                        ' sections, field 3 is not required.
                        If Valaux1 = "" Or Valaux2 = "" Or valOpção2 = "" Or ValInic = "" Or n = "" Or interv = "" Then
                            Calcular = 1
                        Else
                            If Calcular = 2 Then
                                'no caso do trapezoidal o programa tentará primeiramente o cálculo com os dados, se der erro uma janela será mostrada
                                cálculo()

                                If Erro = 1 Or Erro = 2 Or Erro = 3 Then
                                    existeErro = True
                                    Return True
                                ElseIf Erro = 4 Then
                                    Exit Select
                                ElseIf Erro = 5 Then
                                    GoTo Erro5
                                End If
                            End If

                            ' Unlike the other sections, this path ends at Erro1 after the second
                            ' cálculo, not at Desenha, so the progress bar is not restarted here.
                            If Calcular = 1 Then
                                'Se o usuário resolver calcular mesmo com os dados errados o programa fará o cálculo
                                cálculo()

                                If Erro = 1 Or Erro = 2 Or Erro = 3 Then
                                    existeErro = True
                                    Return True
                                End If

                            End If

                            GoTo Erro1 'para onde a execuçao ir quando tiver erro do tipo 1

                        End If
                End Select 'SELECT CASE K


            End If 'IF (OPTIONS 2-OPTIONS 3)

        End If 'IF (OPTIONS 0-OPTIONS 1)

        ' This is reached when a section or mode is missing, when a required field is empty, on
        ' Erro 4, or when K is outside 1 to 4. Case 0 and Case 1 both end at Fim, so Erro5 is
        ' entered directly only for other BT values.
        Select Case BT
            Case 0
                If Calcular = 2 Then
                    msg1 = "Entrada incompleta de dados! Determine o intervalo a ser utilizado no cálculo! "
                Else
                    msg1 = "Entrada incompleta de dados!"
                End If
                tit1 = "Aviso!"
                MsgBox(msg1, MsgBoxStyle.Information, tit1)
                controleGVariado = 1
                existeErro = True
                GoTo Fim
            Case 1

                'Se alguma entrada de dados estiver errada e não for possível cálculos com a base do uniforme será feita uma janela de aviso ao
                'usuário. Esta rotina apanha os casos das janelas acima
                'Trechos com declive negativo na auxiliar não identificados no programa principal e Área molhada maior que 30% da total no PP
                If Calcular = 2 Then
                    If SSTabgv.SelectedIndex <> 1 Then
                        msg1 = "Entrada incompleta de dados! Determine o intervalo a ser utilizado no cálculo!"
                        tit1 = "Aviso!"
                        MsgBox(msg1, MsgBoxStyle.Information, tit1)
                        controleGVariado = 1
                        existeErro = True
                        GoTo Fim
                    End If
                Else
                    If SSTabgv.SelectedIndex <> 0 Then
                        'Se alguma entrada de dados estiver errada e não for possível cálculos com a base do uniforme será feita uma janela de aviso ao
                        'usuário
                        SSTabgv.SelectedIndex = 0
                        msg1 = "Entrada incompleta de dados!"
                        tit1 = "Aviso!"
                        MsgBox(msg1, MsgBoxStyle.Information, tit1)
                        controleGVariado = 1
                        existeErro = True
                        GoTo Fim
                    End If
                End If
                GoTo Fim

        End Select

Erro5:

        Select Case BT
            Case 0
                ' With BT 0 and Calcular 2, no message is shown. Execution passes through
                ' cálculos1 into Desenha unless a warning was already shown in this run.
                If Calcular = 2 Then
                    GoTo cálculos1
                Else


                    'Se alguma entrada de dados estiver errada e não for possível cálculos com a base do uniforme será feita uma janela de aviso ao
                    'usuário. Esta rotina apanha os casos das janelas acima
                    'Trechos com declive negativo na auxiliar não identificados no programa principal e Área molhada maior que 30% da total no PP
                    SSTabgv.SelectedIndex = 0
                    msg1 = "Dados incompatíveis para a resolução do problema!"
                    tit1 = "Aviso!"
                    MsgBox(msg1, MsgBoxStyle.Information, tit1)
                    controleGVariado = 1
                    existeErro = True
                    GoTo Fim

                End If
            Case 1
                'Se alguma entrada de dados estiver errada e não for possível cálculos com a base do uniforme será feita uma janela de aviso ao
                'usuário. Esta rotina apanha os casos das janelas acima
                'Trechos com declive negativo na auxiliar não identificados no programa principal e Área molhada maior que 30% da total no PP

                If SSTabgv.SelectedIndex > 1 Then
                    msg1 = "Dados incompatíveis para a resolução do problema!"
                    tit1 = "Aviso!"
                    MsgBox(msg1, MsgBoxStyle.Information, tit1)
                    controleGVariado = 1
                    existeErro = True
                    GoTo Fim
                End If
                GoTo Fim


        End Select

Erro1:

        If BT = 0 Then GoTo Fim
        GoTo Fim

cálculos1:

        ' The Calcular button resets controleGVariado to 0, and each warning sets it to 1. At 0,
        ' execution falls through the empty If into Desenha.
        If controleGVariado = 1 Then GoTo Fim

        If controleGVariado = 0 Then

        End If

Desenha:


        ' The Calcular button disables cmdOk before validating, so from that button this branch
        ' restarts the progress bar. If cmdOk is enabled, the timer is stopped instead.
        If cmdOk.Enabled = True Then

            Timer1.Enabled = False

        Else
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Continuous
            Timer1.Enabled = True
            If ProgressBar1.Value = ProgressBar1.Maximum Then
                ProgressBar1.Value = ProgressBar1.Minimum
            End If
        End If

Fim:

        ' Only the warning branches set existeErro to True. Every path that reaches Fim returns
        ' that flag.
        Rotina_erros = existeErro

    End Function

#End Region
End Class
