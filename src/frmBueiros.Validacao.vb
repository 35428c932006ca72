' Checks the form's text-box inputs before calling Calculo_bueiros, then starts the progress
' display. Rotina_erros_bueiros requires one structure option and one material option to be
' checked. It then uses opcao_tipo and opcao_condição, both set outside this file, to choose which
' boxes must hold values. Every required value must convert to a number greater than zero. The
' form field controleBueiros records the outcome: 0 means no warning was shown and 1 means a
' warning was shown. At the label Fim, that flag decides whether the retry button is enabled and
' Timer1 is started.
Partial Class frmBueiros
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each inner If that finds a missing value has an empty Then branch, so control leaves the
    ''' Select blocks and falls through to the incomplete-data warning at the bottom. Only a
    ''' complete set of positive values reaches Calculo_bueiros.
    ''' </summary>
    Public Sub Rotina_erros_bueiros()

        ' The flag is reset on every call, so Fim sees 1 only when this run showed a warning.
        controleBueiros = 0
        ' A single As clause makes all ten locals Double. After the Trim reassignments below, they
        ' hold the Double values, not the Single results of CSng.
        Dim coef_entr_bueiros, coef_sai_bueiros, bu1, bu2, bu3, bu4, bu5, bu6, bu7, bu8 As Double
        ' From this point, any runtime error, including a failed CSng, jumps to the
        ' incompatible-data warning instead of reaching the caller.
        On Error GoTo Dados_incompativeis

        ' Nothing is validated if no structure option is checked, if no material option is
        ' checked, or if opcao_tipo or opcao_condição holds a value not listed below. In each of
        ' these cases control reaches the incomplete-data warning.
        If optTubular_Simples.Checked = True Or optTubular_duplo.Checked = True Or optTubular_triplo.Checked = True Or optCelular_simples.Checked = True Or optCelular_duplo.Checked = True Or _
              optCelular_triplo.Checked = True Then

            If optConcreto.Checked = True Or optMetalico.Checked = True Then

                Select Case opcao_tipo

                    Case 1, 2, 3

                        Select Case opcao_condição
                            Case 1

                                If IsNothing(txtCoef_entrada.Text) Or IsNothing(txtCoef_saida.Text) Or IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) _
                                      Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Or IsNothing(txtbueiro7.Text) Then
                                Else


                                    ' The text is compared untrimmed here, so a box that holds
                                    ' only spaces passes this check and is handed to the
                                    ' conversions below.
                                    If txtCoef_entrada.Text = "" Or txtCoef_saida.Text = "" Or txtbueiro1.Text = "" Or txtbueiro2.Text = "" Or txtbueiro3.Text = "" Or txtbueiro4.Text = "" Or txtbueiro5.Text = "" _
                                      Or txtbueiro6.Text = "" Or txtbueiro7.Text = "" Then

                                    Else

                                        ' CSng throws InvalidCastException on text that is not a
                                        ' number, such as "abc". The On Error handler then goes to
                                        ' the incompatible-data warning, which sets controleBueiros to 1.
                                        coef_entr_bueiros = CSng(txtCoef_entrada.Text)
                                        coef_sai_bueiros = CSng(txtCoef_saida.Text)
                                        bu1 = CSng(txtbueiro1.Text)
                                        bu2 = CSng(txtbueiro2.Text)
                                        bu3 = CSng(txtbueiro3.Text)
                                        bu4 = CSng(txtbueiro4.Text)
                                        bu5 = CSng(txtbueiro5.Text)
                                        bu6 = CSng(txtbueiro6.Text)
                                        bu7 = CSng(txtbueiro7.Text)

                                        ' Each value is reassigned from its trimmed text by
                                        ' implicit conversion to Double. The positivity test
                                        ' therefore uses Double precision, while the CSng lines
                                        ' above only serve to raise the error for non-numeric text
                                        ' first.
                                        coef_entr_bueiros = Trim(txtCoef_entrada.Text)
                                        coef_sai_bueiros = Trim(txtCoef_saida.Text)
                                        bu1 = Trim(txtbueiro1.Text)
                                        bu2 = Trim(txtbueiro2.Text)
                                        bu3 = Trim(txtbueiro3.Text)
                                        bu4 = Trim(txtbueiro4.Text)
                                        bu5 = Trim(txtbueiro5.Text)
                                        bu6 = Trim(txtbueiro6.Text)
                                        bu7 = Trim(txtbueiro7.Text)


                                        ' All nine values must be strictly positive. For example,
                                        ' with coefficients 2 and 3 and box 5 holding 0, bu5 <= 0
                                        ' is true and the incompatible-data warning is shown.
                                        If coef_entr_bueiros <= 0 Or coef_sai_bueiros <= 0 Or bu1 <= 0 Or bu2 <= 0 Or bu3 <= 0 Or bu4 <= 0 Or bu5 <= 0 Or bu6 <= 0 Or bu7 <= 0 Then
                                            GoTo Dados_incompativeis
                                        Else

                                            ' The handler is switched off before the calculation,
                                            ' so an error raised inside Calculo_bueiros goes to
                                            ' the caller instead of being reported as incompatible
                                            ' input.
                                            On Error GoTo 0
                                            Calculo_bueiros()
                                            ' Unless Calculo_bueiros changes controleBueiros, the
                                            ' flag is still 0 at Fim, which then enables the retry
                                            ' button and starts the progress display.
                                            GoTo Fim
                                        End If
                                    End If
                                End If

                            ' Condition 2 uses no coefficient boxes and needs one box fewer than
                            ' condition 1 of the same type group.
                            Case 2
                                If IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Then
                                Else

                                    ' Unlike condition 1 of this group, every box is trimmed
                                    ' before the empty test, so text made only of spaces counts as
                                    ' missing.
                                    If Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" Or Trim(txtbueiro6.Text) = "" Then
                                    Else

                                        bu1 = CSng(txtbueiro1.Text)
                                        bu2 = CSng(txtbueiro2.Text)
                                        bu3 = CSng(txtbueiro3.Text)
                                        bu4 = CSng(txtbueiro4.Text)
                                        bu5 = CSng(txtbueiro5.Text)
                                        bu6 = CSng(txtbueiro6.Text)

                                        bu1 = Trim(txtbueiro1.Text)
                                        bu2 = Trim(txtbueiro2.Text)
                                        bu3 = Trim(txtbueiro3.Text)
                                        bu4 = Trim(txtbueiro4.Text)
                                        bu5 = Trim(txtbueiro5.Text)
                                        bu6 = Trim(txtbueiro6.Text)

                                        ' For example, box 1 holding -3 converts cleanly to -3,
                                        ' fails this test and goes to Dados_incompativeis.
                                        If bu1 <= 0 Or bu2 <= 0 Or bu3 <= 0 Or bu4 <= 0 Or bu5 <= 0 Or bu6 <= 0 Then
                                            GoTo Dados_incompativeis
                                        Else
                                            On Error GoTo 0
                                            Calculo_bueiros()
                                            GoTo Fim

                                        End If
                                    End If
                                End If
                        End Select
                    ' In each condition, types 4 to 6 require one more box than types 1 to 3.
                    ' Condition 1 needs the coefficients plus boxes 1 to 8, and condition 2 needs
                    ' boxes 1 to 7.
                    Case 4, 5, 6

                        Select Case opcao_condição


                            Case 1

                                If IsNothing(txtCoef_entrada.Text) Or IsNothing(txtCoef_saida.Text) Or IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) _
                                      Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Or IsNothing(txtbueiro7.Text) Or IsNothing(txtbueiro8.Text) Then
                                Else


                                    ' In VB, comparing a String with Nothing is true for an empty
                                    ' string, so this acts as an empty test. The coefficients are
                                    ' not trimmed here, while the numbered boxes are.
                                    If txtCoef_entrada.Text = Nothing Or txtCoef_saida.Text = Nothing Or Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" _
                                      Or Trim(txtbueiro6.Text) = "" Or Trim(txtbueiro7.Text) = "" Or Trim(txtbueiro8.Text) = "" Then

                                    Else

                                        coef_entr_bueiros = CSng(txtCoef_entrada.Text)
                                        coef_sai_bueiros = CSng(txtCoef_saida.Text)
                                        bu1 = CSng(txtbueiro1.Text)
                                        bu2 = CSng(txtbueiro2.Text)
                                        bu3 = CSng(txtbueiro3.Text)
                                        bu4 = CSng(txtbueiro4.Text)
                                        bu5 = CSng(txtbueiro5.Text)
                                        bu6 = CSng(txtbueiro6.Text)
                                        bu7 = CSng(txtbueiro7.Text)
                                        bu8 = CSng(txtbueiro8.Text)


                                        coef_entr_bueiros = Trim(txtCoef_entrada.Text)
                                        coef_sai_bueiros = Trim(txtCoef_saida.Text)
                                        bu1 = Trim(txtbueiro1.Text)
                                        bu2 = Trim(txtbueiro2.Text)
                                        bu3 = Trim(txtbueiro3.Text)
                                        bu4 = Trim(txtbueiro4.Text)
                                        bu5 = Trim(txtbueiro5.Text)
                                        bu6 = Trim(txtbueiro6.Text)
                                        bu7 = Trim(txtbueiro7.Text)
                                        bu8 = Trim(txtbueiro8.Text)


                                        ' This is the same strict-positivity rule as types 1 to 3,
                                        ' extended to bu8.
                                        If coef_entr_bueiros <= 0 Or coef_sai_bueiros <= 0 Or bu1 <= 0 Or bu2 <= 0 Or bu3 <= 0 Or bu4 <= 0 Or bu5 <= 0 Or bu6 <= 0 Or bu7 <= 0 Or bu8 <= 0 Then
                                            GoTo Dados_incompativeis
                                        Else
                                            ' As in the other branches, errors inside
                                            ' Calculo_bueiros are no longer routed to the
                                            ' incompatible-data warning.
                                            On Error GoTo 0
                                            Calculo_bueiros()
                                            GoTo Fim

                                        End If
                                    End If
                                End If
                            Case 2
                                If IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Or IsNothing(txtbueiro7.Text) Then
                                Else

                                    ' Boxes 1 to 7 are trimmed before the empty test, matching
                                    ' condition 2 of types 1 to 3 but with the extra box 7.
                                    If Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" Or Trim(txtbueiro6.Text) = "" Or Trim(txtbueiro7.Text) = "" Then
                                    Else

                                        bu1 = CSng(txtbueiro1.Text)
                                        bu2 = CSng(txtbueiro2.Text)
                                        bu3 = CSng(txtbueiro3.Text)
                                        bu4 = CSng(txtbueiro4.Text)
                                        bu5 = CSng(txtbueiro5.Text)
                                        bu6 = CSng(txtbueiro6.Text)
                                        bu7 = CSng(txtbueiro7.Text)

                                        bu1 = Trim(txtbueiro1.Text)
                                        bu2 = Trim(txtbueiro2.Text)
                                        bu3 = Trim(txtbueiro3.Text)
                                        bu4 = Trim(txtbueiro4.Text)
                                        bu5 = Trim(txtbueiro5.Text)
                                        bu6 = Trim(txtbueiro6.Text)
                                        bu7 = Trim(txtbueiro7.Text)

                                        ' A zero or negative value in any of the seven boxes sends
                                        ' control to the incompatible-data warning.
                                        If bu1 <= 0 Or bu2 <= 0 Or bu3 <= 0 Or bu4 <= 0 Or bu5 <= 0 Or bu6 <= 0 Or bu7 <= 0 Then
                                            GoTo Dados_incompativeis
                                        Else
                                            On Error GoTo 0
                                            Calculo_bueiros()
                                            GoTo Fim

                                        End If
                                    End If
                                End If
                        End Select
                End Select
            End If
        End If

        ' This is the shared fallthrough for every path that found a missing value or an unhandled
        ' selection. It returns the tab control to its first page before the warning appears.
        SSTabBueiros.SelectedIndex = 0
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ' The retry button is disabled whenever validation fails, on both warning paths, and
        ' enabled again by a successful run.
        cmdNova_Tentativa_bueiros.Enabled = False
        controleBueiros = 1
        ' This skips the incompatible-data block, which sits directly below and would otherwise
        ' also run and show a second message.
        GoTo Fim

' This is reached through GoTo when every required value is present but at least one is zero
' or negative, or through On Error when a value cannot be converted to a number.
Dados_incompativeis:
        ' The incompatible-data path resets the tab page, disables the retry button and sets the
        ' flag exactly as the incomplete-data path does; only the message differs.
        SSTabBueiros.SelectedIndex = 0
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        cmdNova_Tentativa_bueiros.Enabled = False
        controleBueiros = 1

Fim:
        ' After either warning, the sub returns here, leaving the progress bar and Timer1
        ' untouched.
        If controleBueiros = 1 Then
            Exit Sub
        ElseIf controleBueiros = 0 Then
            ' This branch is reached only after Calculo_bueiros has run with the flag still 0.
            cmdNova_Tentativa_bueiros.Enabled = True
        End If
        ' The bar is reset to an empty range from 0 to 100 before Timer1 is enabled, so each
        ' successful run starts from an empty bar.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
    End Sub
End Class
