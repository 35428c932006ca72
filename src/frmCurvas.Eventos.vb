' Drives a form that takes the inputs for flow through a channel bend, for either a rectangular or
' a trapezoidal section, and shows the computed superelevation results across the pages of
' SSTabCurvas. Checking a section option sets controleSecao to 1 or 2, which sets the input layout
' and decides which validation and results path runs later. Any accepted keystroke in a numeric
' field stops Timer1, zeroes ProgressBar1 and disables cmdOk; while Timer1 runs, each tick moves
' the bar on, and a full bar enables cmdOk again. cmdOk writes the results, which are read from
' class-level values such as ynormal, deltaYsub, deltaYsuper and L, and then moves to tab 1. Every
' tab change, whether clicked or set in code, passes through the SelectedIndexChanged handler,
' which sends the user back when data is missing or when a page does not apply to the flow regime
' or section.
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' controleSecao chooses the section. It is 1 for rectangular and 2 for trapezoidal, and any
    ''' other value, such as before an option is checked, does nothing. numeroFroude then selects
    ''' the subcritical or supercritical branch inside the results routine.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Select Case controleSecao
            'Para o cálculo dos resultados e aparição do relatório da seção retangular
            Case 1
                impressaoResultadosRetangular(numeroFroude)
                relatorioCurvas()
                ' Only the picture for the current section is left visible, so switching sections
                ' and pressing OK again replaces the drawing.
                PictureBoxRetangular.Visible = True
                PictureBoxTrapezoidal.Visible = False
                ' Setting SelectedIndex raises SSTabCurvas_SelectedIndexChanged. Its checks
                ' therefore run before tab 1 is shown, and they can send the user back to tab 0.
                SSTabCurvas.SelectedIndex = 1

                'Para o cálculo dos resultados e aparição do relatório da seção trapezoidal
            Case 2
                impressaoResultadosTrapezoidal(numeroFroude)
                relatorioCurvas()
                PictureBoxRetangular.Visible = False
                PictureBoxTrapezoidal.Visible = True
                SSTabCurvas.SelectedIndex = 1
        End Select
    End Sub

    ''' <summary>
    ''' The guard runs after the tab has already changed, so it cannot cancel a move; it undoes one
    ''' by setting SelectedIndex again. Each such reset raises this event once more, and on that
    ''' pass the target index fails every test, so only one message appears.
    ''' </summary>
    Private Sub SSTabCurvas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabCurvas.SelectedIndexChanged
        Static v As Short = SSTabCurvas.SelectedIndex
        'Maneira de impedir a passagem de abas se nao tiver sido definido uma seção
        'para a aba 1, para a aba 2 é preciso ter resultados na aba 1
        Select Case (optRetangular.Checked = True) Or (optTrapezoidal.Checked = True)
            ' At least one section option is checked. controleSecao then says which field set has
            ' to be filled.
            Case True
                Select Case controleSecao
                    'parte de tratamento de erro
                    Case 1
                        ' A disabled cmdOk counts as incomplete input, the same as an empty field.
                        ' As a result, no tab past 0 can be reached until the progress bar has
                        ' filled after the last edit.
                        If txtVelocidade.Text = "" Or txtLarguraCanal.Text = "" Or txtRaioEixo.Text = "" _
                            Or txtNumeroFroude.Text = "" Or cmdOk.Enabled = False Then
                            ' The reset to tab 0 raises this event again with index 0. This guard
                            ' lets that second pass through silently, so the warning is not shown
                            ' twice.
                            If SSTabCurvas.SelectedIndex <> 0 Then
                                SSTabCurvas.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                        ' For subcritical flow (Fr below 1) the overtopping-points tab (2) and the
                        ' length tab (3) have no results. Either one sends the user back to the
                        ' results tab (1).
                        If numeroFroude < 1 Then
                            If SSTabCurvas.SelectedIndex = 3 Then
                                SSTabCurvas.SelectedIndex = 1
                                MessageBox.Show("Resultados não disponíveis para Regimes Subcríticos!", "Aviso!", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                                'Verifica se foi clicado em pontos da sobrelevação
                            ElseIf SSTabCurvas.SelectedIndex = 2 Then
                                SSTabCurvas.SelectedIndex = 1
                                MessageBox.Show("Resultados não disponíveis para Regimes Subcríticos!", "Aviso!", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        ElseIf numeroFroude >= 1 Then
                            ' Supercritical rectangular flow has results on every tab, so any page
                            ' is allowed.
                            Exit Sub
                        End If
                    Case 2 'até aqui é tratamento de erro
                        ' Here the inclination and bottom width fields are required too.
                        If txtVelocidade.Text = "" Or txtLarguraCanal.Text = "" Or txtRaioEixo.Text = "" _
                             Or txtNumeroFroude.Text = "" Or txtInclinacao.Text = "" Or txtBaseMenor.Text = "" Or cmdOk.Enabled = False Then
                            If SSTabCurvas.SelectedIndex <> 0 Then
                                SSTabCurvas.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                        ' Subcritical trapezoidal flow is refused only on tab 3 at this step. Tab
                        ' 2 is handled by the separate test below.
                        If numeroFroude < 1 Then
                            If SSTabCurvas.SelectedIndex = 3 Then
                                SSTabCurvas.SelectedIndex = 1
                                MessageBox.Show("Resultados não disponíveis para Regimes Subcríticos!", "Aviso!", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                        'Verifica se foi clicado em pontos da sobrelevação
                        If SSTabCurvas.SelectedIndex = 2 Then
                            ' Tab 2 is refused for every trapezoidal case, whatever the Froude
                            ' number. The redirect to tab 1 raises the event again, and on that
                            ' pass no test matches.
                            SSTabCurvas.SelectedIndex = 1
                            MessageBox.Show("Resultados não disponíveis para seções trapezoidais!", "Aviso!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                End Select
            ' No section has been chosen yet, so every tab other than 0 is refused.
            Case False 'aqui é verificação de troca de seção
                GoTo Trata_Erro
        End Select
        Exit Sub

Trata_Erro:
        ' As above, the message only shows when the tab actually has to be moved back. The
        ' re-entry with index 0 falls through.
        If SSTabCurvas.SelectedIndex <> 0 Then
            SSTabCurvas.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the option being cleared as well as for the one being set. The
    ''' sender.Checked test, late-bound on Object, keeps only the newly checked option.
    ''' </summary>
    Private Sub optRetangular_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRetangular.CheckedChanged
        If sender.Checked Then
            controleSecao = 1
            ' When all six listed fields are empty there is nothing to keep, so only the layout
            ' changes. Otherwise the user chooses between keeping the values and clearing them.
            If txtYnormal.Text = Nothing And txtVelocidade.Text = Nothing And txtNumeroFroude.Text = Nothing And txtLarguraCanal.Text = Nothing And txtRaioEixo.Text = Nothing And txtInclinacao.Text = Nothing Then
                secaoRetangular()
            Else
                Dim resposta As DialogResult
                resposta = MessageBox.Show("Deseja manter os dados de entrada?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                ' Both answers invalidate any earlier result. The timer is stopped, the bar is
                ' zeroed and cmdOk is disabled, so results must be produced again before tabs past
                ' 0 open.
                If resposta = Windows.Forms.DialogResult.Yes Then
                    secaoRetangular()
                    Timer1.Enabled = False
                    ProgressBar1.Value = 0
                    cmdOk.Enabled = False
                    ' The jump to the label at the end of the method ends the handler, the same as
                    ' Exit Sub.
                    GoTo Cancela_Alteração
                ElseIf resposta = Windows.Forms.DialogResult.No Then
                    secaoRetangular()
                    txtYnormal.Text = Nothing
                    txtVelocidade.Text = Nothing
                    txtNumeroFroude.Text = Nothing
                    txtLarguraCanal.Text = Nothing
                    txtRaioEixo.Text = Nothing
                    txtInclinacao.Text = Nothing
                    Timer1.Enabled = False
                    ProgressBar1.Value = 0
                    cmdOk.Enabled = False
                    GoTo Cancela_Alteração
                End If
            End If
        End If
Cancela_Alteração:
    End Sub

    ''' <summary>
    ''' This mirrors optRetangular_CheckedChanged, with controleSecao set to 2 and the trapezoidal
    ''' layout.
    ''' </summary>
    Private Sub optTrapezoidal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTrapezoidal.CheckedChanged
        If sender.Checked Then
            controleSecao = 2
            If txtYnormal.Text = Nothing And txtVelocidade.Text = Nothing And txtNumeroFroude.Text = Nothing And txtLarguraCanal.Text = Nothing And txtRaioEixo.Text = Nothing And txtInclinacao.Text = Nothing Then
                secaoTrapezoidal()
            Else
                Dim resposta As DialogResult
                resposta = MessageBox.Show("Deseja manter os dados de entrada?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If resposta = Windows.Forms.DialogResult.Yes Then
                    secaoTrapezoidal()
                    Timer1.Enabled = False
                    ProgressBar1.Value = 0
                    cmdOk.Enabled = False
                    Exit Sub
                ElseIf resposta = Windows.Forms.DialogResult.No Then
                    secaoTrapezoidal()
                    txtYnormal.Text = Nothing
                    txtVelocidade.Text = Nothing
                    txtNumeroFroude.Text = Nothing
                    txtLarguraCanal.Text = Nothing
                    txtRaioEixo.Text = Nothing
                    txtInclinacao.Text = Nothing
                    Timer1.Enabled = False
                    ProgressBar1.Value = 0
                    cmdOk.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the five rectangular inputs and hides inclination and bottom width. It lays the rows
    ''' 29 px apart from y = 55 (55, 84, 113, 142, 171), with labels at x = 30 and boxes at x = 432.
    ''' Focus then goes to the first field.
    ''' </summary>
    Private Sub secaoRetangular()
        'desabilita as entrada e os labels que nao serao utilizados
        txtYnormal.Visible = True
        txtVelocidade.Visible = True
        txtLarguraCanal.Visible = True
        txtRaioEixo.Visible = True
        txtNumeroFroude.Visible = True
        txtInclinacao.Visible = False
        txtBaseMenor.Visible = False
        lblYnormal.Visible = True
        lblVelocidade.Visible = True
        lblLarguraCanal.Visible = True
        lblRaioEixo.Visible = True
        lblNumeroFroude.Visible = True
        lblInclinacao.Visible = False
        lblBaseMenor.Visible = False
        'repositiona os labels para a forma retangular
        lblYnormal.Location = New Point(30, 55)
        lblYnormal.Text = "Profundidade de Escoamento no Inicio da Curva - Y (m)"
        lblYnormal.BackColor = Color.Transparent
        lblYnormal.BorderStyle = BorderStyle.None
        txtYnormal.Location = New Point(432, 55)
        lblVelocidade.Location = New Point(30, 84)
        lblVelocidade.Text = "Velocidade no Início da Curva - U (m/s)"
        lblVelocidade.BackColor = Color.Transparent
        lblVelocidade.BorderStyle = BorderStyle.None
        txtVelocidade.Location = New Point(432, 84)
        lblNumeroFroude.Location = New Point(30, 113)
        lblNumeroFroude.Text = "Numero de Froude no Inicio da Curva - Fr"
        lblNumeroFroude.BackColor = Color.Transparent
        lblNumeroFroude.BorderStyle = BorderStyle.None
        txtNumeroFroude.Location = New Point(432, 113)
        lblLarguraCanal.Location = New Point(30, 142)
        lblLarguraCanal.Text = "Largura no Topo do Canal - T(m)"
        lblLarguraCanal.BackColor = Color.Transparent
        lblLarguraCanal.BorderStyle = BorderStyle.None
        txtLarguraCanal.Location = New Point(432, 142)
        lblRaioEixo.Location = New Point(30, 171)
        lblRaioEixo.Text = "Raio de Curvatura do Eixo do Canal - Rc (m)"
        lblRaioEixo.BackColor = Color.Transparent
        lblRaioEixo.BorderStyle = BorderStyle.None
        txtRaioEixo.Location = New Point(432, 171)
        txtYnormal.Focus()
    End Sub

    ''' <summary>
    ''' Shows all seven inputs. The rows start at y = 40 instead of 55, with the same 29 px step, so
    ''' the seventh row lands at 40 + 6 × 29 = 214. The width label here reads as the flow surface
    ''' width rather than the channel top width.
    ''' </summary>
    Private Sub secaoTrapezoidal()
        txtYnormal.Visible = True
        txtVelocidade.Visible = True
        txtLarguraCanal.Visible = True
        txtRaioEixo.Visible = True
        txtNumeroFroude.Visible = True
        txtInclinacao.Visible = True
        txtBaseMenor.Visible = True
        lblYnormal.Visible = True
        lblVelocidade.Visible = True
        lblLarguraCanal.Visible = True
        lblRaioEixo.Visible = True
        lblNumeroFroude.Visible = True
        lblInclinacao.Visible = True
        lblBaseMenor.Visible = True

        'repositiona os labels para a forma trapezoidal
        lblYnormal.Location = New Point(30, 40)
        lblYnormal.Text = "Profundidade de Escoamento no Inicio da Curva - Y (m)"
        lblYnormal.BackColor = Color.Transparent
        lblYnormal.BorderStyle = BorderStyle.None
        txtYnormal.Location = New Point(432, 40)
        lblVelocidade.Location = New Point(30, 69)
        lblVelocidade.Text = "Velocidade no Início da Curva - U (m/s)"
        lblVelocidade.BackColor = Color.Transparent
        lblVelocidade.BorderStyle = BorderStyle.None
        txtVelocidade.Location = New Point(432, 69)
        lblNumeroFroude.Location = New Point(30, 98)
        lblNumeroFroude.Text = "Numero de Froude no Inicio da Curva - Fr"
        lblNumeroFroude.BackColor = Color.Transparent
        lblNumeroFroude.BorderStyle = BorderStyle.None
        txtNumeroFroude.Location = New Point(432, 98)
        lblLarguraCanal.Location = New Point(30, 127)
        lblLarguraCanal.Text = "Largura da Superfície do Escoamento - T(m)"
        lblLarguraCanal.BackColor = Color.Transparent
        lblLarguraCanal.BorderStyle = BorderStyle.None
        txtLarguraCanal.Location = New Point(432, 127)
        lblRaioEixo.Location = New Point(30, 156)
        lblRaioEixo.Text = "Raio de Curvatura do Eixo do Canal - Rc (m)"
        lblRaioEixo.BackColor = Color.Transparent
        lblRaioEixo.BorderStyle = BorderStyle.None
        txtRaioEixo.Location = New Point(432, 156)
        lblInclinacao.Location = New Point(30, 185)
        lblInclinacao.Text = "Inclinação - z (m/m)"
        lblInclinacao.BackColor = Color.Transparent
        lblInclinacao.BorderStyle = BorderStyle.None
        txtInclinacao.Location = New Point(432, 185)
        lblBaseMenor.Location = New Point(30, 214)
        lblBaseMenor.Text = "Largura inferior - b (m)"
        lblBaseMenor.BackColor = Color.Transparent
        lblBaseMenor.BorderStyle = BorderStyle.None
        txtBaseMenor.Location = New Point(432, 214)
        txtYnormal.Focus()
    End Sub

    ''' <summary>
    ''' Stops at the first failed check, sets controleErro to 1 and returns. Nothing here sets
    ''' controleErro back to 0, so a 1 from an earlier call stays until some other code clears it.
    ''' </summary>
    Private Sub rotinaErro()
        'Tratamento de erro
        Select Case (optRetangular.Checked = True) Or (optTrapezoidal.Checked = True)
            Case True
                Select Case controleSecao
                    'parte de tratamento de erro
                    Case 1
                        ' IsNumeric is false for empty text as well as for non-numbers, so a blank
                        ' field fails here. It parses by the current culture, so the comma typed
                        ' in by the KeyPress handlers is read as the decimal separator only where
                        ' that culture uses one.
                        If Not IsNumeric(txtVelocidade.Text) Or Not IsNumeric(txtLarguraCanal.Text) Or Not IsNumeric(txtRaioEixo.Text) _
                            Or Not IsNumeric(txtNumeroFroude.Text) Or Not IsNumeric(txtYnormal.Text) Then
                            ' Moving to tab 0 raises SSTabCurvas_SelectedIndexChanged, which
                            ' passes silently for index 0.
                            SSTabCurvas.SelectedIndex = 0
                            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            controleErro = 1
                            Exit Sub
                        End If
                        If txtVelocidade.Text = Nothing Or txtLarguraCanal.Text = Nothing Or txtRaioEixo.Text = Nothing _
                                Or txtNumeroFroude.Text = Nothing Or txtYnormal.Text = Nothing Then
                            MessageBox.Show("Dados incompatíveis para resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            controleErro = 1
                            Exit Sub
                        End If
                    Case 2 'até aqui é tratamento de erro
                        ' The trapezoidal section needs two more fields than the rectangular one:
                        ' txtInclinacao and txtBaseMenor.
                        If Not IsNumeric(txtVelocidade.Text) Or Not IsNumeric(txtLarguraCanal.Text) Or Not IsNumeric(txtRaioEixo.Text) _
                             Or Not IsNumeric(txtNumeroFroude.Text) Or Not IsNumeric(txtInclinacao.Text) Or Not IsNumeric(txtYnormal.Text) Or Not IsNumeric(txtBaseMenor.Text) Then
                            SSTabCurvas.SelectedIndex = 0
                            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            controleErro = 1
                            Exit Sub
                        End If
                        If txtVelocidade.Text = Nothing Or txtLarguraCanal.Text = Nothing Or txtRaioEixo.Text = Nothing _
                            Or txtNumeroFroude.Text = Nothing Or txtInclinacao.Text = Nothing Or txtYnormal.Text = Nothing Then
                            MessageBox.Show("Dados incompatíveis para resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            controleErro = 1
                            Exit Sub
                        End If
                End Select
            ' Neither option is checked, so no field set can be validated.
            Case False 'aqui é verificação de troca de seção
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleErro = 1
                Exit Sub

        End Select
    End Sub

    ''' <summary>
    ''' Results are rounded to three decimals and put into Text through implicit Double-to-String
    ''' conversion. The total depth is the flow depth plus the rise for the regime. For example,
    ''' ynormal = 1.2 and deltaYsub = 0.085 give Ytotal = 1.285.
    ''' </summary>
    Private Sub impressaoResultadosRetangular(ByVal numeroFroude As Double)
        lblYinicioText.Text = "Profundidade de Escoamento - y(m)"
        lblYinicioResp.Text = Math.Round(ynormal, 3)
        lblLarguraResp.Text = Math.Round(larguraTopo, 3)
        ' Subcritical flow shows only the depth figures. cmdComprimentoSobrelevacao2 is hidden
        ' here, and the other two buttons are disabled by the lines after the If block.
        If numeroFroude < 1 Then
            frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Retangular Subcrítico"
            lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysubcrítico (m)"
            lbldeltaYResp.Text = Math.Round(deltaYsub, 3)
            Ytotal = ynormal + deltaYsub
            lblYtotalResp.Text = Math.Round(Ytotal, 3)
            'comandos necessários para retirar as possibilidades de abas com pontos de sobrelevacao e comprimento
            cmdComprimentoSobrelevacao2.Enabled = False
            cmdComprimentoSobrelevacao2.Visible = False
        ElseIf numeroFroude >= 1 Then
            frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Retangular Supercrítico"
            lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysupercrítico (m)"
            lbldeltaYResp.Text = Math.Round(deltaYsuper, 3)
            Ytotal = ynormal + deltaYsuper
            lblYtotalResp.Text = Math.Round(Ytotal, 3)
            lbllarguraTopoResp.Text = Math.Round(larguraTopo, 3)
            lblAnguloOndaResp.Text = Math.Round(anguloOnda, 3)
            lblLResp.Text = Math.Round(L, 3)
            lbl2LResp.Text = Math.Round(L2, 3)
            lbl3LResp.Text = Math.Round(L3, 3)
            lbl5LResp.Text = Math.Round(L5, 3)
            lblAnguloPontoResp.Text = Math.Round(AnguloPonto, 3)
            lblAnguloOnda2Resp.Text = Math.Round(anguloOnda2, 3)
            lblDistanciaCDResp.Text = Math.Round(distanciaCD, 3)
            lblDistanciaFGResp.Text = Math.Round(distanciaEF, 3)
            cmdPontosSobrelevacao.Enabled = True
            cmdPontosSobrelevacao.Visible = True
            cmdComprimentoSobrelevacao.Enabled = True
            cmdComprimentoSobrelevacao.Visible = True
            cmdComprimentoSobrelevacao2.Enabled = False
            cmdComprimentoSobrelevacao2.Visible = False
            ' Leaving here skips the disabling lines below, which apply only to the subcritical
            ' path.
            Exit Sub
        End If
        cmdPontosSobrelevacao.Enabled = False
        cmdComprimentoSobrelevacao.Enabled = False
    End Sub

    ''' <summary>
    ''' Same pattern as the rectangular routine, with fewer supercritical outputs. The points button
    ''' stays hidden because tab 2 is refused for trapezoidal sections.
    ''' </summary>
    Private Sub impressaoResultadosTrapezoidal(ByVal numeroFroude As Double)
        lblYinicioText.Text = "Profundidade de Escoamento - y(m)"
        lblYinicioResp.Text = Math.Round(ynormal, 3)
        lblLarguraResp.Text = Math.Round(larguraTopo, 3)
        'Para essa rotina é preciso se guiar pela área sombreada do canal, e não pela profundidade de escoamento
        'quando parte do trapézio está seco
        If numeroFroude < 1 Then
            frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Trapezoidal Subcrítico"
            lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysubcrítico (m)"
            lbldeltaYResp.Text = Math.Round(deltaYsub, 3)
            Ytotal = ynormal + deltaYsub
            lblYtotalResp.Text = Math.Round(Ytotal, 3)
        ElseIf numeroFroude >= 1 Then
            frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Trapezoidal Supercrítico"
            lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysupercrítico (m)"
            lbldeltaYResp.Text = Math.Round(deltaYsuper, 3)
            Ytotal = ynormal + deltaYsuper
            lblYtotalResp.Text = Math.Round(Ytotal, 3)
            lbllarguraTopoResp.Text = Math.Round(larguraTopo, 3)
            lblAnguloOndaResp.Text = Math.Round(anguloOnda, 3)
            lblLResp.Text = Math.Round(L, 3)
            lbl2LResp.Text = Math.Round(L2, 3)
            lbl3LResp.Text = Math.Round(L3, 3)
            lbl5LResp.Text = Math.Round(L5, 3)
            cmdPontosSobrelevacao.Enabled = False
            cmdPontosSobrelevacao.Visible = False
            cmdComprimentoSobrelevacao.Enabled = True
            cmdComprimentoSobrelevacao.Visible = True
            cmdComprimentoSobrelevacao2.Enabled = True
            cmdComprimentoSobrelevacao2.Visible = True
            Exit Sub
        End If
        ' Reached only on the subcritical path, where none of the three navigation buttons has a
        ' page to open.
        cmdComprimentoSobrelevacao.Enabled = False
        cmdComprimentoSobrelevacao2.Enabled = False
        cmdPontosSobrelevacao.Enabled = False
    End Sub


    ''' <summary>
    ''' Value climbs from 0 in steps of 4, so the equality test stops the timer only when Maximum is
    ''' a multiple of 4. With Maximum = 100, for example, the 25th tick stops Timer1 and enables
    ''' cmdOk.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value += 4
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' These navigation buttons only set SelectedIndex, so the tab-change checks still decide
    ''' whether the page opens.
    ''' </summary>
    Private Sub cmdPontosSobrelevacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPontosSobrelevacao.Click
        Me.SSTabCurvas.SelectedIndex = 2
    End Sub

    Private Sub cmdComprimentoSobrelevacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComprimentoSobrelevacao.Click
        Me.SSTabCurvas.SelectedIndex = 3
    End Sub

    Private Sub cmdComprimentoSobrelevacao2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComprimentoSobrelevacao2.Click
        Me.SSTabCurvas.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' Shows the bibliographic references behind the calculations.
    ''' </summary>
    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        MessageBox.Show("CHOW, V. T. Open-channel hydraulics. New York: McGraw-Hill, 1959." & vbCrLf & vbCrLf & _
                        "Design Manual Hydraulic, 1982.", "Informação!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Tab 4 holds the report. Each report button on the pages leads there, and each finish button
    ''' closes the form.
    ''' </summary>
    Private Sub cmdRelatorio1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio1.Click
        Me.SSTabCurvas.SelectedIndex = 4
    End Sub
    Private Sub cmdTerminar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar1.Click
        Me.Close()
    End Sub

    Private Sub cmdRelatorio3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio3.Click
        Me.SSTabCurvas.SelectedIndex = 4
    End Sub
    Private Sub cmdTerminar3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar3.Click
        Me.Close()
    End Sub

    Private Sub cmdRelatorio2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio2.Click
        Me.SSTabCurvas.SelectedIndex = 4
    End Sub
    Private Sub cmdTerminar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' A point is turned into a comma, and a second comma is dropped; InStr returns 0 when no comma
    ''' is present yet. Digits, backspace (8) and the first comma are kept, and any other key is
    ''' replaced by Chr(0). For example, with text "1,5", typing "." becomes "," and is then
    ''' discarded.
    ''' </summary>
    Private Sub txtYnormal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtYnormal.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(Me.txtYnormal.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' The reset below runs for every key that reaches this branch, including one just
            ' replaced by Chr(0). Only a duplicate comma leaves the progress bar and cmdOk as they
            ' were.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = Chr(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = Chr(0)
            'Verificação de champ txtYnormal
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset as txtYnormal_KeyPress, applied to the velocity field.
    ''' </summary>
    Private Sub txtVelocidade_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocidade.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(Me.txtVelocidade.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = Chr(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = Chr(0)
            'Verificação de champ txtVelocidade
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset as txtYnormal_KeyPress, applied to the Froude number field.
    ''' </summary>
    Private Sub txtNumeroFroude_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroFroude.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(Me.txtNumeroFroude.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = Chr(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = Chr(0)
            'Verificação de champ txtNumeroFroude
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset as txtYnormal_KeyPress, applied to the channel width field.
    ''' </summary>
    Private Sub txtLarguraCanal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraCanal.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(Me.txtLarguraCanal.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = Chr(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = Chr(0)
            'Verificação de champ txtLarguraCanal
            Timer1.Enabled = False
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

End Class
