Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the jump inputs for the selected section and depth option, runs Calculo_ressalto
    ''' only when every required field is filled and positive, then unlocks the result tabs and
    ''' starts the progress bar.
    ''' </summary>
    Sub Rotina_erros_ressalto()
        'Controle de erros - 16 - Criar para cada modulo
        Dim Y1_ressalto, Y2_ressalto, insertY2_ressalto, z_ressalto As Double

        ' True when any section button is checked; with none checked the code jumps to label and
        ' reports incomplete input.
        Select Case optRetangular_Ressalto.Checked Or optTrapezoidal_ressalto.Checked Or
            optTriangular_ressalto.Checked Or optCircular_ressalto.Checked
            Case True
                ' Either the Y1 or the Y2 option must also be chosen before any field is read.
                Select Case (optY1.Checked Or optY2.Checked)

                    Case True
                        ' Only values 1 to 4 are handled; any other value leaves the Select
                        ' without a jump, falls into label and shows the incomplete-input warning.
                        Select Case opcao
                            Case 1   'Retangular
                                ' With cheque 0 three fields are required, and with 1 txtRessalto4
                                ' is required too. Any other value falls through to label.
                                Select Case cheque
                                    Case 0
                                        'Nome do dado - 17 - Criar para cada modulo
                                        If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Then
                                            GoTo label
                                        End If

                                        'Conversão pv - 18 - Criar para cada modulo
                                        txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                        txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                        txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                        'Entrada de dados numericos - 19 - Criar para cada modulo
                                        Y1_ressalto = txtRessalto1.Text
                                        Y2_ressalto = txtRessalto2.Text
                                        insertY2_ressalto = txtRessalto3.Text

                                        'Dados inconsistentes - 20 - Criar para cada modulo
                                        If Y1_ressalto <= 0 Or Y2_ressalto <= 0 Or
                                            insertY2_ressalto <= 0 Then
                                            GoTo label_De
                                        Else
                                            'Chamada do modulo - 21 - Criar para cada modulo
                                            Calculo_ressalto()
                                            ' Jumps past both warning blocks, and controleRessalto
                                            ' keeps whatever value it already had.
                                            GoTo Fim_De
                                        End If
                                    Case 1
                                        'Nome do dado - 17 - Criar para cada modulo
                                        If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Or Not IsNumeric(txtRessalto4.Text) Then
                                            GoTo label
                                        End If

                                        'Conversão pv - 18 - Criar para cada modulo
                                        txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                        txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                        txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                        txtRessalto4.Text = Configuração_PV(txtRessalto4.Text)
                                        'Entrada de dados numericos - 19 - Criar para cada modulo
                                        Y1_ressalto = txtRessalto1.Text
                                        Y2_ressalto = txtRessalto2.Text
                                        insertY2_ressalto = txtRessalto3.Text
                                        z_ressalto = txtRessalto4.Text
                                        'Dados inconsistentes - 20 - Criar para cada modulo
                                        If Y1_ressalto <= 0 Or Y2_ressalto <= 0 Or
                                            insertY2_ressalto <= 0 Or z_ressalto <= 0 Then
                                            GoTo label_De
                                        Else
                                            'Chamada do modulo - 21 - Criar para cada modulo
                                            Calculo_ressalto()
                                            GoTo Fim_De
                                        End If
                                End Select
                            Case 2   'Trapezoidal
                                'Nome do dado - 17 - Criar para cada modulo
                                If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Or Not IsNumeric(txtRessalto4.Text) Then
                                    GoTo label
                                End If

                                'Conversão pv - 18 - Criar para cada modulo
                                txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                txtRessalto4.Text = Configuração_PV(txtRessalto4.Text)
                                'Entrada de dados numericos - 19 - Criar para cada modulo
                                Y1_ressalto = txtRessalto1.Text
                                Y2_ressalto = txtRessalto2.Text
                                insertY2_ressalto = txtRessalto3.Text
                                z_ressalto = txtRessalto4.Text
                                'Dados inconsistentes - 20 - Criar para cada modulo
                                If Y1_ressalto <= 0 Or Y2_ressalto <= 0 Or
                                    insertY2_ressalto <= 0 Or z_ressalto <= 0 Then
                                    GoTo label_De
                                Else
                                    'Chamada do modulo - 21 - Criar para cada modulo
                                    Calculo_ressalto()
                                    GoTo Fim_De
                                End If

                            Case 3   'Triangular
                                'Nome do dado - 17 - Criar para cada modulo
                                If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Then
                                    GoTo label
                                End If

                                'Conversão pv - 18 - Criar para cada modulo
                                txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                'Entrada de dados numericos - 19 - Criar para cada modulo
                                Y1_ressalto = txtRessalto1.Text
                                Y2_ressalto = txtRessalto2.Text
                                insertY2_ressalto = txtRessalto3.Text

                                'Dados inconsistentes - 20 - Criar para cada modulo
                                If Y1_ressalto <= 0 Or Y2_ressalto <= 0 Or
                                    insertY2_ressalto <= 0 Then
                                    GoTo label_De
                                Else
                                    'Chamada do modulo - 21 - Criar para cada modulo
                                    Calculo_ressalto()
                                    GoTo Fim_De
                                End If

                            Case 4   'Seção Circular
                                'Nome do dado - 17 - Criar para cada modulo
                                If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Then
                                    GoTo label
                                End If

                                'Conversão pv - 18 - Criar para cada modulo
                                txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                'Entrada de dados numericos - 19 - Criar para cada modulo
                                Y1_ressalto = txtRessalto1.Text
                                Y2_ressalto = txtRessalto2.Text
                                insertY2_ressalto = txtRessalto3.Text
                                'Dados inconsistentes - 20 - Criar para cada modulo
                                If Y1_ressalto <= 0 Or Y2_ressalto <= 0 Or
                                    insertY2_ressalto <= 0 Then
                                    GoTo label_De
                                Else
                                    ' Both 5 and 6 run the same calculation. Any other value skips
                                    ' the calculation and falls into label.
                                    Select Case opcao1
                                        Case 5
                                            'Chamada do modulo - 21 - Criar para cada modulo
                                            Calculo_ressalto()
                                            GoTo Fim_De
                                        Case 6
                                            'Chamada do modulo - 21 - Criar para cada modulo
                                            Calculo_ressalto()
                                            GoTo Fim_De
                                    End Select
                                End If
                        End Select
                    ' A section is chosen but neither depth option is, which is treated as
                    ' incomplete input.
                    Case False
                        GoTo label
                End Select
            Case False
                GoTo label
        End Select
label:
        ' Brings the input tab forward so the Focus call below lands on a visible text box.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Setting this to 1 makes Fim_De exit before the tabs are enabled. This routine never sets
        ' it back to 0, so later calls stay locked until it is reset.
        controleRessalto = 1
        txtRessalto1.Focus()
        GoTo Fim_De
' Reached only by a jump from a failed positivity check. Execution then falls through into Fim_De
' with controleRessalto = 1.
label_De:
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        controleRessalto = 1
        txtRessalto1.Focus()
        txtRessalto1.Focus()
' Every path arrives here: the success paths, label by GoTo, and label_De by fall-through.
Fim_De:
        'Controle - 22 - Criar para cada modulo
        If controleRessalto = 0 Then
            ' This expects at least four tab pages. A shorter TabPages collection raises
            ' ArgumentOutOfRangeException.
            SSTabRessalto_Hidraulico.TabPages.Item(1).Enabled = True
            SSTabRessalto_Hidraulico.TabPages.Item(2).Enabled = True
            SSTabRessalto_Hidraulico.TabPages.Item(3).Enabled = True
        ElseIf controleRessalto = 1 Then
            Exit Sub
        End If
        'ProgressBar - 23 -  Criar para cada módulo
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
