' Checks the calculation inputs on the form and then either runs Cálculo or shows a warning and
' stops. Rotina_erros first requires a section shape and an unknown to be selected. It then tests
' the text boxes against the mode held in K, and for K 4 compares a ratio built from the inputs
' with 0.999 to detect a full-section case. Every path ends at the Fim label, where a
' controleSecoes of 1 exits early and 0 starts the progress bar and Timer1. Each warning first
' switches SSTabcn_sr to its first tab.
Imports System.Math
Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control moves by GoTo: a Cálculo call jumps to Fim, a ratio above 0.999 jumps to CanalPleno,
    ''' and any other outcome falls through to the incomplete-data warning below.
    ''' </summary>
    Public Sub Rotina_erros()

        If optsr_retangular.Checked = True Or optsr_trapezoidal.Checked = True Or _
            optsr_triangular.Checked = True Or optsr_circular.Checked = True Then

            If optsr_Profundidade.Checked = True Or optsr_Vazao.Checked = True Or _
                optsr_CManning.Checked = True Or optsr_declividade.Checked = True Then

                Select Case K
                    Case 1, 3
                        ' In Visual Basic a String compared with Nothing is also equal when empty,
                        ' so a blank box counts as missing; all four must be filled before Cálculo
                        ' runs.
                        If txtsr_variável1.Text = Nothing Or txtsr_variável2.Text = Nothing Or _
                            txtsr_variável3.Text = Nothing Or txtsr_variável4.Text = Nothing Then
                        Else
                            Cálculo()
                            GoTo Fim
                        End If
                    Case 2
                        ' Mode 2 needs a fifth filled box as well.
                        If txtsr_variável1.Text = Nothing Or txtsr_variável2.Text = Nothing Or _
                            txtsr_variável3.Text = Nothing Or txtsr_variável4.Text = Nothing Or _
                            txtsr_variável5.Text = Nothing Then
                        Else
                            Cálculo()
                            GoTo Fim
                        End If
                    Case 4
                        ' Mode 4 demands numeric text in all four boxes; a non-numeric box falls
                        ' through to the incomplete-data warning.
                        If Not IsNumeric(txtsr_variável1.Text) Or Not IsNumeric(txtsr_variável2.Text) Or _
                            Not IsNumeric(txtsr_variável3.Text) Or Not IsNumeric(txtsr_variável4.Text) Then
                        Else

                            ' Each box is overwritten with the result of
                            ' Esc_Livres.Configuração_PV before conversion, so the converted text
                            ' is also what the user sees afterwards.
                            txtsr_variável1.Text = Esc_Livres.Configuração_PV(txtsr_variável1.Text)
                            txtsr_variável2.Text = Esc_Livres.Configuração_PV(txtsr_variável2.Text)
                            txtsr_variável3.Text = Esc_Livres.Configuração_PV(txtsr_variável3.Text)
                            txtsr_variável4.Text = Esc_Livres.Configuração_PV(txtsr_variável4.Text)

                            ' Declared as Object, so the later divisions and comparisons are
                            ' resolved at run time on the Single values stored in them.
                            Dim y, Q, Cman, I, razao As Object

                            y = CSng(txtsr_variável1.Text)
                            Q = CSng(txtsr_variável2.Text)
                            Cman = CSng(txtsr_variável3.Text)
                            I = CSng(txtsr_variável4.Text)

                            ' An indeterminate check state, or a W outside 1 to 4, matches no case
                            ' and ends at the incomplete-data warning.
                            Select Case chksr_relYD.CheckState
                                Case CheckState.Unchecked
                                    Select Case W
                                        Case 1
                                            Cálculo()
                                            GoTo Fim
                                        Case 2
                                            ' Example: y 0.5 and Q 1.0 give 0.5, so Cálculo runs;
                                            ' y 1.0 and Q 1.0 give 1.0, above 0.999, which is
                                            ' reported as a full section.
                                            razao = (y / Q)

                                            If razao > 0.999 Then
                                                GoTo CanalPleno
                                            Else
                                                Cálculo()
                                                GoTo Fim
                                            End If
                                        Case 3, 4
                                            razao = (Cman / Q)

                                            If razao > 0.999 Then
                                                GoTo CanalPleno
                                            Else
                                                Cálculo()
                                                GoTo Fim
                                            End If
                                    End Select
                                Case CheckState.Checked
                                    ' When the box is checked, the second value is itself taken as
                                    ' the ratio: 0.8 runs Cálculo, 1.0 reports a full section.
                                    razao = Q

                                    If razao > 0.999 Then
                                        GoTo CanalPleno
                                    Else
                                        Cálculo()
                                        GoTo Fim
                                    End If
                            End Select
                        End If
                End Select

            End If
        End If

        ' Under BT 0 the warning is always shown; under BT 1 it is shown only if another tab is
        ' active, otherwise controleSecoes keeps its current value and control goes straight to
        ' Fim.
        Select Case BT
            Case 0
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
                GoTo Fim
            Case 1
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                Else

                End If
                GoTo Fim
        End Select

        ' Reached only when BT is neither 0 nor 1, since both cases above jump to Fim.
        Select Case BT
            Case 0
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
                GoTo Fim
            Case 1
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                Else

                End If
                GoTo Fim
        End Select

' Entered from the ratio checks; it follows the same BT rules as the warnings above and then
' continues to Fim.
CanalPleno:
        Select Case BT
            Case 0
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
            Case 1
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                Else

                End If
        End Select

Fim:
        ' Any shown warning sets 1, which exits before the progress bar; 0 lets the status routine
        ' run.
        Select Case controleSecoes
            Case 0
            Case 1
                Exit Sub
        End Select


        ' The bar is reset to a 0 to 100 range at 0 before Timer1 is enabled.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        'rótulo e rotina para a barra de status (opcional). Ao obter os resultados corretos esta será executada. 
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
    End Sub

End Class
